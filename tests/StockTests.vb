' 股份管理(StockManagement2)的职务: 记录股份变动
Public Class StockTests
    ''' <summary>
    ''' A fresh workbook that holds only the 14-column header row.
    ''' </summary>
    Private ReadOnly book As String = NewWorkbook(
        New Object() {"姓名", "证件号码", "部门", "岗位", "基本数", "基本金额", "身份数", "身份金额", "岗位数", "岗位金额", "合计数", "合计金额", "变动内容", "变动日期"})

    ''' <summary>
    ''' 从 LoadForm 的股份页打开股份管理, 填好明细表和持股人, 显示变动页
    ''' </summary>
    Private Function OpenScreen() As StockManagement2
        ' Tab 1 holds the change fields. Every test shares the name, id, department, post and date
        ' set here, and the date goes in as text.
        ShownLoadForm(True).BtnStockImage.PerformClick()
        Dim screen As StockManagement2 = Global.StandardBookTool.My.MyProject.Forms.StockManagement2
        screen.FilePersonalStockInfo.Text = book
        screen.TpControl.SelectedIndex = 1
        screen.txtName.Text = "王"
        screen.TxtId.Text = "ID001"
        screen.ComboDep.Text = "总务"
        screen.ComboPost.Text = "课长"
        screen.txtChangeObjDateTime.Text = "2026/12/15"
        Return screen
    End Function

    <Fact>
    Public Sub Buy_ShowsMoneyOfEachClass_AndAppendsOneRowWithTotals()
        Dim screen As StockManagement2 = OpenScreen()
        screen.RdoBuy.Checked = True
        screen.txtBaseNum.Text = "10"
        screen.txtBasePrice.Text = "2.5"
        screen.txtIdentityNum.Text = "3"
        screen.txtIdentityPrice.Text = "1.5"
        screen.txtPostNum.Text = "4"
        screen.txtPostPrice.Text = "1"
        ' The money for each class is count × price: 10 × 2.5 = 25, 3 × 1.5 = 4.5, 4 × 1 = 4. The
        ' totals are 10 + 3 + 4 = 17 and 25 + 4.5 + 4 = 33.5.
        screen.BtnStockDeligateConfirm.PerformClick()
        Assert.Equal("25", screen.txtBaseMoney.Text)
        Assert.Equal("4.5", screen.txtIdentityMoney.Text)
        Assert.Equal("4", screen.txtPostMoney.Text)
        Dim rows As List(Of String()) = ReadRows(book, 14)
        Assert.Equal(2, rows.Count)
        ' One row is appended under the header, with the change text for a buy and the date
        ' exactly as typed.
        Assert.Equal(New String() {"王", "ID001", "总务", "课长", "10", "25", "3", "4.5", "4", "4", "17", "33.5", StrStockBuy, "2026/12/15"}, rows(1))
        Assert.Equal(book, StrFilePersonalStockInfoFullPath)
    End Sub

    <Fact>
    Public Sub EachChangeRadio_WritesItsOwnChangeText()
        Dim screen As StockManagement2 = OpenScreen()
        ' Each radio in turn writes one row with the same fields; rdoBuyBackForResign writes
        ' StrStockBuyBack.
        For Each radio As RadioButton In New RadioButton() {screen.RdoBuy, screen.RdoBuyModify, screen.RdoBuyCancel, screen.rdoBuyBackForResign, screen.rdoBuyBackCancel}
            radio.Checked = True
            screen.BtnStockDeligateConfirm.PerformClick()
        Next
        Dim changes As IEnumerable(Of String) = ReadRows(book, 14).Skip(1).Select(Function(row) row(12))
        Assert.Equal(New String() {StrStockBuy, StrStockBuyModify, StrStockBuyCancel, StrStockBuyBack, StrStockBuyBackCancel}, changes)
        ' The five texts must all differ, so each kind of change can be told apart in the
        ' workbook.
        Assert.Equal(5, changes.Distinct().Count())
    End Sub

    <Fact>
    Public Sub NoWorkbookOrNoName_SaysSoAndWritesNothing()
        Dim screen As StockManagement2 = OpenScreen()
        For Each missing As Action In New Action() {
                Sub() screen.FilePersonalStockInfo.Text = "",
                Sub() screen.FilePersonalStockInfo.Text = book & ".missing",
                Sub() screen.txtName.Text = ""}
            ' Both fields are reset each round so that exactly one thing is missing: an empty
            ' path, a path to no file, or an empty name.
            screen.FilePersonalStockInfo.Text = book
            screen.txtName.Text = "王"
            missing()
            Dim said As Func(Of Boolean) = CloseNextMessage()
            screen.BtnStockDeligateConfirm.PerformClick()
            Assert.True(said())
        Next
        ' Only the header remains, and no file appears at the missing path.
        Assert.Equal(1, ReadRows(book, 14).Count)
        Assert.False(IO.File.Exists(book & ".missing"))
    End Sub
End Class
