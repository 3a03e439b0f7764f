Partial Class LoadForm
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Public WithEvents BtnToRegister As System.Windows.Forms.Button
    Friend WithEvents linkUpdate As System.Windows.Forms.LinkLabel
    Friend WithEvents PanelExcel As System.Windows.Forms.Panel
    Friend WithEvents BtnMemberImage As System.Windows.Forms.Button
    Friend WithEvents BtnMember As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnStockDescription As System.Windows.Forms.Button
    Friend WithEvents BtnStockImage As System.Windows.Forms.Button
    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents BtnMainRight As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelMain = New System.Windows.Forms.Panel
        Me.BtnMainRight = New System.Windows.Forms.Button
        Me.PanelExcel = New System.Windows.Forms.Panel
        Me.BtnMember = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BtnStockImage = New System.Windows.Forms.Button
        Me.PanelMain.SuspendLayout()
        Me.PanelExcel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelMain
        '
        Me.PanelMain.Controls.Add(Me.BtnMainRight)
        Me.PanelMain.Location = New System.Drawing.Point(288, 0)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Size = New System.Drawing.Size(72, 160)
        Me.PanelMain.TabIndex = 2
        '
        'BtnMainRight
        '
        Me.BtnMainRight.Location = New System.Drawing.Point(12, 60)
        Me.BtnMainRight.Name = "BtnMainRight"
        Me.BtnMainRight.Size = New System.Drawing.Size(48, 40)
        Me.BtnMainRight.TabIndex = 0
        Me.BtnMainRight.Text = "切换"
        '
        'PanelExcel
        '
        Me.PanelExcel.Controls.Add(Me.BtnMember)
        Me.PanelExcel.Location = New System.Drawing.Point(12, 12)
        Me.PanelExcel.Name = "PanelExcel"
        Me.PanelExcel.Size = New System.Drawing.Size(276, 136)
        Me.PanelExcel.TabIndex = 0
        '
        'BtnMember
        '
        Me.BtnMember.Location = New System.Drawing.Point(38, 38)
        Me.BtnMember.Name = "BtnMember"
        Me.BtnMember.Size = New System.Drawing.Size(200, 60)
        Me.BtnMember.TabIndex = 0
        Me.BtnMember.Text = "会员管理"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BtnStockImage)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(276, 136)
        Me.Panel1.TabIndex = 1
        Me.Panel1.Visible = False
        '
        'BtnStockImage
        '
        Me.BtnStockImage.Location = New System.Drawing.Point(38, 38)
        Me.BtnStockImage.Name = "BtnStockImage"
        Me.BtnStockImage.Size = New System.Drawing.Size(200, 60)
        Me.BtnStockImage.TabIndex = 0
        Me.BtnStockImage.Text = "股份管理"
        '
        'LoadForm
        '
        Me.ClientSize = New System.Drawing.Size(360, 160)
        Me.Controls.Add(Me.PanelExcel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "LoadForm"
        Me.Text = "标准账本工具"
        Me.PanelMain.ResumeLayout(False)
        Me.PanelExcel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
