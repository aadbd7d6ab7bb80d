Public Class Form28

End Class
