Public Class RepackForm1
End Class
