Public Class PrinterForm
End Class
