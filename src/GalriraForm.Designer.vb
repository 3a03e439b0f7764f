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
End Class
