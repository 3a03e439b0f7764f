' Declares an empty public class named AppOwnCom inside the Com namespace.
Namespace Com
    Public Class AppOwnCom
    End Class
End Namespace
