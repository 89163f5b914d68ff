' Stand-in for the RawPrint library (sends a file's bytes unchanged to a printer): the "printer" is a spool folder,
' <folder of the program>/spool/<printer name>/, and a print job is a byte-for-byte copy of the file there.
Namespace RawPrint

    Public Class Printer

        ' paused has no meaning for a folder. Throws when the printer name is empty or the file can't be read or copied.
        Public Sub PrintRawFile(printerName As String, filePath As String, paused As Boolean)
            If String.IsNullOrWhiteSpace(printerName) Then Throw New ArgumentException("No printer name given.")
            Dim folderName = String.Join("_", printerName.Split(Path.GetInvalidFileNameChars().Concat("\:*?""<>|").ToArray()))
            Dim folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "spool", folderName)
            Directory.CreateDirectory(folder)
            File.WriteAllBytes(Path.Combine(folder, filePath.Split("\"c, "/"c).Last()), File.ReadAllBytes(filePath))
        End Sub

    End Class

End Namespace
