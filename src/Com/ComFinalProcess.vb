' Declares an empty public class ComFinalProcess, with Option Explicit requiring declared
' variables.
Option Explicit On

Namespace Com
    Public Class ComFinalProcess
    End Class
End Namespace
