Public Class 名前登録

    ''' <summary>
    ''' The list this dialog edits, in the startup folder, one item a line: 名前.txt, which Form1's
    ''' read() loads. 定型文 edits 定型文.txt through the same code.
    ''' </summary>
    Protected Overridable ReadOnly Property ファイル名() As String
        Get
            Return "名前.txt"
        End Get
    End Property

    ' The same path and encoding that Form1's read() and read2() use.
    Private Function パス() As String
        Return System.Windows.Forms.Application.StartupPath & "\" & ファイル名
    End Function

    Private Sub 名前登録_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' A closed dialog is only hidden and the same one is shown again, so the box is filled each
        ' time the dialog opens.
        If Me.Visible Then
            If File.Exists(パス()) Then
                TextBox1.Lines = File.ReadAllLines(パス(), Encoding.Default)
            Else
                TextBox1.Clear()
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        File.WriteAllLines(パス(), TextBox1.Lines, Encoding.Default)
        Me.Close()
    End Sub
End Class
