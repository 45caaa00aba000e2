Public Class Launcher

End Class
