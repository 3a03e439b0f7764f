Partial Class MemberManagement
    Inherits GalriraForm

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TpControl As System.Windows.Forms.TabControl
    Friend WithEvents TxtComSheetNo As System.Windows.Forms.TextBox
    Friend WithEvents TxtComSheetName As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Public WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents rdoMinus As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RdoAdd As System.Windows.Forms.RadioButton
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Public WithEvents BtnNameFind As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtChangeMoney As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtMoneyRemain As System.Windows.Forms.TextBox
    Public WithEvents BtnMemberDeligateConfirm As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents FilePriceInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FilePostInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FileDepInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents BtnNextPage As System.Windows.Forms.Button
    Public WithEvents BtnBaseInfoSet As System.Windows.Forms.Button
    Friend WithEvents FileMemberInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents FilePersonalDictinary As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtTotalMoney As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents DateShareDay As System.Windows.Forms.DateTimePicker
    Friend WithEvents PanelOther As System.Windows.Forms.Panel
    Protected WithEvents Meisai As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents C_Total As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtMoneyRemainChanged As System.Windows.Forms.TextBox
    Friend WithEvents RdoMemberAdd As System.Windows.Forms.RadioButton
    Friend WithEvents TxtQQ As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtTel As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DtChange As System.Windows.Forms.DateTimePicker
    Friend WithEvents numSelectedPeaples As System.Windows.Forms.NumericUpDown
    Friend WithEvents PanelAll As System.Windows.Forms.Panel
    Public WithEvents BtnLineModify As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LabelMemberNickName As System.Windows.Forms.Label
    Friend WithEvents TxtSelectedName As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents numTotalPeaples As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtAvarigeMoney As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents BtnShareProphitsConfirm As System.Windows.Forms.Button
    Friend WithEvents TxtActivationName As System.Windows.Forms.TextBox

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TpControl = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.FileMemberInfo = New System.Windows.Forms.TextBox
        Me.BtnBaseInfoSet = New System.Windows.Forms.Button
        Me.BtnNextPage = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.BtnNameFind = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtTel = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtQQ = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtMoneyRemain = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TxtActivationName = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.DateShareDay = New System.Windows.Forms.DateTimePicker
        Me.Label19 = New System.Windows.Forms.Label
        Me.TxtTotalMoney = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TxtSelectedName = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.numSelectedPeaples = New System.Windows.Forms.NumericUpDown
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtAvarigeMoney = New System.Windows.Forms.TextBox
        Me.BtnShareProphitsConfirm = New System.Windows.Forms.Button
        Me.TpControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.numSelectedPeaples, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TpControl
        '
        Me.TpControl.Controls.Add(Me.TabPage1)
        Me.TpControl.Controls.Add(Me.TabPage2)
        Me.TpControl.Controls.Add(Me.TabPage3)
        Me.TpControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TpControl.Location = New System.Drawing.Point(0, 36)
        Me.TpControl.Name = "TpControl"
        Me.TpControl.SelectedIndex = 0
        Me.TpControl.Size = New System.Drawing.Size(640, 444)
        Me.TpControl.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.FileMemberInfo)
        Me.TabPage1.Controls.Add(Me.BtnBaseInfoSet)
        Me.TabPage1.Controls.Add(Me.BtnNextPage)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(632, 418)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "会员表"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.txtName)
        Me.TabPage2.Controls.Add(Me.BtnNameFind)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.TxtTel)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.TxtQQ)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.txtMoneyRemain)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(632, 418)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "会员查询"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.TxtActivationName)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.DateShareDay)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.TxtTotalMoney)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.TxtSelectedName)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.numSelectedPeaples)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.txtAvarigeMoney)
        Me.TabPage3.Controls.Add(Me.BtnShareProphitsConfirm)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(632, 418)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "活动分摊"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "会员表"
        '
        'FileMemberInfo
        '
        Me.FileMemberInfo.Location = New System.Drawing.Point(120, 20)
        Me.FileMemberInfo.Name = "FileMemberInfo"
        Me.FileMemberInfo.Size = New System.Drawing.Size(400, 19)
        Me.FileMemberInfo.TabIndex = 1
        '
        'BtnBaseInfoSet
        '
        Me.BtnBaseInfoSet.Location = New System.Drawing.Point(120, 56)
        Me.BtnBaseInfoSet.Name = "BtnBaseInfoSet"
        Me.BtnBaseInfoSet.Size = New System.Drawing.Size(75, 23)
        Me.BtnBaseInfoSet.TabIndex = 2
        Me.BtnBaseInfoSet.Text = "设定"
        '
        'BtnNextPage
        '
        Me.BtnNextPage.Location = New System.Drawing.Point(208, 56)
        Me.BtnNextPage.Name = "BtnNextPage"
        Me.BtnNextPage.Size = New System.Drawing.Size(75, 23)
        Me.BtnNextPage.TabIndex = 3
        Me.BtnNextPage.Text = "下一页"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "姓名"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(120, 20)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(160, 19)
        Me.txtName.TabIndex = 1
        '
        'BtnNameFind
        '
        Me.BtnNameFind.Location = New System.Drawing.Point(296, 18)
        Me.BtnNameFind.Name = "BtnNameFind"
        Me.BtnNameFind.Size = New System.Drawing.Size(75, 23)
        Me.BtnNameFind.TabIndex = 2
        Me.BtnNameFind.Text = "查找"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "电话"
        '
        'TxtTel
        '
        Me.TxtTel.Location = New System.Drawing.Point(120, 52)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Size = New System.Drawing.Size(160, 19)
        Me.TxtTel.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "QQ"
        '
        'TxtQQ
        '
        Me.TxtQQ.Location = New System.Drawing.Point(120, 84)
        Me.TxtQQ.Name = "TxtQQ"
        Me.TxtQQ.Size = New System.Drawing.Size(160, 19)
        Me.TxtQQ.TabIndex = 6
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(16, 120)
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 7
        Me.Label46.Text = "余额"
        '
        'txtMoneyRemain
        '
        Me.txtMoneyRemain.Location = New System.Drawing.Point(120, 116)
        Me.txtMoneyRemain.Name = "txtMoneyRemain"
        Me.txtMoneyRemain.Size = New System.Drawing.Size(160, 19)
        Me.txtMoneyRemain.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "活动名称"
        '
        'TxtActivationName
        '
        Me.TxtActivationName.Location = New System.Drawing.Point(120, 20)
        Me.TxtActivationName.Name = "TxtActivationName"
        Me.TxtActivationName.Size = New System.Drawing.Size(240, 19)
        Me.TxtActivationName.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "活动日期"
        '
        'DateShareDay
        '
        Me.DateShareDay.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateShareDay.Location = New System.Drawing.Point(120, 52)
        Me.DateShareDay.Name = "DateShareDay"
        Me.DateShareDay.Size = New System.Drawing.Size(160, 19)
        Me.DateShareDay.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(16, 88)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "总金额"
        '
        'TxtTotalMoney
        '
        Me.TxtTotalMoney.Location = New System.Drawing.Point(120, 84)
        Me.TxtTotalMoney.Name = "TxtTotalMoney"
        Me.TxtTotalMoney.Size = New System.Drawing.Size(160, 19)
        Me.TxtTotalMoney.TabIndex = 5
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(16, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "分摊会员(逗号分隔)"
        '
        'TxtSelectedName
        '
        Me.TxtSelectedName.Location = New System.Drawing.Point(120, 116)
        Me.TxtSelectedName.Name = "TxtSelectedName"
        Me.TxtSelectedName.Size = New System.Drawing.Size(400, 19)
        Me.TxtSelectedName.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(16, 152)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "人数"
        '
        'numSelectedPeaples
        '
        Me.numSelectedPeaples.Location = New System.Drawing.Point(120, 148)
        Me.numSelectedPeaples.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numSelectedPeaples.Name = "numSelectedPeaples"
        Me.numSelectedPeaples.Size = New System.Drawing.Size(80, 19)
        Me.numSelectedPeaples.TabIndex = 9
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(16, 184)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "人均金额"
        '
        'txtAvarigeMoney
        '
        Me.txtAvarigeMoney.Location = New System.Drawing.Point(120, 180)
        Me.txtAvarigeMoney.Name = "txtAvarigeMoney"
        Me.txtAvarigeMoney.Size = New System.Drawing.Size(160, 19)
        Me.txtAvarigeMoney.TabIndex = 11
        '
        'BtnShareProphitsConfirm
        '
        Me.BtnShareProphitsConfirm.Location = New System.Drawing.Point(120, 216)
        Me.BtnShareProphitsConfirm.Name = "BtnShareProphitsConfirm"
        Me.BtnShareProphitsConfirm.Size = New System.Drawing.Size(75, 23)
        Me.BtnShareProphitsConfirm.TabIndex = 12
        Me.BtnShareProphitsConfirm.Text = "分摊"
        '
        'MemberManagement
        '
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.TpControl)
        Me.Name = "MemberManagement"
        Me.Text = "会员管理"
        Me.TpControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.numSelectedPeaples, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
