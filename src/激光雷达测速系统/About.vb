' Declares the public class About in this namespace, with an empty body.
Namespace 激光雷达测速系统
Public Class About

End Class
End Namespace
