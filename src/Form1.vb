' Prints a name and/or a phrase as vertical text on a chosen paper size, with a preview drawn in
' PictureBox1. The two lists are filled by read and read2 from text files in the startup folder.
' Four track bars offset the two texts both on screen and in print. RadioButton1, 2 or 3 picks
' which PrintDocument Button1 sends through the print dialog and preview: name only, phrase only,
' or both. Two hidden radio buttons, set from the phrase text, choose the preview's background
' picture.
Imports System.Text
Imports System
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Text.RegularExpressions

Public Class Form1

    Public ReturnDialog As Boolean

    ''' <summary>
    ''' Enter moves focus to the next tab-stop control, wrapping past the last one, and is marked
    ''' handled so the key goes no further.
    ''' </summary>
    Private Sub Form1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Both fonts are copied from My.Settings just before each use, so edits from the font dialog
    ''' take effect at the next print or preview.
    ''' </summary>
    Dim f As Font '種類
    Dim f2 As Font '名前

    ''' <summary>
    ''' Shared by all three PrintPage handlers and the preview paint, each of which sets the
    ''' vertical flag before drawing.
    ''' </summary>
    Dim sf As New StringFormat()

    ''' <summary>
    ''' Prints only the name. The margin values read first are replaced by the track bar values, so
    ''' the text lands at (77 + TrackBar1, 426 + TrackBar2) in page units; for example, values 5 and
    ''' -10 give (82, 416).
    ''' </summary>
    Public Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim x As Integer = e.MarginBounds.X
        Dim y As Integer = e.MarginBounds.Y
        sf.FormatFlags = StringFormatFlags.DirectionVertical

        f2 = My.Settings.Font_名前_

        '縦
        x = TrackBar1.Value
        y = TrackBar2.Value
        '印刷ページに文字列を描く
        e.Graphics.DrawString(ComboBox2.Text, f2, _
                Brushes.Black, 77 + x, 426 + y, sf)

    End Sub

    ''' <summary>
    ''' Prints only the phrase, at (77 + TrackBar3, 100 + TrackBar4), so the phrase sits above the
    ''' name.
    ''' </summary>
    Public Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage

        Dim x As Integer = e.MarginBounds.X
        Dim y As Integer = e.MarginBounds.Y
        sf.FormatFlags = StringFormatFlags.DirectionVertical

        f = My.Settings.Font_種類_

        '縦
        x = TrackBar3.Value
        y = TrackBar4.Value
        '印刷ページに文字列を描く
        e.Graphics.DrawString(ComboBox3.Text, f, _
                Brushes.Black, 77 + x, 100 + y, sf)

    End Sub

    ''' <summary>
    ''' Prints both texts at the same positions that PrintDocument1 and PrintDocument2 use
    ''' separately, so the combined page matches the two single pages.
    ''' </summary>
    Public Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage

        Dim x1 As Integer = e.MarginBounds.X
        Dim y1 As Integer = e.MarginBounds.Y
        Dim x2 As Integer = e.MarginBounds.X
        Dim y2 As Integer = e.MarginBounds.Y
        sf.FormatFlags = StringFormatFlags.DirectionVertical

        f = My.Settings.Font_種類_

        f2 = My.Settings.Font_名前_

        x1 = TrackBar1.Value
        y1 = TrackBar2.Value
        x2 = TrackBar3.Value
        y2 = TrackBar4.Value

        '印刷ページに文字列を描く
        e.Graphics.DrawString(ComboBox2.Text, f2, _
                Brushes.Black, 77 + x1, 426 + y1, sf)
        e.Graphics.DrawString(ComboBox3.Text, f, _
                Brushes.Black, 77 + x2, 100 + y2, sf)

    End Sub

    ''' <summary>
    ''' One PrintDialog serves all three branches. Each branch copies the chosen PaperSize into its
    ''' document, and the preview opens only if the print dialog returns OK. Printing then happens
    ''' from the preview window at 3/4 zoom. Each radio button is tested separately, so every
    ''' checked option gets its own dialog.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dialog As New PrintDialog()
        If RadioButton1.Checked = True Then
            PrintDocument1.DefaultPageSettings.PaperSize = ComboBox1.SelectedItem

            '印刷ダイアログに既定のプリンタを設定する
            dialog.Document = PrintDocument1
            '印刷ダイアログを表示する
            If dialog.ShowDialog() = DialogResult.OK Then
                With PrintPreviewDialog1
                    .Document = PrintDocument1
                    .Size = New Size(350, 800)
                    .PrintPreviewControl.Zoom = 3 / 4
                    .ShowDialog()
                End With
            End If
        End If

        If RadioButton2.Checked = True Then
            PrintDocument2.DefaultPageSettings.PaperSize = ComboBox1.SelectedItem

            '印刷ダイアログに既定のプリンタを設定する
            dialog.Document = PrintDocument2
            '印刷ダイアログを表示する
            If dialog.ShowDialog() = DialogResult.OK Then
                With PrintPreviewDialog1
                    .Document = PrintDocument2
                    .Size = New Size(350, 800)
                    .PrintPreviewControl.Zoom = 3 / 4
                    .ShowDialog()
                End With
            End If
        End If

        If RadioButton3.Checked = True Then
            PrintDocument3.DefaultPageSettings.PaperSize = ComboBox1.SelectedItem

            '印刷ダイアログに既定のプリンタを設定する
            dialog.Document = PrintDocument3
            '印刷ダイアログを表示する
            If dialog.ShowDialog() = DialogResult.OK Then
                With PrintPreviewDialog1
                    .Document = PrintDocument3
                    .Size = New Size(350, 800)
                    .PrintPreviewControl.Zoom = 3 / 4
                    .ShowDialog()
                End With
            End If
        End If

    End Sub

    ''' <summary>
    ''' One handler for all three print choices: Button1 is enabled only while one of them is
    ''' checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged
        If RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton3.Checked = True Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
        PictureBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Appends every line of the names file to ComboBox2, then every phrase line to ComboBox3,
    ''' reading both in the system default ANSI encoding; empty lines become empty items. Callers
    ''' must clear the lists first. A missing names file throws before any phrase is added.
    ''' </summary>
    Public Sub read()
        Dim sr As New StreamReader(System.Windows.Forms.Application.StartupPath & "\名前.txt", Encoding.Default)
        Do While sr.Peek() >= 0
            Dim line As String = sr.ReadLine()
            ComboBox2.Items.Add(line)
        Loop
        sr.Close()
        Dim sr2 As New StreamReader(System.Windows.Forms.Application.StartupPath & "\定型文.txt", Encoding.Default)

        Do While sr2.Peek() >= 0
            Dim line2 As String = sr2.ReadLine()
            ComboBox3.Items.Add(line2)
        Loop
        sr2.Close()
        ' This throws on an empty file, since index 0 does not exist. Form1_Load and the 名前登録
        ' menu catch it and fall back to read2.
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Loads only the phrases. It appends, so every caller clears ComboBox3 first.
    ''' </summary>
    Public Sub read2()
        Dim sr As New StreamReader(System.Windows.Forms.Application.StartupPath & "\定型文.txt", Encoding.Default)

        Do While sr.Peek() >= 0
            Dim line As String = sr.ReadLine()
            ComboBox3.Items.Add(line)
        Loop

        sr.Close()

        ' An empty phrase file leaves the list with nothing selected.
        If ComboBox3.Items.Count > 0 Then ComboBox3.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Reads the lists, then sets fonts, labels and paper sizes. The save prompt appears only when
    ''' the names file is absent, and it is followed by the same read as when the file exists.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These two stay hidden. They only carry the choice of background picture made in
        ' ComboBox3_SelectedIndexChanged.
        RadioButton4.Visible = False '不要
        RadioButton5.Visible = False
        Try
            If Not System.IO.File.Exists(System.Windows.Forms.Application.StartupPath & "\名前.txt") Then
                Call 名前登録.ShowDialog()
                read()
            Else
                read()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message + vbCrLf & vbCrLf & "フォームが開いてから　ファイルメニューの名前登録　から登録して下さい。")
            ' read may have added the phrases before it failed, and read2 adds them all.
            ComboBox3.Items.Clear()
            read2()
        End Try

        ComboBox2.Font = My.Settings.Font_名前_
        ComboBox3.Font = My.Settings.Font_種類_
        ' Printing stays off until a print choice is checked, and the offset controls stay off
        ' until ComboBox1 has a selection.
        Button1.Enabled = False
        GroupBox7.Enabled = False

        Dim fnt As Font = My.Settings.Font_種類_
        f2 = My.Settings.Font_名前_

        Label5.Text = fnt.Name & " (" & fnt.Style.ToString & ") " & fnt.Size & " Point"
        Label6.Text = f2.Name & " (" & f2.Style.ToString & ") " & f2.Size & " Point"

        Label16.Text = TrackBar1.Value & " mm"
        Label28.Text = TrackBar2.Value & " mm"

        Label29.Text = TrackBar3.Value & " mm"
        Label34.Text = TrackBar4.Value & " mm"

        ComboBox1.Items.Clear()
        ComboBox1.DisplayMember = "PaperName"
        ' SelectedIndex is set on every pass, to Count - 2. After the first item this is -1, and
        ' after the loop it is the second-to-last size; with 10 sizes that is index 8. With only
        ' one size nothing is selected and GroupBox7 stays disabled.
        For Each r As PaperSize In PrintDocument1.PrinterSettings.PaperSizes
            ComboBox1.Items.Add(r)
            ComboBox1.SelectedIndex = ComboBox1.Items.Count - 2
        Next


        ' Each font label is placed 5 pixels below its combo box.
        Label5.Location = New Point(13, (ComboBox3.Location.Y + ComboBox3.Height + 5))
        Label6.Location = New Point(13, (ComboBox2.Location.Y + ComboBox2.Height + 5))
    End Sub


    ''' <summary>
    ''' Only the two font labels are refreshed here. The combo box fonts keep the values they were
    ''' given at load.
    ''' </summary>
    Private Sub フォントFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles フォントFToolStripMenuItem.Click
        Call フォント.ShowDialog()

        Dim fnt As Font = My.Settings.Font_種類_
        f2 = My.Settings.Font_名前_

        Label5.Text = fnt.Name & " (" & fnt.Style.ToString & ") " & fnt.Size & " Point"
        Label6.Text = f2.Name & " (" & f2.Style.ToString & ") " & f2.Size & " Point"


    End Sub

    ''' <summary>
    ''' Both lists are cleared before reading again, because read appends.
    ''' </summary>
    Private Sub 名前登録ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前登録ToolStripMenuItem.Click
        Call 名前登録.ShowDialog()
        ComboBox2.Items.Clear()
        ComboBox3.Items.Clear()
        ' As at the start, a names file that cannot be read shows the message and loads only the
        ' phrase list.
        Try
            read()
        Catch ex As Exception
            MessageBox.Show(ex.Message + vbCrLf & vbCrLf & "ファイルメニューの名前登録　から登録して下さい。")
            ComboBox3.Items.Clear()
            read2()
        End Try
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Only the phrase list is reloaded. The name list and its selection are left as they were.
    ''' </summary>
    Private Sub 定型文登録TToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 定型文登録TToolStripMenuItem1.Click
        Call 定型文.ShowDialog()
        ComboBox3.Items.Clear()
        read2()
        Me.Refresh()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex >= 0 Then
            GroupBox7.Enabled = True
        Else
            GroupBox7.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enter in either combo box sets both back to drop-down-list mode, which ends the free typing
    ''' that the two edit menus turn on.
    ''' </summary>
    Private Sub ComboBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox3.KeyPress, ComboBox2.KeyPress
        If e.KeyChar = Chr(13) Then
            ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList
            ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        PictureBox1.Refresh()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Both patterns are plain text with no regex metacharacters, so each test is a substring
        ' check. `Or` evaluates both tests.
        If Regex.IsMatch(ComboBox3.Text, "祝") Or Regex.IsMatch(ComboBox3.Text, "御見舞") Then
            RadioButton4.Checked = True
        Else
            RadioButton5.Checked = True
        End If

        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Runs for either hidden button and reloads the picture from the startup folder each time;
    ''' Image.FromFile throws if the file is missing.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged, RadioButton4.CheckedChanged
        Dim old As System.Drawing.Image = PictureBox1.Image
        If RadioButton4.Checked = True Then
            PictureBox1.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "5-1208-2.gif"))
        End If
        If RadioButton5.Checked = True Then
            PictureBox1.Image = System.Drawing.Image.FromFile(System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "6-1568-2.gif"))
        End If
        ' The picture that was replaced is released.
        If old IsNot Nothing And old IsNot PictureBox1.Image Then old.Dispose()
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Draws both texts in light grey as guides, then redraws in black whatever the selected print
    ''' choice will print. The preview uses its own origins, (143, 45) for the phrase and (147, 345)
    ''' for the name, plus the same track bar offsets as printing.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        sf.FormatFlags = StringFormatFlags.DirectionVertical


        Dim x As Integer = TrackBar1.Value
        Dim y As Integer = TrackBar2.Value

        Dim x2 As Integer = TrackBar3.Value
        Dim y2 As Integer = TrackBar4.Value
        '印刷ページに文字列を描く
        e.Graphics.DrawString(ComboBox3.Text, My.Settings.Font_種類_, _
                Brushes.Gainsboro, 143 + x2, 45 + y2, sf)
        e.Graphics.DrawString(ComboBox2.Text, My.Settings.Font_名前_, _
                Brushes.Gainsboro, 147 + x, 345 + y, sf)

        If RadioButton1.Checked = True Then
            '印刷ページに文字列を描く
            e.Graphics.DrawString(ComboBox2.Text, My.Settings.Font_名前_, _
                    Brushes.Black, 147 + x, 345 + y, sf)
        End If
        If RadioButton2.Checked = True Then
            '印刷ページに文字列を描く
            e.Graphics.DrawString(ComboBox3.Text, My.Settings.Font_種類_, _
                    Brushes.Black, 143 + x2, 45 + y2, sf)
        End If
        If RadioButton3.Checked = True Then
            '印刷ページに文字列を描く
            e.Graphics.DrawString(ComboBox3.Text, My.Settings.Font_種類_, _
                    Brushes.Black, 143 + x2, 45 + y2, sf)

            '印刷ページに文字列を描く
            e.Graphics.DrawString(ComboBox2.Text, My.Settings.Font_名前_, _
                    Brushes.Black, 147 + x, 345 + y, sf)

        End If


        e.Dispose()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Each track bar change updates its label and repaints the preview; the printed pages read the
    ''' bar values when they print.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Label16.Text = TrackBar1.Value & " mm"
        PictureBox1.Refresh()
    End Sub

    Private Sub TrackBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        ' The label shows the negated value. A value of 5 moves the name 5 units down and is shown
        ' as "-5 mm"; TrackBar4 does the same for the phrase.
        Label28.Text = (0 - TrackBar2.Value) & " mm"
        PictureBox1.Refresh()
    End Sub

    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
        Label29.Text = TrackBar3.Value & " mm"
        PictureBox1.Refresh()
    End Sub

    Private Sub TrackBar4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.ValueChanged
        Label34.Text = (0 - TrackBar4.Value) & " mm"
        PictureBox1.Refresh()
    End Sub

    Private Sub 種類を編集PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 種類を編集PToolStripMenuItem.Click
        ' Lets the phrase be typed freely until Enter is pressed in either combo box.
        ComboBox3.DropDownStyle = ComboBoxStyle.DropDown
    End Sub

    Private Sub 名前を編集NToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前を編集NToolStripMenuItem.Click
        ComboBox2.DropDownStyle = ComboBoxStyle.DropDown
    End Sub

    ''' <summary>
    ''' Every keystroke while editing repaints the preview with the typed text.
    ''' </summary>
    Private Sub ComboBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged, ComboBox3.TextChanged
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' The button's colour shows its enabled state. When disabled, it takes the form's background
    ''' colour.
    ''' </summary>
    Private Sub Button1_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.EnabledChanged
        If Button1.Enabled = True Then
            Button1.BackColor = Color.RoyalBlue
        Else
            Button1.BackColor = Me.BackColor
        End If
    End Sub
End Class
