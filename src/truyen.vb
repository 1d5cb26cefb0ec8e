Public Class truyen
End Class
