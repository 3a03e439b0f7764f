Partial Friend Class StockManagement2
    Inherits GalriraForm

#Region "Upgrade Support "
    ''' <summary>
    ''' Shared default instance of this form. The constructor fills it only while it is Nothing, so
    ''' the first qualifying instance wins and later ones leave it alone.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As StockManagement2
    ''' <summary>
    ''' While True, the constructor takes the new form as the default instance without checking
    ''' whether this form's type declares the assembly entry point.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    ''' <summary>
    ''' Write-only, with no getter. Setting Nothing clears the shared instance, so the next form
    ''' built claims it again. Setting a form replaces the current instance outright, skipping the
    ''' constructor's first-instance rule.
    ''' </summary>
    Public Shared WriteOnly Property DefInstance() As StockManagement2
        Set(ByVal Value As StockManagement2)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

    'It is nessesary to get stock amount which has been bought by a man
    Public intBaseStockBuyLimit As Integer
    ''' <summary>
    ''' Three buy-limit fields: base, identity and post. These match the three share kinds whose
    ''' count and price ExecuteCurrentAction reads.
    ''' </summary>
    Public intIdentityStockBuyLimit As Integer
    Public intPostStockBuyLimit As Integer
#Region "用途ファイルに書き込む場所"
    ''' <summary>
    ''' Dim at class level without an access modifier makes these fields Private to the form, unlike
    ''' the Public limit fields above.
    ''' </summary>
    Dim mstrWritePosition1 As String
    Dim mstrWritePosition2 As String
    Dim mstrWritePosition3 As String
    Dim mstrWritePosition4 As String
#End Region

#Region "ファイル情報"
    ''' <summary>
    ''' Like the write positions, these are class-level Dim fields, so they are Private to the form.
    ''' </summary>
    Dim mstrFileInfo As String
    Dim mstrFileExtraInfo As String
#End Region

#Region "定数"
    ''' <summary>
    ''' Each value repeats its constant's own name. Renaming an identifier does not change the
    ''' string it holds unless the literal is edited as well.
    ''' </summary>
    Public Const STOCK_FILE_INFO As String = "STOCK_FILE_INFO"
    '变量名
    Public Const STOCK_FILE_READ_PSWD As String = "STOCK_FILE_READ_PSWD"
    Public Const STOCK_FILE_WRITE_PSWD As String = "STOCK_FILE_WRITE_PSWD"
    Public Const STOCK_BASE_FILE As String = "STOCK_BASE_FILE"
    'base File;DataFile Title;StockDataFile
    Public Const STOCK_BASE_FILE_DEP As String = "STOCK_BASE_FILE_DEP"
    'Dep BaseFile;DataFile Title;StockDataFile
    Public Const STOCK_BASE_FILE_POSITION As String = "STOCK_BASE_FILE_POSITION"
    'Post BaseFile;DataFile Title;StockDataFile
    Public Const STOCK_BASE_FILE_PRICE As String = "STOCK_BASE_FILE_PRICE"
    'Price BaseFile;DataFile Title;StockDataFile
    Public Const STOCK_BASE_FILE_STOCKLIST As String = "STOCK_BASE_FILE_STOCKLIST"
    'List of Stock;DataFile Title;StockDataFile  Posibility of Multi-List Existance
    Public Const STOCK_BASE_FILE_PERSONAL As String = "STOCK_BASE_FILE_PERSONAL"
    'Personal Stock Info;DataFile Title;StockDataFile
    '连带信息
    Public Const STOCK_INPUT As String = "STOCK_INPUT"
    ''' <summary>
    ''' Keys come in pairs: the current holder's department, name, ID and post, then TRANS_TO
    ''' versions of the same four.
    ''' </summary>
    Public Const STOCK_INPUT_DEP As String = "STOCK_INPUT_DEP"
    Public Const STOCK_INPUT_NAME As String = "STOCK_INPUT_NAME"
    Public Const STOCK_INPUT_ID As String = "STOCK_INPUT_ID"
    Public Const STOCK_INPUT_POST As String = "STOCK_INPUT_POST"
    Public Const STOCK_INPUT_TRANS_TO_DEP As String = "STOCK_INPUT_TRANS_TO_DEP"
    Public Const STOCK_INPUT_TRANS_TO_NAME As String = "STOCK_INPUT_TRANS_TO_NAME"
    Public Const STOCK_INPUT_TRANS_TO_ID As String = "STOCK_INPUT_TRANS_TO_ID"
    Public Const STOCK_INPUT_TRANS_TO_POST As String = "STOCK_INPUT_TRANS_TO_POST"
    Public Const STOCK_INPUT_BASE_NUM As String = "STOCK_INPUT_BASE_NUM"        'Teisuu
    Public Const STOCK_INPUT_BASE_PRICE As String = "STOCK_INPUT_BASE_PRICE"        'Teitanka
    Public Const STOCK_INPUT_BASE_MONEY As String = "STOCK_INPUT_BASE_MONEY"        'Teikingaku
    ''' <summary>
    ''' The identity and post groups repeat the base group's NUM, PRICE and MONEY pattern.
    ''' ExecuteCurrentAction computes each MONEY value as NUM times PRICE.
    ''' </summary>
    Public Const STOCK_INPUT_IDENTITY_NUM As String = "STOCK_INPUT_IDENTITY_NUM"
    Public Const STOCK_INPUT_IDENTITY_PRICE As String = "STOCK_INPUT_IDENTITY_PRICE"
    Public Const STOCK_INPUT_IDENTITY_MONEY As String = "STOCK_INPUT_IDENTITY_MONEY"
    Public Const STOCK_INPUT_POST_NUM As String = "STOCK_INPUT_POST_NUM"
    Public Const STOCK_INPUT_POST_PRICE As String = "STOCK_INPUT_POST_PRICE"
    Public Const STOCK_INPUT_POST_MONEY As String = "STOCK_INPUT_POST_MONEY"
    '股票明细的各列的索引定义
    Public Const STOCK_COLSET As String = "STOCK_COLSET"
    ''' <summary>
    ''' The BASE, IDENTITY and POST groups each have the same five suffixes: MONEY, NUM, DATE, RCPNO
    ''' and STOCKNO.
    ''' </summary>
    Public Const STOCK_COLSET_NO As String = "STOCK_COLSET_NO"
    Public Const STOCK_COLSET_NAME As String = "STOCK_COLSET_NAME"
    Public Const STOCK_COLSET_IDENTITY As String = "STOCK_COLSET_IDENTITY"
    Public Const STOCK_COLSET_DEPCD As String = "STOCK_COLSET_DEPCD"
    Public Const STOCK_COLSET_DEPNM As String = "STOCK_COLSET_DEPNM"
    Public Const STOCK_COLSET_POSTCD As String = "STOCK_COLSET_POSTCD"
    Public Const STOCK_COLSET_POSTNM As String = "STOCK_COLSET_POSTNM"
    Public Const STOCK_COLSET_BASE_MONEY As String = "STOCK_COLSET_BASE_MONEY"
    Public Const STOCK_COLSET_BASE_NUM As String = "STOCK_COLSET_BASE_NUM"
    Public Const STOCK_COLSET_BASE_DATE As String = "STOCK_COLSET_BASE_DATE"
    Public Const STOCK_COLSET_BASE_RCPNO As String = "STOCK_COLSET_BASE_RCPNO"
    Public Const STOCK_COLSET_BASE_STOCKNO As String = "STOCK_COLSET_BASE_STOCKNO"
    Public Const STOCK_COLSET_IDENTITY_MONEY As String = "STOCK_COLSET_IDENTITY_MONEY"
    Public Const STOCK_COLSET_IDENTITY_NUM As String = "STOCK_COLSET_IDENTITY_NUM"
    Public Const STOCK_COLSET_IDENTITY_DATE As String = "STOCK_COLSET_IDENTITY_DATE"
    Public Const STOCK_COLSET_IDENTITY_RCPNO As String = "STOCK_COLSET_IDENTITY_RCPNO"
    Public Const STOCK_COLSET_IDENTITY_STOCKNO As String = "STOCK_COLSET_IDENTITY_STOCKNO"
    Public Const STOCK_COLSET_POST_MONEY As String = "STOCK_COLSET_POST_MONEY"
    Public Const STOCK_COLSET_POST_NUM As String = "STOCK_COLSET_POST_NUM"
    Public Const STOCK_COLSET_POST_DATE As String = "STOCK_COLSET_POST_DATE"
    Public Const STOCK_COLSET_POST_RCPNO As String = "STOCK_COLSET_POST_RCPNO"
    Public Const STOCK_COLSET_POST_STOCKNO As String = "STOCK_COLSET_POST_STOCKNO"
    ''' <summary>
    ''' These change columns are not split by share kind. TOTAL_MONEY and TOTAL_NUM match the summed
    ''' totals written to the ledger row.
    ''' </summary>
    Public Const STOCK_COLSET_CHANGE_REASON As String = "STOCK_COLSET_CHANGE_REASON"
    Public Const STOCK_COLSET_CHANGE_NOTE As String = "STOCK_COLSET_CHANGE_NOTE"
    Public Const STOCK_COLSET_CHANGE_TOTAL_MONEY As String = "STOCK_COLSET_CHANGE_TOTAL_MONEY"
    Public Const STOCK_COLSET_CHANGE_TOTAL_NUM As String = "STOCK_COLSET_CHANGE_TOTAL_NUM"
#End Region

    ''' <summary>
    ''' There is no Handles clause, so this runs only if attached with AddHandler elsewhere, and
    ''' then it does nothing.
    ''' </summary>
    Private Sub EmptyHandler1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler3(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Ignores sender and e, so every control wired here runs the same ExecuteCurrentAction,
    ''' whichever control raised the event.
    ''' </summary>
    Private Sub ExecuteHandler(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStockDeligateConfirm.Click
        ' Called synchronously on the UI thread, so the form does not respond while the workbook
        ' is opened, edited and saved.
        ExecuteCurrentAction()
    End Sub

    ''' <summary>
    ''' 计算各类股份的金额, 把这次变动作为一行追加到股份明细表
    ''' </summary>
    Private Sub ExecuteCurrentAction()
        ' The path is taken from the text box exactly as typed; nothing trims it or makes it
        ' absolute.
        StrFilePersonalStockInfoFullPath = FilePersonalStockInfo.Text
        ' Checked before the workbook opens, so a missing file produces a message box instead of
        ' an exception from the XLWorkbook constructor.
        If Not System.IO.File.Exists(StrFilePersonalStockInfoFullPath) Then
            MsgBox("股份明细表不存在。")
            Exit Sub
        End If
        ' Only the name is required. ID, department, post and every amount may be blank, and blank
        ' amounts become 0.
        If txtName.Text = "" Then
            MsgBox("请输入姓名。")
            Exit Sub
        End If

        ' Val reads only the leading number and always uses a period as the decimal point. For
        ' example, "1,000" gives 1, "12abc" gives 12, and "" gives 0. CDec turns the Double into
        ' Decimal so the multiplications below avoid binary rounding.
        NumBase = CDec(Val(txtBaseNum.Text))
        NumIdentity = CDec(Val(txtIdentityNum.Text))
        NumPost = CDec(Val(txtPostNum.Text))
        PriceBase = CDec(Val(txtBasePrice.Text))
        PriceIdentity = CDec(Val(txtIdentityPrice.Text))
        PricePost = CDec(Val(txtPostPrice.Text))
        ' For example, 300 shares at 1.5 gives 450.0. Decimal keeps the scale of the factors,
        ' which is why the money values are formatted with G29 below.
        MoneyBase = NumBase * PriceBase
        MoneyIdentity = NumIdentity * PriceIdentity
        MoneyPost = NumPost * PricePost
        ' G29 drops trailing zeros from a Decimal, so 450.0 shows as "450". The computed amounts
        ' overwrite whatever the user typed in the money boxes.
        txtBaseMoney.Text = MoneyBase.ToString("G29")
        txtIdentityMoney.Text = MoneyIdentity.ToString("G29")
        txtPostMoney.Text = MoneyPost.ToString("G29")

        ' A new StockType is built on every run, so no value carries over from an earlier click.
        ' Totals add the three kinds: counts of 100, 50 and 20 give 170.
        stockInfo = New StockType
        stockInfo.strStockExcelName = txtName.Text
        stockInfo.strStockExcelId = TxtId.Text
        stockInfo.strStockExcelDep = ComboDep.Text
        stockInfo.strStockExcelPost = ComboPost.Text
        stockInfo.decStockExcelBaseNum = NumBase
        stockInfo.decStockExcelBaseMoney = MoneyBase
        stockInfo.decStockExcelIdentityNum = NumIdentity
        stockInfo.decStockExcelIdentityMoney = MoneyIdentity
        stockInfo.decStockExcelPostNum = NumPost
        stockInfo.decStockExcelPostMoney = MoneyPost
        stockInfo.decStockExcelTotalNum = NumBase + NumIdentity + NumPost
        stockInfo.decStockExcelTotalMoney = MoneyBase + MoneyIdentity + MoneyPost
        ' The first checked button wins. If none is checked, strStockExcelChange is not assigned
        ' here.
        If RdoBuy.Checked Then
            stockInfo.strStockExcelChange = StrStockBuy
        ElseIf RdoBuyModify.Checked Then
            stockInfo.strStockExcelChange = StrStockBuyModify
        ElseIf RdoBuyCancel.Checked Then
            stockInfo.strStockExcelChange = StrStockBuyCancel
        ElseIf rdoBuyBackForResign.Checked Then
            stockInfo.strStockExcelChange = StrStockBuyBack
        ElseIf rdoBuyBackCancel.Checked Then
            stockInfo.strStockExcelChange = StrStockBuyBackCancel
        End If
        ' The date text is stored as typed, with no parsing or validation.
        stockInfo.strStockExcelChangeDate = txtChangeObjDateTime.Text

        ' Using disposes the workbook even if writing fails. Worksheet(1) is the first sheet by
        ' position.
        Using book As New XLWorkbook(StrFilePersonalStockInfoFullPath)
            Dim sheet As IXLWorksheet = book.Worksheet(1)
            ' LastRowUsed returns Nothing for an empty sheet. In that case the row stays at
            ' IntStockExcelStartRow.
            Dim lastRow As IXLRow = sheet.LastRowUsed()
            Dim row As Integer = IntStockExcelStartRow
            ' New rows are appended but never placed above the start row. With a start row of 5: a
            ' last used row of 3 writes to 5, a last used row of 9 writes to 10, and an empty
            ' sheet writes to 5.
            If lastRow IsNot Nothing AndAlso lastRow.RowNumber() >= row Then row = lastRow.RowNumber() + 1
            ' Strings go in as text and Decimal fields as numbers, so the count and money columns
            ' stay numeric in the ledger.
            sheet.Cell(row, IntStockExcelNameCol).Value = stockInfo.strStockExcelName
            sheet.Cell(row, IntStockExcelIdCol).Value = stockInfo.strStockExcelId
            sheet.Cell(row, IntStockExcelDepCol).Value = stockInfo.strStockExcelDep
            sheet.Cell(row, IntStockExcelPostCol).Value = stockInfo.strStockExcelPost
            sheet.Cell(row, IntStockExcelBaseNumCol).Value = stockInfo.decStockExcelBaseNum
            sheet.Cell(row, IntStockExcelBaseMoneyCol).Value = stockInfo.decStockExcelBaseMoney
            sheet.Cell(row, IntStockExcelIdentityNumCol).Value = stockInfo.decStockExcelIdentityNum
            sheet.Cell(row, IntStockExcelIdentityMoneyCol).Value = stockInfo.decStockExcelIdentityMoney
            sheet.Cell(row, IntStockExcelPostNumCol).Value = stockInfo.decStockExcelPostNum
            sheet.Cell(row, IntStockExcelPostMoneyCol).Value = stockInfo.decStockExcelPostMoney
            sheet.Cell(row, IntStockExcelTotalNumCol).Value = stockInfo.decStockExcelTotalNum
            sheet.Cell(row, IntStockExcelTotalMoneyCol).Value = stockInfo.decStockExcelTotalMoney
            sheet.Cell(row, IntStockExcelChangeCol).Value = stockInfo.strStockExcelChange
            sheet.Cell(row, IntStockExcelChangeDateCol).Value = stockInfo.strStockExcelChangeDate
            ' Save overwrites the opened file. Until then the edits exist only in memory, so an
            ' exception earlier in this block leaves the file unchanged.
            book.Save()
        End Using
    End Sub
End Class
