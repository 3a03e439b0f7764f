' Holds one process-wide shared flag, BooleanHideHeader, which starts as False.
Imports GalriraCom.Com

Namespace Com
    Public Class CommonEvent
        Public Shared BooleanHideHeader As Boolean = False

    End Class
End Namespace
