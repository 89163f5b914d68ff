''' <summary>
''' Declares an empty Friend class with no members or behavior of its own.
''' </summary>
Friend Class MetroForm3

End Class
