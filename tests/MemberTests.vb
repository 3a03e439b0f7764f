' 会员管理(MemberManagement, BaseInfoSelect)的职务
Public Class MemberTests
    ''' <summary>
    ''' A header plus four rows, in the order name, phone, QQ, change, balance, change day, reason.
    ''' 张三 appears twice, and his second row (balance 150) is the latest. xUnit builds a new
    ''' instance for each test, so each test gets its own file.
    ''' </summary>
    Private ReadOnly book As String = NewWorkbook(
        New Object() {"姓名", "电话", "QQ", "变动金额", "余额", "变动日", "变动理由"},
        New Object() {"张三", "13800000001", "10001", 100, 100, "2026/01/01", "入会"},
        New Object() {"李四", "13800000002", "10002", 200, 200, "2026/01/01", "入会"},
        New Object() {"王五", "13800000003", "10003", 300, 300, "2026/01/01", "入会"},
        New Object() {"张三", "13900000001", "20001", 50, 150, "2026/02/01", "充值"})

    ''' <summary>
    ''' 从 LoadForm 打开会员管理, 在第一页设定会员表
    ''' </summary>
    Private Function OpenScreen() As MemberManagement
        ' The member screen is the shared default instance, so the first tab is selected
        ' explicitly before the path is set; BtnBaseInfoSet stores the path and moves to tab 1.
        ShownLoadForm(False).BtnMember.PerformClick()
        Dim screen As MemberManagement = Global.StandardBookTool.My.MyProject.Forms.MemberManagement
        screen.TpControl.SelectedIndex = 0
        screen.FileMemberInfo.Text = book
        screen.BtnBaseInfoSet.PerformClick()
        Return screen
    End Function

    <Fact>
    Public Sub BaseInfoSetAndNextPage_KeepTheWorkbookAndShowTheNextTab()
        Dim screen As MemberManagement = OpenScreen()
        ' The path is kept in the shared StrFileMemberInfoFullPath, not only in the text box.
        Assert.Equal(book, StrFileMemberInfoFullPath)
        Assert.Equal(1, screen.TpControl.SelectedIndex)
        screen.TpControl.SelectedIndex = 0
        ' A path to no file is still accepted; BtnNextPage stores it the same way and also moves
        ' to tab 1.
        screen.FileMemberInfo.Text = "/tmp/other.xlsx"
        screen.BtnNextPage.PerformClick()
        Assert.Equal("/tmp/other.xlsx", StrFileMemberInfoFullPath)
        Assert.Equal(1, screen.TpControl.SelectedIndex)
    End Sub

    <Fact>
    Public Sub NameFind_ListsEachMemberOnceFromTheirLastRow_AndFillsTheChosenOne()
        Dim screen As MemberManagement = OpenScreen()
        Dim listed As New List(Of String)
        AnswerNextDialog(Sub(dialog)
                             Dim list As ListView = FindControl(Of ListView)(dialog, "Meisai")
                             For Each item As ListViewItem In list.Items
                                 listed.Add(String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(subItem) subItem.Text)))
                             Next
                             ' Confirming with the first row selected closes the dialog and copies
                             ' that member's four fields into the screen.
                             list.Items(0).Selected = True
                             CType(dialog, BaseInfoSelect).BtnConfirm.PerformClick()
                         End Sub)
        screen.BtnNameFind.PerformClick()
        ' The list has one row per name, in order of first appearance, each taken from the
        ' member's last row. 张三 shows 13900000001, 20001 and 150 from row 5, not the 100 of row 2.
        ' The columns are name, phone, QQ, balance.
        Assert.Equal(New String() {"张三|13900000001|20001|150", "李四|13800000002|10002|200", "王五|13800000003|10003|300"}, listed)
        Assert.Equal("张三", screen.txtName.Text)
        Assert.Equal("13900000001", screen.TxtTel.Text)
        Assert.Equal("20001", screen.TxtQQ.Text)
        Assert.Equal("150", screen.txtMoneyRemain.Text)
    End Sub

    <Fact>
    Public Sub NameFind_CancelChangesNothing_ConfirmWithoutSelectionSaysSoAndStaysOpen()
        Dim screen As MemberManagement = OpenScreen()
        screen.txtName.Text = "原来"
        Dim stayedOpen As Boolean = False
        Dim said As Func(Of Boolean) = Nothing
        AnswerNextDialog(Sub(dialog)
                             ' The message watcher is started inside the dialog, so its count
                             ' already includes BaseInfoSelect and it waits for the message box
                             ' that Confirm opens when nothing is selected.
                             said = CloseNextMessage()
                             CType(dialog, BaseInfoSelect).BtnConfirm.PerformClick()
                             ' After the message is closed the dialog must still be showing;
                             ' Cancel with a row selected must then leave txtName as it was.
                             stayedOpen = dialog.Visible
                             FindControl(Of ListView)(dialog, "Meisai").Items(1).Selected = True
                             CType(dialog, BaseInfoSelect).BtnCancel.PerformClick()
                         End Sub)
        screen.BtnNameFind.PerformClick()
        Assert.True(said())
        Assert.True(stayedOpen)
        Assert.Equal("原来", screen.txtName.Text)
    End Sub

    <Fact>
    Public Sub Expense_SharesTheTotal_AndAppendsOneRowForEachNamedMember()
        Dim screen As MemberManagement = OpenScreen()
        ' PerformClick does nothing for a button whose tab is hidden, so the expense tab is shown
        ' first.
        screen.TpControl.SelectedIndex = 2
        screen.TxtActivationName.Text = "聚餐"
        screen.DateShareDay.Value = New Date(2026, 3, 1)
        screen.TxtTotalMoney.Text = "90"
        ' The names are split on commas and the spaces are ignored, so the share is 90 / 2 = 45
        ' each.
        screen.TxtSelectedName.Text = "张三, 李四"
        screen.BtnShareProphitsConfirm.PerformClick()
        Assert.Equal("45", screen.txtAvarigeMoney.Text)
        Assert.Equal(2D, screen.numSelectedPeaples.Value)
        Dim rows As List(Of String()) = ReadRows(book, 7)
        Assert.Equal(7, rows.Count)
        ' Two rows are appended after the five existing ones, each using the member's latest
        ' phone, QQ and balance: 张三 150 − 45 = 105, 李四 200 − 45 = 155.
        Assert.Equal(New String() {"张三", "13900000001", "20001", "-45", "105"}, rows(5).Take(5))
        Assert.Equal(New String() {"李四", "13800000002", "10002", "-45", "155"}, rows(6).Take(5))
        ' The reason is StrMinusMoney followed by the activity name.
        Assert.Equal(StrMinusMoney & "聚餐", rows(6)(6))
        Using written As New XLWorkbook(book)
            ' The change day is written as a date value, not as text, so it is read back with
            ' GetDateTime.
            Assert.Equal(New Date(2026, 3, 1), written.Worksheet(1).Cell(7, IntMemberExcelChangeDayCol).GetDateTime())
        End Using
    End Sub

    <Fact>
    Public Sub Expense_NoNamesOrAnUnknownName_SaysSoAndWritesNothing()
        Dim screen As MemberManagement = OpenScreen()
        screen.TpControl.SelectedIndex = 2
        screen.TxtTotalMoney.Text = "90"
        ' " , " yields no names, and 赵六 is not in the book; both must stop before any row is
        ' written, even for the known 张三.
        For Each names As String In New String() {" , ", "张三,赵六"}
            Dim said As Func(Of Boolean) = CloseNextMessage()
            screen.TxtSelectedName.Text = names
            screen.BtnShareProphitsConfirm.PerformClick()
            Assert.True(said())
            Assert.Equal(5, ReadRows(book, 7).Count)
        Next
    End Sub

    <Fact>
    Public Sub NoWorkbook_LookupAndExpense_SaySo()
        Dim screen As MemberManagement = OpenScreen()
        screen.TpControl.SelectedIndex = 0
        ' BtnBaseInfoSet accepts a missing file; the check comes later, when a button needs the
        ' workbook.
        screen.FileMemberInfo.Text = book & ".missing"
        screen.BtnBaseInfoSet.PerformClick()
        screen.TxtSelectedName.Text = "张三"
        For Each button As Button In New Button() {screen.BtnShareProphitsConfirm, screen.BtnNameFind}
            ' Each button's own tab is shown first so that its PerformClick takes effect.
            screen.TpControl.SelectedTab = CType(button.Parent, TabPage)
            Dim said As Func(Of Boolean) = CloseNextMessage()
            button.PerformClick()
            Assert.True(said())
        Next
        ' Neither action may create the missing workbook.
        Assert.False(IO.File.Exists(book & ".missing"))
    End Sub
End Class
