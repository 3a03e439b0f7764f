' Serves as a base Windows form that other screens inherit. It wires its own load, drag-drop,
' stop, close, help and file-browse events to overridable methods, and most of those methods are
' empty hooks for derived forms to fill. On Load it calls InitFirstFile and then SubPageLoad. Both
' the stop button and form closing lead into the parameterless CancelHandle. The FilePath text box
' can be filled either by dropping a file onto the form or by choosing one in a dialog.
Option Explicit On

Imports GalriraCom.Com

Public Class GalriraForm
    Inherits System.Windows.Forms.Form
    Implements GalriraCom.Com.IFormBusinessSetable
    Implements GalriraCom.Com.IFormCommonSetable
    Implements GalriraCom.Com.IFormHeaderSetable
    Implements GalriraCom.Com.IFormBackGroundSetable

    ''' <summary>
    ''' Set to True by BtnSubPageClose_Click; nothing in this class clears it, so code that polls it
    ''' must reset it itself.
    ''' </summary>
    Public PauseFlg As Boolean

    Public Sub New()
        InitializeComponent()
        ' The drag handlers are raised only while the form's AllowDrop property is True.
        AddHandler Load, AddressOf GalriraForm_Load
        AddHandler DragEnter, AddressOf GalriraForm_DragEnter
        AddHandler DragDrop, AddressOf GalriraForm_DragDrop
    End Sub

#Region "ロード・ドラッグ_イベント設定"
    Private Sub GalriraForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' InitFirstFile runs first, so an override can pick the initial file before SubPageLoad's
        ' post-load work uses it.
        InitFirstFile()
        SubPageLoad()
    End Sub

    ' 只接受文件的拖放
    Private Sub GalriraForm_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
        ' Setting Effect to None refuses the drop, so DragDrop is never raised for non-file data.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ' 拖放的第一个文件放入 FilePath
    Private Sub GalriraForm_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
        ' FileDrop data arrives as a String array of full paths, so it must be cast before it can
        ' be indexed.
        FilePath.Text = CType(e.Data.GetData(DataFormats.FileDrop), String())(0)
    End Sub
#End Region

#Region "ヘッダー隠す_提起"
    ''' <summary>
    ''' This and the following empty Overridable members do nothing in the base form; derived forms
    ''' supply the behavior by overriding them.
    ''' </summary>
    Public Overridable Sub HideHeader() Implements IFormBackGroundSetable.HideHeader
    End Sub
#End Region

#Region "ヘッダー表示_提起"
    Public Overridable Sub DisplayHeader() Implements IFormBackGroundSetable.DisplayHeader
    End Sub
#End Region

#Region "ヘッダのシート名を設定_提起"
    Public Overridable Sub setInitFileName()

    End Sub
#End Region

#Region "シート変換による_番号_提起"
    Public Overridable Sub change2SheetNo()

    End Sub
#End Region

#Region "シート変換による_シート名_提起"
    Public Overridable Sub change2SheetName()

    End Sub
#End Region

#Region "AllBackColorSet_提起"
    Public Overridable Sub SetAllBackColor(ByVal backColor As System.Drawing.Color) Implements IFormBackGroundSetable.SetAllBackColor

    End Sub
#End Region

#Region "AllBackgroundSetByImageFile_提起"
    Public Overridable Sub SetBackgroundByImageFile(ByVal imageFilePath As String, ByVal displayMode As String) Implements GalriraCom.Com.IFormBackGroundSetable.SetBackgroundByImageFile

    End Sub
#End Region

#Region "各タイプ設定処理_提起"
    Public Overridable Sub cmdSetting(ByVal settingType As String)

    End Sub
#End Region

#Region "ロード後処理_提起"
    Public Overridable Sub SubPageLoad()
    End Sub
#End Region

#Region "初期処理時における初期ファイルの取得_提起"
    Public Overridable Sub InitFirstFile()
    End Sub
#End Region

#Region "中止する時の処理_イベント設定"
    ''' <summary>
    ''' Both overloads forward to the parameterless CancelHandle, so an override runs for the Stop
    ''' button and for closing alike.
    ''' </summary>
    Private Sub CancelHandle(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStop.Click
        CancelHandle()
    End Sub

    ''' <summary>
    ''' Fires on every close request, so clicking Stop and then closing calls CancelHandle twice;
    ''' overrides must tolerate repeat calls.
    ''' </summary>
    Private Sub CancelHandle(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        CancelHandle()
    End Sub
#End Region

#Region "中止する時の処理_提起"
    Public Overridable Sub CancelHandle()

    End Sub
#End Region

#Region "バージョン変更簡易化モード_提起"
    Public Overridable Sub ToScreenSimpleVersion()

    End Sub
#End Region

#Region "バージョン変更複雑化モード_提起"
    Public Overridable Sub ToScreenFlexibleVersion()

    End Sub
#End Region

#Region "一時停止_イベント設定"
    Private Sub BtnSubPageClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only raises the flag; the work being paused has to check PauseFlg itself.
        PauseFlg = True
    End Sub
#End Region

#Region "ヘルプボタンクリック時の処理_イベント設定"
    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHelp.Click
        ' Forwards to the overridable HelpClick, which does nothing unless a derived form
        ' overrides it.
        HelpClick()
    End Sub

#End Region

#Region "ヘルプボタンクリック時の処理_提起"
    Public Overridable Sub HelpClick()

    End Sub
#End Region

#Region "FilePathFind DirFilePathFind_イベント設定"
    ''' <summary>
    ''' Bound to FilePathFind clicks; forwards to FilePathFindClick.
    ''' </summary>
    Private Sub FilePathFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilePathFind.Click
        FilePathFindClick()
    End Sub
#End Region

#Region "FilePathFind_提起"
    ' 用文件对话框选择文件, 放入 FilePath
    Public Overridable Sub FilePathFindClick()
        ' Using disposes the dialog once it closes, and passing Me to ShowDialog makes this form
        ' its owner.
        Using dialog As New OpenFileDialog
            ' If the user cancels, FilePath keeps its previous text.
            If dialog.ShowDialog(Me) = DialogResult.OK Then
                FilePath.Text = dialog.FileName
            End If
        End Using
    End Sub
#End Region

#Region "iniファイルインポート_提起"
    ''' <summary>
    ''' GetInitValue and SetInitValue receive an ini file path from the business interface and do
    ''' nothing here until a derived form overrides them.
    ''' </summary>
    Public Overridable Sub GetInitValue(ByVal iniFilePath As String) Implements IFormBusinessSetable.GetInitValue
    End Sub
#End Region

#Region "iniファイルエクスポート_提起"
    Public Overridable Sub SetInitValue(ByVal iniFilePath As String) Implements IFormBusinessSetable.SetInitValue
    End Sub
#End Region


End Class
