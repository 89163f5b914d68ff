Public Class UploadForm
End Class
