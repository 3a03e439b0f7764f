Partial Friend Class LoadForm
    Inherits System.Windows.Forms.Form

    Private Shared m_vb6FormDefInstance As LoadForm
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        ' Only the first instance can become the shared default; later instances never replace it
        ' here.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' EntryPoint is Nothing in a library assembly, and the empty Catch then leaves
                    ' no default instance.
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

    ''' <summary>
    ''' Activated fires whenever the form regains focus, so common info is reset each time, not
    ''' once.
    ''' </summary>
    Private Sub LoadForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Call CommonInfoSet()
    End Sub

    ''' <summary>
    ''' End stops the process at once, so closing this form quits the whole application.
    ''' </summary>
    Private Sub LoadForm_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        End
    End Sub

    Private Sub BtnMember_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMember.Click
        Call BtnClick()
    End Sub

    Private Sub BtnStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call BtnClick()
    End Sub

    Private Sub BtnPageChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call PageChange()
    End Sub

    Private Sub BtnMainRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMainRight.Click
        Call PageChange()
    End Sub
End Class
