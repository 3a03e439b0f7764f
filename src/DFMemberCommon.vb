''' <summary>
''' Defines a member record and shared member state, and turns a worksheet into a name-keyed
''' dictionary of each member's latest contact details and balance. The column positions come from
''' DFMember's fields, which must be set before GetLastMemberInfo runs.
''' </summary>
Module DFMemberCommon
    Structure MemberType
        Dim Name As String
        Dim Tel As String
        Dim QQ As String
        Dim StrChangeDay As String
        Dim ChangeMoney As Decimal
        Dim StrChangeMoney As String
        Dim RemainMoney As Decimal
        Dim StrRemainMoney As String
        Dim StrChangeReason As String
    End Structure
    Public memberInfo As MemberType
    Public TxtTelObj As TextBox
    Public TxtQQObj As TextBox
    Public TxtRemainMoney As TextBox
    Public StrMemberInfo As String
    Public StrFileMemberInfoFullPath As String
    Public StrAddMember, StrAddMoney, StrMinusMoney As String
    Public dateActivationDay As Date

    ''' <summary>
    ''' 读取会员表标题行以下的各行, 返回每个会员最后一行的信息(电话, QQ, 余额)
    ''' </summary>
    Public Function GetLastMemberInfo(ByVal sheet As IXLWorksheet) As Dictionary(Of String, MemberType)
        Dim members As New Dictionary(Of String, MemberType)
        For Each row As IXLRow In sheet.RowsUsed()
            If row.RowNumber() > IntMemberExcelTitleRow Then
                ' Only Name, Tel, QQ and RemainMoney are filled; the other fields keep their
                ' defaults of Nothing or zero.
                Dim info As New MemberType
                info.Name = row.Cell(IntMemberExcelNameCol).GetString()
                info.Tel = row.Cell(IntMemberExcelTelCol).GetString()
                info.QQ = row.Cell(IntMemberExcelQQCol).GetString()
                info.RemainMoney = row.Cell(IntMemberExcelRemainMoneyCol).GetValue(Of Decimal)()
                ' Assigning by key lets later rows overwrite earlier ones with the same name;
                ' names differing in case or spacing stay separate keys.
                members(info.Name) = info
            End If
        Next
        Return members
    End Function
End Module
