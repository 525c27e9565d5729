Public Class Form8

End Class
