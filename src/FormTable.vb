Public Class FormTable

End Class
