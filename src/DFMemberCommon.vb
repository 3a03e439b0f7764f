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
    ''' <summary>
    ''' MemberType is a Structure, so copying memberInfo into a local makes a separate value. Edits
    ''' to that copy do not reach this field.
    ''' </summary>
    Public memberInfo As MemberType
    Public TxtTelObj As TextBox
    Public TxtQQObj As TextBox
    Public TxtRemainMoney As TextBox
    Public StrMemberInfo As String
    Public StrFileMemberInfoFullPath As String
    ''' <summary>
    ''' One As clause covers the whole list, so all three are String.
    ''' </summary>
    Public StrAddMember, StrAddMoney, StrMinusMoney As String
    ''' <summary>
    ''' Holds Date.MinValue until assigned.
    ''' </summary>
    Public dateActivationDay As Date
End Module
