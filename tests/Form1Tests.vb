''' <summary>
''' The jobs of 名前印刷, each through Form1 as the program starts it, in the test output folder,
''' which holds 名前印刷.exe's files and is Application.StartupPath.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new instance, so these paths and the shipped phrase list are read afresh
    ''' before every test; 名前.txt is rewritten or deleted by 起動 and deleted again by Dispose.
    ''' </summary>
    Private ReadOnly 名前 As String = Path.Combine(Application.StartupPath, "名前.txt")
    Private ReadOnly 定型文 As String = Path.Combine(Application.StartupPath, "定型文.txt")
    ''' <summary>
    ''' The phrase file's bytes as they were before the test, written back in Dispose, so a test
    ''' that rewrites or deletes 定型文.txt leaves the next one the same list.
    ''' </summary>
    Private ReadOnly 出荷時 As Byte() = File.ReadAllBytes(定型文)
    ''' <summary>
    ''' Read with Encoding.Default, the encoding the dialogs write with, so that it compares equal
    ''' to ComboBox3's items.
    ''' </summary>
    Private ReadOnly 出荷の種類 As String() = File.ReadAllLines(定型文, Encoding.Default)
    Private form As Form1

    ''' <summary>Opens the window with 名前.txt holding these names, or with no 名前.txt for Nothing.</summary>
    Private Function 起動(names As String(), ParamArray answers() As Action(Of Form)) As Form1
        ' Nothing and an empty array are different starts: the first leaves no 名前.txt at all, the
        ' second an empty file.
        If names Is Nothing Then File.Delete(名前) Else File.WriteAllLines(名前, names, Encoding.Default)
        form = New Form1()
        ' Form.Show runs the form's Load handlers before it returns, so any window opened while
        ' loading is answered here in order; leaving the block fails the test if an answer was
        ' unused or a window came unanswered.
        Using New Dialogs(answers)
            form.Show()
        End Using
        Return form
    End Function

    ''' <summary>
    ''' The boxes hold strings; comparing whole arrays also catches an item listed twice.
    ''' </summary>
    Private Shared Function Items(box As ComboBox) As String()
        Return box.Items.Cast(Of String)().ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Restores the folder so tests don't depend on each other's files.
        form.Dispose()
        File.Delete(名前)
        File.WriteAllBytes(定型文, 出荷時)
    End Sub

    <Fact>
    Sub 起動すると名前と種類と用紙サイズの一覧とフォントが出る()
        Dim f = 起動({"山田太郎", "鈴木花子"})

        Assert.Equal({"山田太郎", "鈴木花子"}, Items(f.ComboBox2))
        Assert.Equal(0, f.ComboBox2.SelectedIndex)
        Assert.Equal(出荷の種類, Items(f.ComboBox3))
        Assert.Equal(0, f.ComboBox3.SelectedIndex)
        Dim queue As New PrinterSettings()
        ' The default queue must be named PDF; ComboBox1 must offer that printer's paper sizes,
        ' compared by name in the same order.
        Assert.Equal("PDF", queue.PrinterName)
        Assert.Equal(queue.PaperSizes.Cast(Of PaperSize)().Select(Function(p) p.PaperName),
                     f.ComboBox1.Items.Cast(Of PaperSize)().Select(Function(p) p.PaperName))
        Assert.True(f.GroupBox7.Enabled)
        ' Label format is font name, style in brackets, then size in points, from the saved
        ' settings.
        Assert.Equal(My.Settings.Font_種類_.Name & " (Regular) 39.75 Point", f.Label5.Text)
        Assert.Equal(My.Settings.Font_名前_.Name & " (Regular) 36 Point", f.Label6.Text)

        ' A read that fails on the phrase file leaves the names file free.
        File.Delete(定型文)
        ' With the phrase file gone read() throws; writing 名前.txt afterwards only succeeds if the
        ' failed read left that file closed.
        Assert.Throws(Of FileNotFoundException)(Sub() f.read())
        File.WriteAllLines(名前, {"山田太郎"})
    End Sub

    <Fact>
    Sub 名前のファイルがなければ先に名前登録が開き_種類だけを読む()
        Dim first As Form = Nothing
        ' With no names file, the first window must be 名前登録, cancelled through its CancelButton;
        ' the second answer presses OK on the window that follows.
        Dim f = 起動(Nothing, Sub(d)
                                first = d
                                d.CancelButton.PerformClick()
                            End Sub, AddressOf Dialogs.OK)

        Assert.IsType(Of 名前登録)(first)
        Assert.Empty(f.ComboBox2.Items)
        Assert.Equal(出荷の種類, Items(f.ComboBox3))
        Assert.Equal(0, f.ComboBox3.SelectedIndex)
    End Sub

    <Fact>
    Sub 名前のファイルが空なら_メッセージのあと種類を一度ずつ読み_そこから名前を登録できる()
        ' An empty names file brings one window, answered with OK; the phrases must still be
        ' listed once each.
        Dim f = 起動({}, AddressOf Dialogs.OK)

        Assert.Empty(f.ComboBox2.Items)
        Assert.Equal(出荷の種類, Items(f.ComboBox3))
        ' Button1 writes the typed lines to 名前.txt and closes; the menu item then refills
        ' ComboBox2 from the file.
        Using New Dialogs(Sub(d)
                              CType(d, 名前登録).TextBox1.Text = "山田太郎"
                              CType(d, 名前登録).Button1.PerformClick()
                          End Sub)
            f.名前登録ToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal({"山田太郎"}, Items(f.ComboBox2))
    End Sub

    <Fact>
    Sub 名前登録で登録した名前が一覧になり_キャンセルは何も書かない()
        Dim f = 起動({"山田花子"})
        ' Records what the box held each time it opened, showing it is refilled from the file on
        ' every showing.
        Dim shown As New List(Of String())
        Using New Dialogs(Sub(d)
                              Dim dialog = CType(d, 名前登録)
                              shown.Add(dialog.TextBox1.Lines)
                              dialog.TextBox1.Text = "佐藤一郎" & vbCrLf & "高橋次郎"
                              dialog.Button1.PerformClick()
                          End Sub)
            f.名前登録ToolStripMenuItem.PerformClick()
        End Using

        Assert.Equal({"佐藤一郎", "高橋次郎"}, Items(f.ComboBox2))
        Assert.Equal(0, f.ComboBox2.SelectedIndex)

        ' Button2 must leave the file byte for byte as it was, so the second showing records the
        ' two names saved first.
        Dim saved = File.ReadAllBytes(名前)
        Using New Dialogs(Sub(d)
                              Dim dialog = CType(d, 名前登録)
                              shown.Add(dialog.TextBox1.Lines)
                              dialog.TextBox1.Text = "伊藤三郎"
                              dialog.Button2.PerformClick()
                          End Sub)
            f.名前登録ToolStripMenuItem.PerformClick()
        End Using

        Assert.Equal(saved, File.ReadAllBytes(名前))
        Assert.Equal({New String() {"山田花子"}, New String() {"佐藤一郎", "高橋次郎"}}, shown)

        ' Registering no names shows the message and keeps the phrases, each once.
        Using New Dialogs(Sub(d)
                              ' Saving an empty box writes an empty file, which brings the same
                              ' message as an empty file at start.
                              CType(d, 名前登録).TextBox1.Text = ""
                              CType(d, 名前登録).Button1.PerformClick()
                          End Sub, AddressOf Dialogs.OK)
            f.名前登録ToolStripMenuItem.PerformClick()
        End Using
        Assert.Empty(f.ComboBox2.Items)
        Assert.Equal(出荷の種類, Items(f.ComboBox3))
    End Sub

    <Fact>
    Sub 定型文登録で登録した種類が一覧になり_祝の有無で封筒の絵を選ぶ()
        Dim f = 起動({"山田太郎"})
        Dim shown As String() = Nothing
        Using New Dialogs(Sub(d)
                              Dim dialog = CType(d, 定型文)
                              ' The phrase dialog must open on the shipped list.
                              shown = dialog.TextBox1.Lines
                              dialog.TextBox1.Text = "御供" & vbCrLf & "祝御入学"
                              dialog.Button1.PerformClick()
                          End Sub)
            f.定型文登録TToolStripMenuItem1.PerformClick()
        End Using

        Assert.Equal(出荷の種類, shown)
        Assert.Equal({"御供", "祝御入学"}, Items(f.ComboBox3))
        Assert.Equal(0, f.ComboBox3.SelectedIndex)
        ' 御供 has no 祝 and selects RadioButton5; 祝御入学 selects RadioButton4 and a different envelope
        ' image.
        Assert.True(f.RadioButton5.Checked)
        Dim buddhist = f.PictureBox1.Image
        f.ComboBox3.SelectedIndex = 1
        Assert.True(f.RadioButton4.Checked)
        Assert.NotNull(f.PictureBox1.Image)
        Assert.NotSame(buddhist, f.PictureBox1.Image)

        Using New Dialogs(Sub(d)
                              ' An empty phrase list empties ComboBox3.
                              CType(d, 定型文).TextBox1.Text = ""
                              CType(d, 定型文).Button1.PerformClick()
                          End Sub)
            f.定型文登録TToolStripMenuItem1.PerformClick()
        End Using
        Assert.Empty(f.ComboBox3.Items)
    End Sub

    <Fact>
    Sub フォントで選んだ種類と名前のフォントがラベルに出て_保存される()
        Dim f = 起動({"山田太郎"})
        ' フォント saves to the user settings, which outlive the test; the Finally puts these back and
        ' saves them.
        Dim before = {My.Settings.Font_種類_, My.Settings.Font_名前_}
        Dim dialog As フォント = Nothing
        Dim choose = Function(font As Drawing.Font) New Action(Of Form)(
            Sub(d)
                dialog.FontDialog1.Font = font
                Dialogs.OK(d)
            End Sub)
        Try
            ' The first answer takes the フォント window and presses Button1, then Button2, each
            ' opening the font dialog, answered by the next answer in order, then Button3.
            Using New Dialogs(Sub(d)
                                  dialog = CType(d, フォント)
                                  dialog.Button1.PerformClick()
                                  dialog.Button2.PerformClick()
                                  dialog.Button3.PerformClick()
                              End Sub,
                              choose(New Drawing.Font("IPAGothic", 20, Drawing.FontStyle.Bold)),
                              choose(New Drawing.Font("IPAPGothic", 28)))
                f.フォントFToolStripMenuItem.PerformClick()
            End Using

            Assert.Equal("IPAGothic (Bold) 20 Point", f.Label5.Text)
            Assert.Equal("IPAPGothic (Regular) 28 Point", f.Label6.Text)
            ' Reload rereads the saved values, so these checks prove Save ran and not only that
            ' the values changed in memory.
            My.Settings.Reload()
            Assert.Equal("IPAGothic", My.Settings.Font_種類_.Name)
            Assert.Equal(28, My.Settings.Font_名前_.Size)
        Finally
            My.Settings.Font_種類_ = before(0)
            My.Settings.Font_名前_ = before(1)
            My.Settings.Save()
        End Try
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    <InlineData(2)>
    Sub 印刷は選んだ項目の文書に用紙サイズを付け_その大きさの一枚を刷る(choice As Integer)
        Dim f = 起動({"山田太郎"})
        ' The same index picks a radio button and the document it prints; the theory runs all
        ' three.
        Dim radio = {f.RadioButton1, f.RadioButton2, f.RadioButton3}(choice)
        Dim doc = {f.PrintDocument1, f.PrintDocument2, f.PrintDocument3}(choice)
        Dim paper = f.ComboBox1.Items.Cast(Of PaperSize)().First(Function(p) p.PaperName = "A5")
        f.ComboBox1.SelectedItem = paper
        ' Printing stays disabled until a radio button is chosen.
        Assert.False(f.Button1.Enabled)

        radio.PerformClick()
        Assert.True(f.Button1.Enabled)
        ' Printing opens two windows: the first gets OK, the second is closed.
        Using New Dialogs(AddressOf Dialogs.OK, Sub(preview) preview.Close())
            f.Button1.PerformClick()
        End Using

        ' The very PaperSize chosen in ComboBox1 must be set on the document.
        Assert.Same(paper, doc.DefaultPageSettings.PaperSize)
        ' PreviewPrintController draws the pages in memory instead of on a printer; the single
        ' page must be as big as the paper, both in hundredths of an inch.
        Dim pages As New PreviewPrintController()
        doc.PrintController = pages
        doc.Print()
        Assert.Equal(New Drawing.Size(paper.Width, paper.Height), Assert.Single(pages.GetPreviewPageInfo()).PhysicalSize)
    End Sub

    <Fact>
    Sub 位置のつまみでmmのラベルが変わり_縦位置は向きを逆に出す()
        Dim f = 起動({"山田太郎"})
        ' TrackBar1 8 and TrackBar3 -12 show as they are; TrackBar2 -8 shows 8 mm and TrackBar4 4
        ' shows -4 mm, the sign reversed.
        f.TrackBar1.Value = 8
        f.TrackBar2.Value = -8
        f.TrackBar3.Value = -12
        f.TrackBar4.Value = 4

        Assert.Equal("8 mm", f.Label16.Text)
        Assert.Equal("8 mm", f.Label28.Text)
        Assert.Equal("-12 mm", f.Label29.Text)
        Assert.Equal("-4 mm", f.Label34.Text)
    End Sub

    <Fact>
    Sub 編集で種類と名前を打ち込め_Enterで一覧から選ぶのに戻る()
        Dim f = 起動({"山田太郎"})
        ' The two edit items turn the boxes into DropDown so text can be typed.
        f.種類を編集PToolStripMenuItem.PerformClick()
        f.名前を編集NToolStripMenuItem.PerformClick()
        Assert.Equal(ComboBoxStyle.DropDown, f.ComboBox3.DropDownStyle)
        Assert.Equal(ComboBoxStyle.DropDown, f.ComboBox2.DropDownStyle)
        f.ComboBox2.Text = "田中一郎"
        Assert.Equal("田中一郎", f.ComboBox2.Text)

        ' OnKeyPress is protected, so reflection raises KeyPress with Enter (13) without a
        ' keyboard; both boxes must go back to DropDownList.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(f.ComboBox2, {New KeyPressEventArgs(ChrW(13))})
        Assert.Equal(ComboBoxStyle.DropDownList, f.ComboBox2.DropDownStyle)
        Assert.Equal(ComboBoxStyle.DropDownList, f.ComboBox3.DropDownStyle)
    End Sub
End Class
