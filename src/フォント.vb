Public Class フォント

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click
        ' Button1 chooses the 種類 font, Button2 the 名前 font. The choice is saved at once, so the
        ' next start draws with it too.
        Dim setting As String = If(sender Is Button1, "Font_種類_", "Font_名前_")
        FontDialog1.Font = My.Settings(setting)
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            My.Settings(setting) = FontDialog1.Font
            My.Settings.Save()
        End If
    End Sub
End Class
