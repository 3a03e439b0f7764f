Partial Class StockManagement2
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Required by the Windows Form Designer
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
	Friend WithEvents RdoBuyModify As System.Windows.Forms.RadioButton
	Friend WithEvents rdoBuyBackForResign As System.Windows.Forms.RadioButton
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents RdoBuy As System.Windows.Forms.RadioButton
	Friend WithEvents GrpTaker As System.Windows.Forms.GroupBox
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents TxtId As System.Windows.Forms.TextBox
	Friend WithEvents ComboDep As System.Windows.Forms.ComboBox
	Friend WithEvents txtName As System.Windows.Forms.TextBox
	Public WithEvents BtnNameFind As System.Windows.Forms.Button
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents LabelDepartment As System.Windows.Forms.Label
	Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
	Friend WithEvents GrpDetail As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPostMoney As System.Windows.Forms.TextBox
    Friend WithEvents txtIdentityMoney As System.Windows.Forms.TextBox
    Friend WithEvents txtBaseMoney As System.Windows.Forms.TextBox
    Friend WithEvents txtPostPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtIdentityPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtBasePrice As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtPostNum As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtIdentityNum As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtBaseNum As System.Windows.Forms.TextBox
    Public WithEvents BtnStockDeligateConfirm As System.Windows.Forms.Button
    Friend WithEvents txtPostStockNo As System.Windows.Forms.TextBox
    Friend WithEvents txtIdentityStockNo As System.Windows.Forms.TextBox
    Friend WithEvents txtBaseStockNo As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPostReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents txtIdentityReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents txtBaseReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPostDate As System.Windows.Forms.TextBox
    Friend WithEvents txtIdentityDate As System.Windows.Forms.TextBox
    Friend WithEvents txtBaseDate As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboPost As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents FilePriceInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FilePostInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FileDepInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents BtnNextPage As System.Windows.Forms.Button
    Public WithEvents BtnBaseInfoSet As System.Windows.Forms.Button
    Friend WithEvents FilePersonalStockInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents FilePersonalDictinary As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents BtnShareProphitsConfirm As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtShareProphits As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents DateShareDay As System.Windows.Forms.DateTimePicker
    Friend WithEvents RdoShareWithDays As System.Windows.Forms.RadioButton
    Friend WithEvents RdoShareWithStocks As System.Windows.Forms.RadioButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GrpProphitsLogic As System.Windows.Forms.GroupBox
    Friend WithEvents PanelStockMoney As System.Windows.Forms.Panel
    Friend WithEvents PanelOther As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents rdoBuyBackCancel As System.Windows.Forms.RadioButton
    Friend WithEvents RdoBuyCancel As System.Windows.Forms.RadioButton
    Protected WithEvents BuyMeisai As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblChangeObjDateTime As System.Windows.Forms.Label
    Friend WithEvents txtChangeObjDateTime As System.Windows.Forms.TextBox
    Friend WithEvents txtFileWritePassWord As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtFileReadPassWord As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents txtTransObjDateTime As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents RdoTransforCashCancel As System.Windows.Forms.RadioButton
    Public WithEvents BtnStockTransConfirm As System.Windows.Forms.Button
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
    Friend WithEvents GrpStockHolder As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ComboStockHolderPost As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtStockHolderId As System.Windows.Forms.TextBox
    Friend WithEvents ComboStockHolderDep As System.Windows.Forms.ComboBox
    Friend WithEvents txtStockHolderName As System.Windows.Forms.TextBox
    Public WithEvents BtnStockHolderFind As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GrpTransTo As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CombTransToPost As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtTransToId As System.Windows.Forms.TextBox
    Friend WithEvents CombTransToDep As System.Windows.Forms.ComboBox
    Friend WithEvents txtTransTo As System.Windows.Forms.TextBox
    Public WithEvents BtnTransToFind As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RdoTransforCashModify As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTransForRetireModify As System.Windows.Forms.RadioButton
    Friend WithEvents RdoTransforCash As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTransForRetire As System.Windows.Forms.RadioButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GrpTransGuquanInfo As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtTransBasePrice As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TxtTransIdentityPrice As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransPostPrice As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransBaseMoney As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TxtTransIdentityMoney As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransPostMoney As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransPostStockNo As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransIdentityStockNo As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransBaseStockNo As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TxtTransPostReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransIdentityReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransBaseReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TxtTransPostDate As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransIdentityDate As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransBaseDate As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TxtTransPostNum As System.Windows.Forms.TextBox
    Friend WithEvents TxtTransIdentityNum As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TxtTransBaseNum As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoTransForRetireCancel As System.Windows.Forms.RadioButton
    Friend WithEvents txtDetailRowNo As System.Windows.Forms.TextBox
    Friend WithEvents txtTransDetailRowNo As System.Windows.Forms.TextBox
    Public WithEvents BtnDataFirstSet As System.Windows.Forms.Button
    Friend WithEvents ChkPostStock As System.Windows.Forms.CheckBox
    Friend WithEvents ChkIdentityStock As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBaseStock As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents NumNoSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents NumDepCdSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumDepNmSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents NumStockHolderId As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents NumStockHolderNm As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents NumPostNmSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents NumPostCdSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents 岗位代码 As System.Windows.Forms.Label
    Friend WithEvents NumBaseStockNoSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents NumBaseReceiptNoSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents NumBaseDateSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents NumBaseMoneySetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents NumBaseNumSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents NumPostStockNoSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents NumPostReceiptNoSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents NumPostDateSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents NumPostMoneySetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents NumPostNumSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents NumIdentityStockNoSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents NumIdentityReceiptNoSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents NumIdentityDateSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents NumIdentityMoneySetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents NumIdentityNumSetCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents NumChangeTotalNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents NumChangeNote As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents NumChangeTotalMoney As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents NumChangeReason As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Public WithEvents BtnNextChangeTab As System.Windows.Forms.Button
    Public WithEvents BtnColumnNoSet As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents BtnDataFormat As System.Windows.Forms.Button
    Friend WithEvents ChkDetailDataColAutoSet As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboNewPosition As System.Windows.Forms.ComboBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents ComboNewDep As System.Windows.Forms.ComboBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents TxtStockHolderToChangeId As System.Windows.Forms.TextBox
    Friend WithEvents ComboOldDep As System.Windows.Forms.ComboBox
    Friend WithEvents TxtStockHolderToChangeName As System.Windows.Forms.TextBox
    Public WithEvents BtnOldInfomationFind As System.Windows.Forms.Button
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents BtnDepPositionChangeConfirm As System.Windows.Forms.Button
    Friend WithEvents ComboOldPosition As System.Windows.Forms.ComboBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TxtNewStockHolderId As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Public WithEvents BtnZeroStockHolderGet As System.Windows.Forms.Button
    Protected WithEvents DeleteObjectMeisai As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader27 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader28 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader29 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader30 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader31 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader34 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader35 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Public WithEvents BtnZeroStockHolderDelete As System.Windows.Forms.Button
    Friend WithEvents TxtShareMonth As System.Windows.Forms.TextBox

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.TpControl = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.Label19 = New System.Windows.Forms.Label
		Me.FilePersonalStockInfo = New System.Windows.Forms.TextBox
		Me.RdoBuy = New System.Windows.Forms.RadioButton
		Me.RdoBuyModify = New System.Windows.Forms.RadioButton
		Me.RdoBuyCancel = New System.Windows.Forms.RadioButton
		Me.rdoBuyBackForResign = New System.Windows.Forms.RadioButton
		Me.rdoBuyBackCancel = New System.Windows.Forms.RadioButton
		Me.Label4 = New System.Windows.Forms.Label
		Me.txtName = New System.Windows.Forms.TextBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.TxtId = New System.Windows.Forms.TextBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.ComboDep = New System.Windows.Forms.ComboBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.ComboPost = New System.Windows.Forms.ComboBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.txtBaseNum = New System.Windows.Forms.TextBox
		Me.txtBasePrice = New System.Windows.Forms.TextBox
		Me.txtBaseMoney = New System.Windows.Forms.TextBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.txtIdentityNum = New System.Windows.Forms.TextBox
		Me.txtIdentityPrice = New System.Windows.Forms.TextBox
		Me.txtIdentityMoney = New System.Windows.Forms.TextBox
		Me.Label17 = New System.Windows.Forms.Label
		Me.txtPostNum = New System.Windows.Forms.TextBox
		Me.txtPostPrice = New System.Windows.Forms.TextBox
		Me.txtPostMoney = New System.Windows.Forms.TextBox
		Me.Label16 = New System.Windows.Forms.Label
		Me.txtChangeObjDateTime = New System.Windows.Forms.TextBox
		Me.BtnStockDeligateConfirm = New System.Windows.Forms.Button
		Me.TpControl.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.SuspendLayout()
		'
		'TpControl
		'
		Me.TpControl.Controls.Add(Me.TabPage1)
		Me.TpControl.Controls.Add(Me.TabPage2)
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
		Me.TabPage1.Controls.Add(Me.Label19)
		Me.TabPage1.Controls.Add(Me.FilePersonalStockInfo)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Size = New System.Drawing.Size(632, 418)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "基本信息"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.RdoBuy)
		Me.TabPage2.Controls.Add(Me.RdoBuyModify)
		Me.TabPage2.Controls.Add(Me.RdoBuyCancel)
		Me.TabPage2.Controls.Add(Me.rdoBuyBackForResign)
		Me.TabPage2.Controls.Add(Me.rdoBuyBackCancel)
		Me.TabPage2.Controls.Add(Me.Label4)
		Me.TabPage2.Controls.Add(Me.txtName)
		Me.TabPage2.Controls.Add(Me.Label7)
		Me.TabPage2.Controls.Add(Me.TxtId)
		Me.TabPage2.Controls.Add(Me.Label8)
		Me.TabPage2.Controls.Add(Me.ComboDep)
		Me.TabPage2.Controls.Add(Me.Label6)
		Me.TabPage2.Controls.Add(Me.ComboPost)
		Me.TabPage2.Controls.Add(Me.Label11)
		Me.TabPage2.Controls.Add(Me.Label10)
		Me.TabPage2.Controls.Add(Me.Label9)
		Me.TabPage2.Controls.Add(Me.Label12)
		Me.TabPage2.Controls.Add(Me.txtBaseNum)
		Me.TabPage2.Controls.Add(Me.txtBasePrice)
		Me.TabPage2.Controls.Add(Me.txtBaseMoney)
		Me.TabPage2.Controls.Add(Me.Label13)
		Me.TabPage2.Controls.Add(Me.txtIdentityNum)
		Me.TabPage2.Controls.Add(Me.txtIdentityPrice)
		Me.TabPage2.Controls.Add(Me.txtIdentityMoney)
		Me.TabPage2.Controls.Add(Me.Label17)
		Me.TabPage2.Controls.Add(Me.txtPostNum)
		Me.TabPage2.Controls.Add(Me.txtPostPrice)
		Me.TabPage2.Controls.Add(Me.txtPostMoney)
		Me.TabPage2.Controls.Add(Me.Label16)
		Me.TabPage2.Controls.Add(Me.txtChangeObjDateTime)
		Me.TabPage2.Controls.Add(Me.BtnStockDeligateConfirm)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Size = New System.Drawing.Size(632, 418)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "股份变动"
		Me.TabPage2.UseVisualStyleBackColor = True
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.Location = New System.Drawing.Point(16, 24)
		Me.Label19.Name = "Label19"
		Me.Label19.TabIndex = 0
		Me.Label19.Text = "股份明细表"
		'
		'FilePersonalStockInfo
		'
		Me.FilePersonalStockInfo.Location = New System.Drawing.Point(120, 20)
		Me.FilePersonalStockInfo.Name = "FilePersonalStockInfo"
		Me.FilePersonalStockInfo.Size = New System.Drawing.Size(400, 19)
		Me.FilePersonalStockInfo.TabIndex = 1
		'
		'RdoBuy
		'
		Me.RdoBuy.Checked = True
		Me.RdoBuy.Location = New System.Drawing.Point(16, 16)
		Me.RdoBuy.Name = "RdoBuy"
		Me.RdoBuy.Size = New System.Drawing.Size(84, 19)
		Me.RdoBuy.TabIndex = 0
		Me.RdoBuy.Text = "购买"
		'
		'RdoBuyModify
		'
		Me.RdoBuyModify.Location = New System.Drawing.Point(104, 16)
		Me.RdoBuyModify.Name = "RdoBuyModify"
		Me.RdoBuyModify.Size = New System.Drawing.Size(84, 19)
		Me.RdoBuyModify.TabIndex = 1
		Me.RdoBuyModify.Text = "购买修改"
		'
		'RdoBuyCancel
		'
		Me.RdoBuyCancel.Location = New System.Drawing.Point(192, 16)
		Me.RdoBuyCancel.Name = "RdoBuyCancel"
		Me.RdoBuyCancel.Size = New System.Drawing.Size(84, 19)
		Me.RdoBuyCancel.TabIndex = 2
		Me.RdoBuyCancel.Text = "购买取消"
		'
		'rdoBuyBackForResign
		'
		Me.rdoBuyBackForResign.Location = New System.Drawing.Point(280, 16)
		Me.rdoBuyBackForResign.Name = "rdoBuyBackForResign"
		Me.rdoBuyBackForResign.Size = New System.Drawing.Size(84, 19)
		Me.rdoBuyBackForResign.TabIndex = 3
		Me.rdoBuyBackForResign.Text = "离职回购"
		'
		'rdoBuyBackCancel
		'
		Me.rdoBuyBackCancel.Location = New System.Drawing.Point(368, 16)
		Me.rdoBuyBackCancel.Name = "rdoBuyBackCancel"
		Me.rdoBuyBackCancel.Size = New System.Drawing.Size(84, 19)
		Me.rdoBuyBackCancel.TabIndex = 4
		Me.rdoBuyBackCancel.Text = "回购取消"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(16, 56)
		Me.Label4.Name = "Label4"
		Me.Label4.TabIndex = 5
		Me.Label4.Text = "姓名"
		'
		'txtName
		'
		Me.txtName.Location = New System.Drawing.Point(80, 52)
		Me.txtName.Name = "txtName"
		Me.txtName.Size = New System.Drawing.Size(120, 19)
		Me.txtName.TabIndex = 6
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Location = New System.Drawing.Point(216, 56)
		Me.Label7.Name = "Label7"
		Me.Label7.TabIndex = 7
		Me.Label7.Text = "证件号码"
		'
		'TxtId
		'
		Me.TxtId.Location = New System.Drawing.Point(296, 52)
		Me.TxtId.Name = "TxtId"
		Me.TxtId.Size = New System.Drawing.Size(160, 19)
		Me.TxtId.TabIndex = 8
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Location = New System.Drawing.Point(16, 88)
		Me.Label8.Name = "Label8"
		Me.Label8.TabIndex = 9
		Me.Label8.Text = "部门"
		'
		'ComboDep
		'
		Me.ComboDep.Location = New System.Drawing.Point(80, 84)
		Me.ComboDep.Name = "ComboDep"
		Me.ComboDep.Size = New System.Drawing.Size(120, 19)
		Me.ComboDep.TabIndex = 10
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Location = New System.Drawing.Point(216, 88)
		Me.Label6.Name = "Label6"
		Me.Label6.TabIndex = 11
		Me.Label6.Text = "岗位"
		'
		'ComboPost
		'
		Me.ComboPost.Location = New System.Drawing.Point(296, 84)
		Me.ComboPost.Name = "ComboPost"
		Me.ComboPost.Size = New System.Drawing.Size(160, 19)
		Me.ComboPost.TabIndex = 12
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.Location = New System.Drawing.Point(80, 124)
		Me.Label11.Name = "Label11"
		Me.Label11.TabIndex = 13
		Me.Label11.Text = "数量"
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.Location = New System.Drawing.Point(176, 124)
		Me.Label10.Name = "Label10"
		Me.Label10.TabIndex = 14
		Me.Label10.Text = "单价"
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.Location = New System.Drawing.Point(272, 124)
		Me.Label9.Name = "Label9"
		Me.Label9.TabIndex = 15
		Me.Label9.Text = "金额"
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Location = New System.Drawing.Point(16, 148)
		Me.Label12.Name = "Label12"
		Me.Label12.TabIndex = 16
		Me.Label12.Text = "基本"
		'
		'txtBaseNum
		'
		Me.txtBaseNum.Location = New System.Drawing.Point(80, 144)
		Me.txtBaseNum.Name = "txtBaseNum"
		Me.txtBaseNum.Size = New System.Drawing.Size(88, 19)
		Me.txtBaseNum.TabIndex = 17
		'
		'txtBasePrice
		'
		Me.txtBasePrice.Location = New System.Drawing.Point(176, 144)
		Me.txtBasePrice.Name = "txtBasePrice"
		Me.txtBasePrice.Size = New System.Drawing.Size(88, 19)
		Me.txtBasePrice.TabIndex = 18
		'
		'txtBaseMoney
		'
		Me.txtBaseMoney.Location = New System.Drawing.Point(272, 144)
		Me.txtBaseMoney.Name = "txtBaseMoney"
		Me.txtBaseMoney.Size = New System.Drawing.Size(88, 19)
		Me.txtBaseMoney.TabIndex = 19
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.Location = New System.Drawing.Point(16, 176)
		Me.Label13.Name = "Label13"
		Me.Label13.TabIndex = 20
		Me.Label13.Text = "身份"
		'
		'txtIdentityNum
		'
		Me.txtIdentityNum.Location = New System.Drawing.Point(80, 172)
		Me.txtIdentityNum.Name = "txtIdentityNum"
		Me.txtIdentityNum.Size = New System.Drawing.Size(88, 19)
		Me.txtIdentityNum.TabIndex = 21
		'
		'txtIdentityPrice
		'
		Me.txtIdentityPrice.Location = New System.Drawing.Point(176, 172)
		Me.txtIdentityPrice.Name = "txtIdentityPrice"
		Me.txtIdentityPrice.Size = New System.Drawing.Size(88, 19)
		Me.txtIdentityPrice.TabIndex = 22
		'
		'txtIdentityMoney
		'
		Me.txtIdentityMoney.Location = New System.Drawing.Point(272, 172)
		Me.txtIdentityMoney.Name = "txtIdentityMoney"
		Me.txtIdentityMoney.Size = New System.Drawing.Size(88, 19)
		Me.txtIdentityMoney.TabIndex = 23
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.Location = New System.Drawing.Point(16, 204)
		Me.Label17.Name = "Label17"
		Me.Label17.TabIndex = 24
		Me.Label17.Text = "岗位"
		'
		'txtPostNum
		'
		Me.txtPostNum.Location = New System.Drawing.Point(80, 200)
		Me.txtPostNum.Name = "txtPostNum"
		Me.txtPostNum.Size = New System.Drawing.Size(88, 19)
		Me.txtPostNum.TabIndex = 25
		'
		'txtPostPrice
		'
		Me.txtPostPrice.Location = New System.Drawing.Point(176, 200)
		Me.txtPostPrice.Name = "txtPostPrice"
		Me.txtPostPrice.Size = New System.Drawing.Size(88, 19)
		Me.txtPostPrice.TabIndex = 26
		'
		'txtPostMoney
		'
		Me.txtPostMoney.Location = New System.Drawing.Point(272, 200)
		Me.txtPostMoney.Name = "txtPostMoney"
		Me.txtPostMoney.Size = New System.Drawing.Size(88, 19)
		Me.txtPostMoney.TabIndex = 27
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.Location = New System.Drawing.Point(16, 240)
		Me.Label16.Name = "Label16"
		Me.Label16.TabIndex = 28
		Me.Label16.Text = "变动日期"
		'
		'txtChangeObjDateTime
		'
		Me.txtChangeObjDateTime.Location = New System.Drawing.Point(80, 236)
		Me.txtChangeObjDateTime.Name = "txtChangeObjDateTime"
		Me.txtChangeObjDateTime.Size = New System.Drawing.Size(120, 19)
		Me.txtChangeObjDateTime.TabIndex = 29
		'
		'BtnStockDeligateConfirm
		'
		Me.BtnStockDeligateConfirm.Location = New System.Drawing.Point(80, 272)
		Me.BtnStockDeligateConfirm.Name = "BtnStockDeligateConfirm"
		Me.BtnStockDeligateConfirm.Size = New System.Drawing.Size(75, 23)
		Me.BtnStockDeligateConfirm.TabIndex = 30
		Me.BtnStockDeligateConfirm.Text = "确定"
		'
		'StockManagement2
		'
		Me.ClientSize = New System.Drawing.Size(640, 480)
		Me.Controls.Add(Me.TpControl)
		Me.Name = "StockManagement2"
		Me.Text = "股份管理"
		Me.TpControl.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		Me.TabPage2.ResumeLayout(False)
		Me.TabPage2.PerformLayout()
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
