Partial Friend Class MemberManagement
    Inherits GalriraForm

    ''' <summary>
    ''' Shared default instance, claimed by the first form constructed either while
    ''' m_InitializingDefInstance is True or when its type declares the entry point; the DefInstance
    ''' setter can replace or clear it.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As MemberManagement
    ''' <summary>
    ''' When True, the next constructed form becomes the default instance without the entry-point
    ''' check.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Public intBaseStockBuyLimit As Integer
    Public intIdentityStockBuyLimit As Integer
    Public intPostStockBuyLimit As Integer
    Public Const MEMBER_INFO_FILE = "MEMBER_INFO_FILE"
    Public Const MEMBER_FILE = "MEMBER_FILE"

    Public Sub New()
        MyBase.New()
        ' Once the default instance is set, later forms skip this block and leave it unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' Only the entry-point form becomes the default instance; any exception while
                    ' reading the entry point, such as a missing one in a library host, leaves it
                    ' unset.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared WriteOnly Property DefInstance() As MemberManagement
        Set(ByVal Value As MemberManagement)
            ' Setting Nothing lets the next constructed form claim the default instance.
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub MemberManagement_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' 关闭请求都取消, 画面只隐藏; LoadForm 再次打开时显示同一画面
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub ItemBuy_StripMenuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' Delegates to the parameterless overload below, which holds the cost-sharing logic.
    ''' </summary>
    Private Sub BtnExpense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShareProphitsConfirm.Click
        Call BtnExpense_Click()
    End Sub

    Public Overrides Sub ToScreenSimpleVersion()

    End Sub

    Public Overrides Sub ToScreenFlexibleVersion()

    End Sub

    ''' <summary>
    ''' This button and BtnBaseInfoSet both save the table path and move one tab forward.
    ''' </summary>
    Private Sub BtnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNextPage.Click
        Call SelectNextPage()
    End Sub

    Private Sub BtnBaseInfoSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBaseInfoSet.Click
        Call SelectNextPage()
    End Sub

    ''' <summary>
    ''' 从会员表选择会员, 选中的会员写入本页的文本框
    ''' </summary>
    Private Sub BtnNameFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNameFind.Click
        ' The shared targets are assigned before the file check, so they point at this page's
        ' boxes even when the dialog does not open.
        TxtSelectSetObj = txtName
        TxtTelObj = TxtTel
        TxtQQObj = TxtQQ
        TxtRemainMoney = txtMoneyRemain
        If Not System.IO.File.Exists(StrFileMemberInfoFullPath) Then
            MsgBox("会员表不存在。")
            Exit Sub
        End If
        Using selectForm As New BaseInfoSelect
            selectForm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' 保存会员表的路径, 显示下一页
    ''' </summary>
    Private Sub SelectNextPage()
        ' The path typed on this page is stored before moving on, because BtnNameFind_Click and
        ' BtnExpense_Click both read it.
        StrFileMemberInfoFullPath = FileMemberInfo.Text
        TpControl.SelectedIndex = TpControl.SelectedIndex + 1
    End Sub

    ''' <summary>
    ''' 活动的总金额由参加的会员平均分摊, 每人一行追加到会员表
    ''' </summary>
    Private Sub BtnExpense_Click()
        If Not System.IO.File.Exists(StrFileMemberInfoFullPath) Then
            MsgBox("会员表不存在。")
            Exit Sub
        End If
        Dim names As New List(Of String)
        ' Splits on ASCII and full-width commas and drops blank entries; duplicates are kept, so a
        ' repeated name is charged twice and also counts twice in the divisor.
        For Each name As String In TxtSelectedName.Text.Split(","c, "，"c)
            If name.Trim() <> "" Then names.Add(name.Trim())
        Next
        If names.Count = 0 Then
            MsgBox("请输入分摊的会员。")
            Exit Sub
        End If
        ' Val reads only a leading number, so non-numeric text gives 0 and every share is 0; 100
        ' among 3 names gives 33.33… recurring to Decimal precision.
        decTotalNum = CDec(Val(TxtTotalMoney.Text))
        numSelectedPeaples.Value = names.Count
        decAvaridgeNum = decTotalNum / names.Count
        txtAvarigeMoney.Text = decAvaridgeNum.ToString()
        dateActivationDay = DateShareDay.Value.Date

        Using book As New XLWorkbook(StrFileMemberInfoFullPath)
            Dim sheet As IXLWorksheet = book.Worksheet(1)
            ' Every name is checked before any row is written, so one unknown name leaves the
            ' sheet untouched.
            Dim members As Dictionary(Of String, MemberType) = GetLastMemberInfo(sheet)
            For Each name As String In names
                If Not members.ContainsKey(name) Then
                    MsgBox("会员表中没有" & name & "。")
                    Exit Sub
                End If
            Next
            ' New rows go below the last used row, one row per listed name.
            Dim row As Integer = sheet.LastRowUsed().RowNumber() + 1
            For Each name As String In names
                Dim info As MemberType = members(name)
                ' With a last balance of 50 and a share of 20, the row records -20 and a balance
                ' of 30; storing info back lets a repeated name continue from the reduced balance.
                info.ChangeMoney = -decAvaridgeNum
                info.RemainMoney = info.RemainMoney - decAvaridgeNum
                members(name) = info
                sheet.Cell(row, IntMemberExcelNameCol).Value = name
                sheet.Cell(row, IntMemberExcelTelCol).Value = info.Tel
                sheet.Cell(row, IntMemberExcelQQCol).Value = info.QQ
                sheet.Cell(row, IntMemberExcelChangeMoneyCol).Value = info.ChangeMoney
                sheet.Cell(row, IntMemberExcelRemainMoneyCol).Value = info.RemainMoney
                sheet.Cell(row, IntMemberExcelChangeDayCol).Value = dateActivationDay
                ' The reason is the StrMinusMoney prefix followed by the activity name.
                sheet.Cell(row, IntMemberExcelChangeReasonCol).Value = StrMinusMoney & TxtActivationName.Text
                row = row + 1
            Next
            ' The workbook is written back to the same path; the early exits above return before
            ' this, so nothing is saved.
            book.Save()
        End Using
    End Sub

End Class
