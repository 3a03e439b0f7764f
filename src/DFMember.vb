''' <summary>
''' Holds the member workbook's row and column positions and two decimal totals, shared module-wide.
''' </summary>
Module DFMember
    ''' <summary>
    ''' GetLastMemberInfo skips every row numbered at or above this one.
    ''' </summary>
    Public IntMemberExcelTitleRow As Integer
    Public IntMemberExcelTotalRow As Integer
    Public IntMemberExcelNameCol As Integer
    Public IntMemberExcelTelCol As Integer
    Public IntMemberExcelQQCol As Integer
    Public IntMemberExcelChangeMoneyCol As Integer
    Public IntMemberExcelRemainMoneyCol As Integer
    Public IntMemberExcelChangeDayCol As Integer
    Public IntMemberExcelChangeReasonCol As Integer
    Public IntMemberExcelColCont As Integer
    Public decTotalNum As Decimal
    Public decAvaridgeNum As Decimal

End Module
