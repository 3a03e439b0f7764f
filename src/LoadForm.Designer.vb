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
End Class
