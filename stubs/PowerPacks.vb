' 代替品: PowerPacks 无法取得, GalriraForm.Designer.vb 只声明这两个类型, 没有工作画它们的线。
Namespace Global.Microsoft.VisualBasic.PowerPacks
    Public Class ShapeContainer
    End Class

    Public Class LineShape
    End Class
End Namespace
