''' <summary>
''' Declares the stock-management program's shared state as public module fields, reachable from any
''' code in the project without naming the module and kept for the whole run. The fields fall into
''' groups: the selected and transfer-target holder, sheet and file names with their full paths,
''' worksheet column indexes, and per-category counts, prices and amounts for base, identity and
''' post holdings with their string forms. Operation labels, profit-sharing column titles and
''' positions, price-file definitions and file passwords follow. Nothing here assigns a value, so
''' Integer and Decimal fields start at 0 and String and control references at Nothing.
''' </summary>
Module DFStockMngCommon
    Public StrSelectClassCode As String
    Public StrSelectFile As String
    Public StrSetMemberCls As String
    ''' <summary>
    ''' A comma list with one As clause gives every listed name that type, so both are TextBox
    ''' references, Nothing until a control is assigned.
    ''' </summary>
    Public TxtSelectSetObj, TxtSelectSetObjId As TextBox
    Public ComboSelectPostObj As ComboBox
    ''' <summary>
    ''' Three boxes per group, one each for base, identity and post; the next line repeats that
    ''' split for amounts.
    ''' </summary>
    Public TxtBaseNumObj, TxtIdentityNumObj, TxtPostNumObj As TextBox
    Public TxtBaseMoneyObj, TxtIdentityMoneyObj, TxtPostMoneyObj As TextBox
    Public TxtSelectNewObjId As TextBox
    Public ComboSelectNewPostObj As ComboBox
    ''' <summary>
    ''' Sheet names are kept apart from the file names below, most of which have a matching FullPath
    ''' field.
    ''' </summary>
    Public StrListSheetName As String
    Public StrHistorySheetName As String
    Public StrClassTotalSheetName As String
    Public StrAnalyzeSheetName As String
    Public StrFileDepBaseInfo As String
    Public StrFilePostInfo As String
    Public StrFilePriceInfo As String
    Public StrPersonalStockInfo As String
    Public StrFilePersonalStockInfo As String
    Public StrFilePersonalDictinary As String
    Public StrFileDepBaseInfoFullPath As String
    Public StrFilePostInfoFullPath As String
    Public StrFilePriceInfoFullPath As String
    Public StrFilePersonalStockInfoFullPath As String
    Public StrFilePersonalDictinaryFullPath As String
    ''' <summary>
    ''' Column indexes for the department information sheet; an index left at 0 matches no sheet
    ''' column, since worksheet columns are numbered from 1.
    ''' </summary>
    Public intInfoDepCol As Integer     '部门信息_部门名称列
    Public intInfoNameCol As Integer        '部门信息_氏名列
    Public intInfoBaseNumCol As Integer     '部门信息_基本会员持股数列
    Public intInfoIdentityNumCol As Integer     '部门信息_身份会员持股数列
    Public intInfoPostNumCol As Integer     '部门信息_岗位会员持股数列
    Public intInfoTotalNumCol As Integer        '部门信息_合计数列
    Public intInfoBaseMoneyCol As Integer     '部门信息_基本会员持股金额列
    Public intInfoIdentityMoneyCol As Integer     '部门信息_身份会员持股金额列
    Public intInfoPostMoneyCol As Integer     '部门信息_岗位会员持股金额列
    Public intInfoTotalMoneyCol As Integer     '部门信息_合计金额列
    Public intInfoIdCol As Integer      '部门信息_证件号码列
    Public intInfoPostCol As Integer      '部门信息_岗位列
    Public intInfoPostNmCol As Integer      '部门信息_岗位名称列
    Public intInfoInCompanyCol As Integer      '部门信息_是否在职列
    Public intInfoInCompanyNmCol As Integer      '部门信息_是否在职名称列
    ''' <summary>
    ''' Detail-sheet indexes come four per category, base then identity then post, with person
    ''' columns before and total, note and holding columns after.
    ''' </summary>
    Public intExcelDepCol As Integer        '明细表_部门列
    Public intExcelNameCol As Integer	'明细表_氏名列
    Public intExcelIdCol As Integer      '明细表_证件号码列
    Public intExcelPostCol As Integer       '明细表_岗位列
    Public intExcelChangeInfoCol As Integer     '明细表_变动情报列
    Public intExcelBaseNumCol As Integer        '明细表_基本_予定数列
    Public intExcelBaseDateCol As Integer        '明细表_基本_加入日期列
    Public intExcelBaseReceiptCol As Integer        '明细表_基本_領収証番号列
    Public intExcelBaseStockNoCol As Integer        '明细表_基本_株券番号
    Public intExcelIdentityNumCol As Integer        '明细表_身分_予定数列
    Public intExcelIdentityDateCol As Integer        '明细表_身分_加入日期列
    Public intExcelIdentityReceiptCol As Integer        '明细表_身分_領収証番号列
    Public intExcelIdentityStockNoCol As Integer        '明细表_身分_株券番号
    Public intExcelPostNumCol As Integer        '明细表_岗位_予定数列
    Public intExcelPostDateCol As Integer        '明细表_岗位_加入日期列
    Public intExcelPostReceiptCol As Integer        '明细表_岗位_領収証番号列
    Public intExcelPostStockNoCol As Integer        '明细表_岗位_株券番号
    Public intExcelTotalNumCol As Integer       '明细表_合计列
    Public intExcelNoteCol As Integer       '明细表_备注列
    Public intExcelWithStockCol As Integer      '明细表_持股数列
    Public strSelectSetObjName As String
    Public StrSelectSetObjId As String
    Public strSelectSetObjPost As String
    Public StrTransToClassCode As String
    Public strTransToSetObjName As String
    Public StrTransToSetObjId As String
    Public strTransToSetObjPost As String
    ''' <summary>
    ''' Counts, prices and amounts per category are Decimal, which stores base-ten values exactly,
    ''' so 3 × 1.10 gives exactly 3.30.
    ''' </summary>
    Public NumBase As Decimal
    Public NumIdentity As Decimal
    Public NumPost As Decimal
    Public PriceBase As Decimal
    Public PriceIdentity As Decimal
    Public PricePost As Decimal
    Public MoneyBase As Decimal
    Public MoneyIdentity As Decimal
    Public MoneyPost As Decimal
    Public StrDefectObj As String
    Public IntDetailNo As Integer
    ''' <summary>
    ''' Text forms of the per-category values, one per attribute: count, price, amount, date,
    ''' receipt number and stock number, each for base, identity and post.
    ''' </summary>
    Public strObjBaseNum As String
    Public strObjBasePrice As String
    Public StrObjIdentityNum As String
    Public StrObjIdentityPrice As String
    Public strObjPostNum As String
    Public strObjPostPrice As String
    Public strObjBaseMoney As String
    Public StrObjIdentityMoney As String
    Public strObjPostMoney As String
    Public strObjBaseDate As String
    Public StrObjIdentityDate As String
    Public strObjPostDate As String
    Public strObjBaseReceitNo As String
    Public StrObjIdentityReceitNo As String
    Public strObjPostReceitNo As String
    Public strObjBaseStockNo As String
    Public StrObjIdentityStockNo As String
    Public strObjPostStockNo As String
    ''' <summary>
    ''' Labels for each stock operation, most followed by their modify or cancel counterpart.
    ''' </summary>
    Public StrStockBuy As String
    Public StrStockBuyModify As String
    Public StrStockBuyCancel As String
    Public StrStockBuyBack As String
    Public StrStockBuyBackCancel As String
    Public StrStockRetire As String
    Public StrStockRetireCancel As String
    Public StrStockTransfor As String
    Public StrStockTransforModify As String
    Public StrStockTransforCancel As String
    Public StrStockShareDetail As String
    Public StrStockShareSummery As String
    Public StrPostConst As String
    Public StrResign As String
    Public StrRetire As String
    Public StrWithSt As String
    Public strShareMonth As String
    ''' <summary>
    ''' DateTime is the same type as the Date used for dateActivationDay; unassigned it holds
    ''' DateTime.MinValue.
    ''' </summary>
    Public dateShareConfirmDay As DateTime
    Public decTotalMoney As Decimal
    ''' <summary>
    ''' The 21 title fields here line up one-to-one, in the same order, with the 21 Int fields that
    ''' follow; the base, identity and post titles match the Int fields ending in Num.
    ''' </summary>
    Public StrShareProphitsNo As String
    Public StrShareProphitsDep As String
    Public StrShareProphitsName As String
    Public StrShareProphitsId As String
    Public StrShareProphitChange As String
    Public StrShareProphitBase As String
    Public StrShareProphitBaseDate As String
    Public StrShareProphitBaseDays As String
    Public StrShareProphitBaseShareBase As String
    Public StrShareProphitBaseProphits As String
    Public StrShareProphitIdentity As String
    Public StrShareProphitIdentityDate As String
    Public StrShareProphitIdentityDays As String
    Public StrShareProphitIdentityShareBase As String
    Public StrShareProphitIdentityProphits As String
    Public StrShareProphitPost As String
    Public StrShareProphitPostDate As String
    Public StrShareProphitPostDays As String
    Public StrShareProphitPostShareBase As String
    Public StrShareProphitPostShareProphits As String
    Public StrShareProphitPostTotalProphits As String
    Public IntShareProphitsNo As Integer
    Public IntShareProphitsDep As Integer
    Public IntShareProphitsName As Integer
    Public IntShareProphitsId As Integer
    Public IntShareProphitChange As Integer
    Public IntShareProphitBaseNum As Integer
    Public IntShareProphitBaseDate As Integer
    Public IntShareProphitBaseDays As Integer
    Public IntShareProphitBaseShareBase As Integer
    Public IntShareProphitBaseProphits As Integer
    Public IntShareProphitIdentityNum As Integer
    Public IntShareProphitIdentityDate As Integer
    Public IntShareProphitIdentityDays As Integer
    Public IntShareProphitIdentityShareBase As Integer
    Public IntShareProphitIdentityProphits As Integer
    Public IntShareProphitPostNum As Integer
    Public IntShareProphitPostDate As Integer
    Public IntShareProphitPostDays As Integer
    Public IntShareProphitPostShareBase As Integer
    Public IntShareProphitPostShareProphits As Integer
    Public IntShareProphitPostTotalProphits As Integer
    ''' <summary>
    ''' Summary-sheet positions keep the person columns and, per category, only the count and profit
    ''' columns, closing with one overall profit column.
    ''' </summary>
    Public IntShareProphitsSummeryNo As Integer
    Public IntShareProphitsSummeryDep As Integer
    Public IntShareProphitsSummeryName As Integer
    Public IntShareProphitsSummeryId As Integer
    Public IntShareProphitsSummeryBaseNum As Integer
    Public IntShareProphitsSummeryBaseProphits As Integer
    Public IntShareProphitsSummeryIdentityNum As Integer
    Public IntShareProphitsSummeryIdentityProphits As Integer
    Public IntShareProphitsSummeryPostNum As Integer
    Public IntShareProphitsSummeryPostShareProphits As Integer
    Public IntShareProphitsSummeryProphits As Integer
    ''' <summary>
    ''' One price-file definition per category, in the same base, identity, post order used by the
    ''' count and price fields.
    ''' </summary>
    Public StrBasePriceFileDefine As String
    Public StrIdentityPriceFileDefine As String
    Public StrPostPriceFileDefine As String
    Public strFileReadPassWord As String
    Public strFileWritePassWord As String
End Module
