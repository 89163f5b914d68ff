Imports Syncfusion.Windows.Forms

''' <summary>
''' Has no members of its own; it adds nothing beyond its declaration.
''' </summary>
Public Class MetroForm2

End Class
