Public Class Form45

End Class
