' LoadForm 和 GalriraForm 的职务
Public Class LauncherTests
    ''' <summary>
    ''' Runs a tool without the shell and returns everything it wrote to standard output.
    ''' </summary>
    Private Shared Function RunTool(ByVal file As String, ByVal args As String) As String
        Using tool As Process = Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Output is read to the end before waiting, so a tool that fills the pipe cannot block
            ' while the test waits for it to exit.
            Dim output As String = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>
    ''' 标题为 LoadForm 的窗口 id (wmctrl -l 的第一列)
    ''' </summary>
    Private Shared Function LoadFormWindows() As List(Of String)
        ' Each wmctrl -l line starts with the window id and ends with the window title, so lines
        ' ending with 标准账本工具 are kept and their first space-separated field is returned.
        Return RunTool("wmctrl", "-l").Split(ChrW(10)).Where(Function(line) line.EndsWith("标准账本工具")).Select(Function(line) line.Split(" "c)(0)).ToList()
    End Function

    <Fact>
    Public Sub Start_ShowsLoadForm_AndClosingItEndsTheProgram()
        ' Windows that are already open are recorded first, so only a window opened by the new
        ' process counts.
        Dim before As List(Of String) = LoadFormWindows()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StandardBookTool.exe")
        ' The exe path is quoted so that a base directory containing spaces stays one argument to
        ' mono.
        Using app As Process = Process.Start("mono", """" & exe & """")
            Dim window As String = Nothing
            ' Polls up to 60 times, 500 ms apart, which gives the program about 30 seconds to show
            ' its window.
            For i As Integer = 1 To 60
                window = LoadFormWindows().Except(before).FirstOrDefault()
                If window IsNot Nothing Then Exit For
                Threading.Thread.Sleep(500)
            Next
            Assert.NotNull(window)
            Assert.False(app.HasExited)
            ' wmctrl -i -c closes the window by its id, as a user would; the program must then
            ' exit by itself within 15 seconds.
            RunTool("wmctrl", "-i -c " & window)
            Assert.True(app.WaitForExit(15000))
        End Using
    End Sub

    <Fact>
    Public Sub BtnMainRight_ShowsTheOtherPage()
        ' The non-stock page shows PanelExcel, and each click of BtnMainRight swaps it with
        ' Panel1.
        Dim form As LoadForm = ShownLoadForm(False)
        Assert.True(form.PanelExcel.Visible)
        form.BtnMainRight.PerformClick()
        Assert.False(form.PanelExcel.Visible)
        Assert.True(form.Panel1.Visible)
        form.BtnMainRight.PerformClick()
        Assert.True(form.PanelExcel.Visible)
        Assert.False(form.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub LedgerButtons_OpenTheScreenOfThePageShown_AndTheClosedMemberScreenAgain()
        ' BtnMember on the non-stock page and BtnStockImage on the stock page open the default
        ' instances held in My.Forms.
        ShownLoadForm(False).BtnMember.PerformClick()
        Dim member As MemberManagement = Global.StandardBookTool.My.MyProject.Forms.MemberManagement
        Assert.True(member.Visible)
        member.Close()
        Assert.False(member.Visible)
        ShownLoadForm(True).BtnStockImage.PerformClick()
        Dim stock As StockManagement2 = Global.StandardBookTool.My.MyProject.Forms.StockManagement2
        Assert.True(stock.Visible)
        ' Reopening after Close must show the very same default instance again, so closing the
        ' member screen may not leave a replaced form behind.
        ShownLoadForm(False).BtnMember.PerformClick()
        Assert.Same(member, Global.StandardBookTool.My.MyProject.Forms.MemberManagement)
        Assert.True(member.Visible)
    End Sub

    <Fact>
    Public Sub FilePathFind_AndADroppedFile_FillFilePath()
        Dim screen As New StockManagement2
        screen.Show()
        ' An empty workbook is created so that the chosen path names a real file.
        Dim chosen As String = NewWorkbook()
        ' The answer is queued before the click because the file dialog is modal and PerformClick
        ' returns only after it closes; the first editable combo box is taken as the file name
        ' box.
        AnswerNextDialog(Sub(dialog)
                             dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = chosen
                             CType(dialog.AcceptButton, Button).PerformClick()
                         End Sub)
        screen.FilePathFind.PerformClick()
        Assert.Equal(chosen, screen.FilePath.Text)

        ' When two files are dropped, only the first one lands in FilePath.
        Dim dropped As New DataObject(DataFormats.FileDrop, New String() {"/tmp/a.xlsx", "/tmp/b.xlsx"})
        ' OnDragDrop is protected, so it is called through Raise, which lets the form's DragDrop
        ' handling run.
        Raise(screen, "OnDragDrop", New DragEventArgs(dropped, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None))
        Assert.Equal("/tmp/a.xlsx", screen.FilePath.Text)
        screen.Close()
    End Sub

    <Fact>
    Public Sub DragEnter_AcceptsFilesOnly()
        Dim screen As New StockManagement2
        ' The file drop starts with Effect None and the text drop starts with Effect Copy, so each
        ' assertion shows that the handler set the effect itself rather than leaving it as it was.
        Dim files As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {"/tmp/a.xlsx"}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        Dim text As New DragEventArgs(New DataObject(DataFormats.Text, "a"), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        Raise(screen, "OnDragEnter", files)
        Raise(screen, "OnDragEnter", text)
        Assert.Equal(DragDropEffects.Copy, files.Effect)
        Assert.Equal(DragDropEffects.None, text.Effect)
        screen.Dispose()
    End Sub
End Class
