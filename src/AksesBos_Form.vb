Imports MySql.Data.MySqlClient
''' <summary>
''' Lets a user open another form by its type name, but only after the entered password matches the
''' stored one for operator userid BOS.
''' </summary>
Public Class AksesBos_Form
    Dim Data As New Mysql_class
    Private Sub AksesBos_Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        Data.OpenKoneksi()
        ' The caption is built once at load, so NamaFormTxt must already hold the target form name
        ' when this form is loaded.
        Button1.Text = "Buka Form " & NamaFormTxt.Text
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim StringHasil As String = NamaFormTxt.Text
        Dim Hasil As Integer = 0
        ' MySQL hashes the typed password with MD5 and compares it to sandi, so any count above
        ' zero means the password matched.
        Hasil = MySqlHelper.ExecuteScalar(Data.MySqlKoneksi, "select count(*) From operator Where userid='BOS' and sandi=MD5(@sandi)", New MySqlParameter("@sandi", PasswordTxt.Text))
        If Hasil > 0 Then
            Try
                Hide()
                Dim NewFrm As New Form
                ' CreateInstance gives Nothing for an unknown type name, so the Show call below
                ' then throws and the Catch reports it.
                NewFrm = CreateObjectInstance(StringHasil)
                NewFrm.Show(MDI)
                ' Closed, then disposed from the message queue: under Mono a modal form disposed here
                ' never ends its dialog.
                BeginInvoke(New MethodInvoker(AddressOf Dispose)) : Close()
            Catch ex As Exception
                MessageBox.Show("Form Tidak Dapat Di buka Karena " & ex.Message, "Konfirmasi")
                ' The form is closed on failure too, so the user must reopen it to try again.
                BeginInvoke(New MethodInvoker(AddressOf Dispose)) : Close()
            End Try
        Else
            ' A wrong password leaves this form open for another try.
            MessageBox.Show("Password Anda Tidak Sesuai", "Password Salah", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' A name with no dot gets the entry assembly name as a prefix, so "BarangForm" becomes
    ''' "&lt;EntryAssemblyName&gt;.BarangForm". A dotted name is used as given.
    ''' </summary>
    Function CreateObjectInstance(objectName As String) As Object

        Dim result As Object
        Try
            'Create the namespace name
            If objectName.LastIndexOf(".") = -1 Then
                objectName = Reflection.Assembly.GetEntryAssembly().GetName().Name & "." & objectName
            End If
            'Use the Assembly class's CreateInstance method to create the object.
            result = Reflection.Assembly.GetEntryAssembly().CreateInstance(objectName)

        Catch ex As Exception
            ' Rethrow keeps the original stack for the caller's Catch.
            Throw

        End Try

        Return result

    End Function
End Class
