<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GalriraForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelProcessStatus As System.Windows.Forms.Panel
    Friend WithEvents PanelPGLarge As System.Windows.Forms.Panel
    Friend WithEvents PBLarge As System.Windows.Forms.ProgressBar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LblDispTotalFiles As System.Windows.Forms.Label
    Friend WithEvents LblTotalFiles As System.Windows.Forms.Label
    Friend WithEvents PanelPGMiddle As System.Windows.Forms.Panel
    Friend WithEvents LblCurrentFile As System.Windows.Forms.Label
    Friend WithEvents PBMiddle As System.Windows.Forms.ProgressBar
    Friend WithEvents LblObjFile As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PanelPGSmall As System.Windows.Forms.Panel
    Friend WithEvents PanelCuurentLineNo As System.Windows.Forms.Panel
    Friend WithEvents LabelCuurentRow As System.Windows.Forms.Label
    Friend WithEvents LblCurrentLineNo As System.Windows.Forms.Label
    Friend WithEvents PBSmall As System.Windows.Forms.ProgressBar
    Friend WithEvents LblPBSmall As System.Windows.Forms.Label
    Friend WithEvents LblCurrentSheet As System.Windows.Forms.Label
    Friend WithEvents LblObjSheet As System.Windows.Forms.Label
    Friend WithEvents PanelMainRight As System.Windows.Forms.Panel
    Friend WithEvents BtnStop As System.Windows.Forms.Button
    Friend WithEvents BtnCommonCancel As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents BtnMainLeft As System.Windows.Forms.Button
    Friend WithEvents PanelMainHeader As System.Windows.Forms.Panel
    Friend WithEvents BtnHideHeader As System.Windows.Forms.Button
    Friend WithEvents PanelObjPath As System.Windows.Forms.Panel
    Public WithEvents FilePathFind As System.Windows.Forms.Button
    Public WithEvents SaveFilePathFind As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SaveFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FilePath As System.Windows.Forms.TextBox
    Friend WithEvents PanelInit As System.Windows.Forms.Panel
    Friend WithEvents BtnSetInitIniFilePath As System.Windows.Forms.Button
    Friend WithEvents BtnGetInitIniFilePath As System.Windows.Forms.Button
    Public WithEvents InitIniFilePath As System.Windows.Forms.TextBox
    Public WithEvents LblInitIniFilePath As System.Windows.Forms.Label
    Friend WithEvents PanelCommon As System.Windows.Forms.Panel
    Friend WithEvents BtnHelp As System.Windows.Forms.Button
    Friend WithEvents BtnSimpleVersion As System.Windows.Forms.Button
    Friend WithEvents BtnBgSet As System.Windows.Forms.Button
    Friend WithEvents BtnCommonSet As System.Windows.Forms.Button
    Friend WithEvents PanelMainDown As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelObjPath = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.FilePath = New System.Windows.Forms.TextBox
        Me.FilePathFind = New System.Windows.Forms.Button
        Me.PanelObjPath.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelObjPath
        '
        Me.PanelObjPath.Controls.Add(Me.Label1)
        Me.PanelObjPath.Controls.Add(Me.FilePath)
        Me.PanelObjPath.Controls.Add(Me.FilePathFind)
        Me.PanelObjPath.Location = New System.Drawing.Point(0, 0)
        Me.PanelObjPath.Name = "PanelObjPath"
        Me.PanelObjPath.Size = New System.Drawing.Size(640, 36)
        Me.PanelObjPath.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "对象文件"
        '
        'FilePath
        '
        Me.FilePath.Location = New System.Drawing.Point(72, 8)
        Me.FilePath.Name = "FilePath"
        Me.FilePath.Size = New System.Drawing.Size(472, 19)
        Me.FilePath.TabIndex = 1
        '
        'FilePathFind
        '
        Me.FilePathFind.Location = New System.Drawing.Point(552, 6)
        Me.FilePathFind.Name = "FilePathFind"
        Me.FilePathFind.Size = New System.Drawing.Size(75, 23)
        Me.FilePathFind.TabIndex = 2
        Me.FilePathFind.Text = "浏览..."
        '
        'GalriraForm
        '
        Me.AllowDrop = True
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.PanelObjPath)
        Me.Name = "GalriraForm"
        Me.Text = "GalriraForm"
        Me.PanelObjPath.ResumeLayout(False)
        Me.PanelObjPath.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
