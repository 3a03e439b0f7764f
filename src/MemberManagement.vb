Partial Friend Class MemberManagement
    Inherits GalriraForm

    Private Shared m_vb6FormDefInstance As MemberManagement
    Private Shared m_InitializingDefInstance As Boolean
    Public intBaseStockBuyLimit As Integer
    Public intIdentityStockBuyLimit As Integer
    Public intPostStockBuyLimit As Integer
    Public Const MEMBER_INFO_FILE = "MEMBER_INFO_FILE"
    Public Const MEMBER_FILE = "MEMBER_FILE"

    Public Sub New()
        MyBase.New()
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

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Every close request is cancelled, so this form is never closed through Closing.
        e.Cancel = True
    End Sub

    Private Sub ItemBuy_StripMenuItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub BtnExpense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call BtnExpense_Click()
    End Sub

    Public Overrides Sub ToScreenSimpleVersion()

    End Sub

    Public Overrides Sub ToScreenFlexibleVersion()

    End Sub

    Private Sub BtnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call SelectNextPage()
    End Sub

    Private Sub BtnBaseInfoSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call SelectNextPage()
    End Sub

End Class
