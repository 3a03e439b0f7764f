''' <summary>
''' Describes one row of the stock detail sheet as the StockType structure, keeps one shared
''' instance of it, and declares the column positions, profit-sharing labels and statistics-sheet
''' columns. Code that reads or writes those sheets works from these values. As module fields they
''' are visible project-wide and start unassigned: integers and decimals at 0, strings and arrays at
''' Nothing. Most StockType fields have a similarly named column index below, though the join-date
''' fields have none.
''' </summary>
Module DFStockMngCommon2
    ' 股票管理将使用的全局变量集合
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '                                                                    '
    '                          个人股票信息申请书                                '
    '                                                                    '
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   <名前>

    '   <証件番号>

    '   <予定数>

    '   <金額>

    '   <取引日付>

    '   <加入日付>

    '   <領収証番号>

    '   <部門>

    '   <岗位>

    '   <基本株券番号>

    '   <身分株券番号>

    '   <岗位株券番号>

    Public IntStockExcelStartRow As Integer
    ''' <summary>
    ''' As a Structure, StockType is a value type: assigning it or passing it ByVal copies every
    ''' field, so edits to a copy never reach stockInfo. Fields declared with Dim inside a Structure
    ''' are Public.
    ''' </summary>
    Structure StockType
        '行Id
        Dim strStockExcelRowId As String
        '行名称
        Dim strStockExcelName As String
        '条件id 
        Dim strStockExcelId As String
        '部門信息区域
        Dim strStockExcelDep As String
        ''' <summary>
        ''' The department value and its name sit side by side, each with its own column index
        ''' below.
        ''' </summary>
        Dim strStockExcelDepName As String
        '岗位
        Dim strStockExcelPost As String
        ''' <summary>
        ''' The same pairing for post, read through IntStockExcelPostNameCol.
        ''' </summary>
        Dim strStockExcelPostName As String
        '基本会員
        '持分額
        Dim decStockExcelBaseMoney As Decimal
        '予定数
        Dim decStockExcelBaseNum As Decimal
        '取引日付
        Dim strStockExcelBaseDate As String
        '入会日付
        Dim strStockExcelBaseTransDate As String
        '領収証番号
        Dim strStockExcelBaseReceiptNo As String
        '株券番号
        Dim strStockExcelBaseStockNo As String
        '一体会員
        '持分額
        Dim decStockExcelIdentityMoney As Decimal
        '予定数
        Dim decStockExcelIdentityNum As Decimal
        '取引日付
        Dim strStockExcelIdentityDate As String
        '入会日付
        Dim strStockExcelIdentityTransDate As String
        '領収証番号
        Dim strStockExcelIdentityReceiptNo As String
        '株券番号
        Dim strStockExcelIdentityStockNo As String
        '岗位会員
        '持分額
        Dim decStockExcelPostMoney As Decimal
        '予定数
        Dim decStockExcelPostNum As Decimal
        '取引日付
        Dim strStockExcelPostDate As String
        '入会日付
        Dim strStockExcelPostTransDate As String
        '領収証番号
        Dim strStockExcelPostReceiptNo As String
        '株券番号
        Dim strStockExcelPostStockNo As String
        '変更情报
        Dim strStockExcelChange As String
        '备注1
        Dim strStockExcelNote1 As String
        '备注2
        Dim strStockExcelNote2 As String
        '合计金额
        Dim decStockExcelTotalMoney As Decimal
        '合计数
        Dim decStockExcelTotalNum As Decimal
        '变动方式
        Dim strStockExcelChangeType As String
        '变动成效日
        Dim strStockExcelChangeDate As String
        '行反映标识
        Dim strStockExcelEffect As String
        '明细行序号
        Dim strStockExcelDetailRowNo As String
        '回滚基本会员金额
        Dim decStockOldBaseMoney As Decimal
        '回滚基本会員数
        Dim decStockOldBaseNum As Decimal
        '回滚一帰会員金額
        Dim decStockOldIdentityMoney As Decimal
        '回滚一帰会員数
        Dim decStockOldIdentityNum As Decimal
        '回滚岗位会員金額
        Dim decStockOldPostMoney As Decimal
        '回滚岗位会員数
        Dim decStockOldPostNum As Decimal
        '最大回滚基本会員数
        Dim decStockMaxBaseNum As Decimal
        '最大回滚一帰会員数
        Dim decStockMaxIdentityNum As Decimal
        '最大回滚岗位会員数
        Dim decStockMaxPostNum As Decimal
    End Structure
    ''' <summary>
    ''' The shared working row; as a structure field it always exists, so members can be written
    ''' without New, and stockInfo = New StockType resets every field to 0 or Nothing.
    ''' </summary>
    Public stockInfo As StockType

    '明细表_行Id列 
    Public IntStockExcelRowIdCol As Integer
    '明细表_氏名列 
    Public IntStockExcelNameCol As Integer
    '明细表_证件号码列 
    Public IntStockExcelIdCol As Integer
    '明细表_部门列 
    Public IntStockExcelDepCol As Integer
    ''' <summary>
    ''' The name column sits beside the department column; an unset value of 0 matches no sheet
    ''' column.
    ''' </summary>
    Public IntStockExcelDepNameCol As Integer
    '明细表_岗位列 
    Public IntStockExcelPostCol As Integer
    ''' <summary>
    ''' The same pairing for post, next to IntStockExcelPostCol.
    ''' </summary>
    Public IntStockExcelPostNameCol As Integer
    '明细表_基本_金額列
    Public IntStockExcelBaseMoneyCol As Integer
    '明细表_基本_予定数列 
    Public IntStockExcelBaseNumCol As Integer
    '明细表_基本_加入日期列 
    Public IntStockExcelBaseDateCol As Integer
    '明细表_基本_領収証番号列 
    Public IntStockExcelBaseReceiptCol As Integer
    '明细表_基本_株券番号 
    Public IntStockExcelBaseStockNoCol As Integer
    '明细表_身分_金額列
    Public IntStockExcelIdentityMoneyCol As Integer
    '明细表_身分_予定数列 
    Public IntStockExcelIdentityNumCol As Integer
    '明细表_身分_加入日期列 
    Public IntStockExcelIdentityDateCol As Integer
    '明细表_身分_領収証番号列 
    Public IntStockExcelIdentityReceiptCol As Integer
    '明细表_身分_株券番号 
    Public IntStockExcelIdentityStockNoCol As Integer
    '明细表_岗位_金額列
    Public IntStockExcelPostMoneyCol As Integer
    '明细表_岗位_予定数列 
    Public IntStockExcelPostNumCol As Integer
    '明细表_岗位_加入日期列 
    Public IntStockExcelPostDateCol As Integer
    '明细表_岗位_領収証番号列 
    Public IntStockExcelPostReceiptCol As Integer
    '明细表_岗位_株券番号 
    Public IntStockExcelPostStockNoCol As Integer
    '明细表_变动内容 
    Public IntStockExcelChangeCol As Integer
    '明细表_备注列 
    Public IntStockExcelNoteCol As Integer
    '明细表_合计金额列 
    Public IntStockExcelTotalMoneyCol As Integer
    '明细表_合计数列 
    Public IntStockExcelTotalNumCol As Integer
    '明细表_区分列
    Public IntStockExcelStockEffectFlgCol As Integer
    '明细表_变动日付列
    Public IntStockExcelChangeDateCol As Integer
    '明细表_行序号列
    Public IntStockExcelDetailRowNoCol As Integer
    '明细表_变动情报列
    Public IntStockExcelChangeInfoCol As Integer

    ' 股票金額計算用常量
    '岗位定数
    Public NormalPostConst As String
    ''' <summary>
    ''' Profit-sharing labels: person columns first, then for base, identity and post the count,
    ''' date, days, share base and profit, ending with one post total-profit label.
    ''' </summary>
    Public StrStockShareProphitsNo As String
    Public StrStockShareProphitsDep As String
    Public StrStockShareProphitsName As String
    Public StrStockShareProphitsId As String
    Public StrStockShareProphitChange As String
    Public StrStockShareProphitBaseNum As String
    Public StrStockShareProphitBaseDate As String
    Public StrStockShareProphitBaseDays As String
    Public StrStockShareProphitBaseShareBase As String
    Public StrStockShareProphitBaseProphits As String
    Public StrStockShareProphitIdentityNum As String
    Public StrStockShareProphitIdentityDate As String
    Public StrStockShareProphitIdentityDays As String
    Public StrStockShareProphitIdentityShareBase As String
    Public StrStockShareProphitIdentityProphits As String
    Public StrStockShareProphitPostNum As String
    Public StrStockShareProphitPostDate As String
    Public StrStockShareProphitPostDays As String
    Public StrStockShareProphitPostShareBase As String
    Public StrStockShareProphitPostShareProphits As String
    Public StrStockShareProphitPostTotalProphits As String
    ''' <summary>
    ''' Both arrays are declared without bounds, so they are Nothing until assigned or ReDim'd;
    ''' reading Length or an element before then throws NullReferenceException.
    ''' </summary>
    Public StockColArr() As String
    Public IntStockColArr() As String

    ' 統計表列數
    Public IntStockStatisticColCount As Integer
    ' 統計表部門列
    Public IntStockStatisticDepCol As Integer
    ' 統計表 氏名列
    Public IntStockStatisticNameCol As Integer
    ' 統計表 基本会員予定数列
    Public IntStockStatisticBaseNumCol As Integer
    ' 統計表 基本会員予定金額列
    Public IntStockStatisticBaseMoneyCol As Integer
    ' 統計表 一体会員予定数列
    Public IntStockStatisticIdentityNumCol As Integer
    ' 統計表 一体会員予定金額列
    Public IntStockStatisticIdentityMoneyCol As Integer
    ' 統計表 岗位会員予定数列
    Public IntStockStatisticPostNumCol As Integer
    ' 統計表 岗位会員予定金額列
    Public IntStockStatisticPostMoneyCol As Integer
    ' 統計表 合計数列
    Public IntStockStatisticTotalNumCol As Integer
    ' 統計表 合計金額列
    Public IntStockStatisticTotalMoneyCol As Integer
    ' 統計表 証件號列
    Public IntStockStatisticIdCol As Integer
    ' 統計表 岗位列
    Public IntStockStatisticPostCol As Integer
    ' 統計表 岗位名称列
    Public IntStockStatisticPostNameCol As Integer

End Module
