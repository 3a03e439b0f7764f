' 代替品: 作者的共用库 GalriraCom 无法取得, 这里只写 GalriraForm 实现的四个接口及其成员。
Namespace Global.GalriraCom.Com
    Public Interface IFormBusinessSetable
        Sub GetInitValue(ByVal iniFilePath As String)
        Sub SetInitValue(ByVal iniFilePath As String)
    End Interface

    Public Interface IFormCommonSetable
    End Interface

    Public Interface IFormHeaderSetable
    End Interface

    Public Interface IFormBackGroundSetable
        Sub HideHeader()
        Sub DisplayHeader()
        Sub SetAllBackColor(ByVal backColor As System.Drawing.Color)
        Sub SetBackgroundByImageFile(ByVal imageFilePath As String, ByVal displayMode As String)
    End Interface
End Namespace
