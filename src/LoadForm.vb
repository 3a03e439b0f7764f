' Startup form that toggles between two panels and opens the member or stock management form for
' whichever panel is showing. On every load and activation it refills shared row and column
' positions and change-reason labels used by other code. The constructor records a default
' instance, and closing the form ends the whole program.
Partial Friend Class LoadForm
    Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As LoadForm
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance is kept; later constructions leave the stored one
        ' untouched.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' Without an entry point, EntryPoint is Nothing, DeclaringType throws, and the
                    ' empty Catch skips recording the instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared WriteOnly Property DefInstance() As LoadForm
        Set(ByVal Value As LoadForm)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub LoadForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CommonInfoSet()
    End Sub

    ''' <summary>
    ''' Rerunning on every activation restores these shared values whenever the form regains focus.
    ''' </summary>
    Private Sub LoadForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Call CommonInfoSet()
    End Sub

    ''' <summary>
    ''' End stops the process at once, so any management form opened from here closes with it.
    ''' </summary>
    Private Sub LoadForm_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        End
    End Sub

    Private Sub BtnMember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMember.Click
        Call BtnClick()
    End Sub

    Private Sub BtnStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStockImage.Click
        Call BtnClick()
    End Sub

    Private Sub BtnPageChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call PageChange()
    End Sub

    Private Sub BtnMainRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMainRight.Click
        Call PageChange()
    End Sub

    ''' <summary>
    ''' 共通情报设定: 会员表和股份明细表的行列位置, 变动内容的文字
    ''' </summary>
    Private Sub CommonInfoSet()
        '会员表
        IntMemberExcelTitleRow = 1
        ' Member sheet columns are numbered from 1, name through reason in columns 1 to 7, with
        ' titles on row 1.
        IntMemberExcelNameCol = 1
        IntMemberExcelTelCol = 2
        IntMemberExcelQQCol = 3
        IntMemberExcelChangeMoneyCol = 4
        IntMemberExcelRemainMoneyCol = 5
        IntMemberExcelChangeDayCol = 6
        IntMemberExcelChangeReasonCol = 7
        StrMinusMoney = "活动支出: "
        '股份明细表
        IntStockExcelStartRow = 2
        ' Stock data begins on row 2 and uses columns 1 to 14.
        IntStockExcelNameCol = 1
        IntStockExcelIdCol = 2
        IntStockExcelDepCol = 3
        IntStockExcelPostCol = 4
        IntStockExcelBaseNumCol = 5
        IntStockExcelBaseMoneyCol = 6
        IntStockExcelIdentityNumCol = 7
        IntStockExcelIdentityMoneyCol = 8
        IntStockExcelPostNumCol = 9
        IntStockExcelPostMoneyCol = 10
        IntStockExcelTotalNumCol = 11
        IntStockExcelTotalMoneyCol = 12
        IntStockExcelChangeCol = 13
        IntStockExcelChangeDateCol = 14
        StrStockBuy = "购买"
        StrStockBuyModify = "购买修改"
        StrStockBuyCancel = "购买取消"
        StrStockBuyBack = "离职回购"
        StrStockBuyBackCancel = "回购取消"
    End Sub

    ''' <summary>
    ''' 显示另一页, 隐藏当前页
    ''' </summary>
    Private Sub PageChange()
        PanelExcel.Visible = Not PanelExcel.Visible
        ' Panel1 always takes the opposite of PanelExcel's new state: visible True becomes False,
        ' so Panel1 shows.
        Panel1.Visible = Not PanelExcel.Visible
    End Sub

    ''' <summary>
    ''' 打开当前页的管理画面(非模态, 再次点击时显示已打开的画面)
    ''' </summary>
    Private Sub BtnClick()
        ' My.Forms reuses one instance per form, so a second click shows the already open form.
        If PanelExcel.Visible Then
            My.Forms.MemberManagement.Show()
        Else
            My.Forms.StockManagement2.Show()
        End If
    End Sub
End Class
