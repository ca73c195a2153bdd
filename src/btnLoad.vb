Public Class btnLoad

End Class
