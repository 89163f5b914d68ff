''' <summary>
''' Manages operator accounts in a grid bound to the User_DataTable of one Class_USer instance held
''' by the form. Saving checks four inputs, then uses User.Login on the typed user ID to choose
''' between updating the record after confirmation and inserting a new one. Both branches set the
''' same four User fields before calling User. Clicking a grid cell copies the name from column 0
''' and the user ID from column 1 into the text boxes. Deleting takes the user ID from column 1 of
''' the current row.
''' </summary>
Public Class OperatorForm
  Dim User As New Class_USer

  Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
    Me.Dispose()
  End Sub

  Private Sub OperatorForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    DGV.DataSource = User.User_DataTable

    DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
  End Sub

  Private Sub simpan_btn_Click(sender As Object, e As EventArgs) Handles simpan_btn.Click
    If NamaTxt.Text = "" Then
      MessageBox.Show("Nama Harus Terisi", "Nama Masih Kosong", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
      Exit Sub
    ElseIf UserIdTxt.Text = "" Then
      MessageBox.Show("User ID Harus Terisi", "User ID Masih Kosong", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
      Exit Sub
    ElseIf PasswordTxt.Text = "" Then
      MessageBox.Show("Password Harus Terisi", "Password Masih Kosong", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
      Exit Sub
    ElseIf ComboBox1.Text = "" Then
      MessageBox.Show("Akses Harus Terisi", "Akses Masih Kosong", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
      Exit Sub
    Else
      ' A True result is treated as an existing user ID, which leads to the update path.
      If User.Login(UserIdTxt.Text) Then
        If MessageBox.Show("User ID yang anda tuliskan Sudah ada. KLIK YES untuk Update Data", "Konfirmasi Update",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
          User.Username_Field = UserIdTxt.Text
          User.Password_Field = PasswordTxt.Text
          User.NamaOperator = NamaTxt.Text
          User.Hakakses_Field = ComboBox1.Text
          User.Update(UserIdTxt.Text)
        End If
      Else
        User.Username_Field = UserIdTxt.Text
        User.Password_Field = PasswordTxt.Text
        User.NamaOperator = NamaTxt.Text
        User.Hakakses_Field = ComboBox1.Text
        User.Insert()
        MessageBox.Show("Data User Sudah Berhasil DiTambahkan", "Data User Tersimpan", MessageBoxButtons.OK, MessageBoxIcon.Information)
      End If
      ' This runs after either branch, so the inputs are also cleared when the update is declined.
      Kosong()
      NamaTxt.Focus()
    End If
  End Sub

  Private Sub Kosong()
    NamaTxt.Text = ""
    UserIdTxt.Text = ""
    PasswordTxt.Text = ""
    ComboBox1.Text = ""
  End Sub


  Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
    Dim Konfirm As String
    If DGV.CurrentRow Is Nothing Then Exit Sub
    Konfirm = DGV.Rows(DGV.CurrentRow.Index).Cells(1).Value
    If MessageBox.Show($"Hapus User ID {Konfirm}", "Konfirmasi Hapus",
                       MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then

      ' A Nothing value becomes an empty string, and the ID is escaped before it is placed in the
      ' quoted condition.
      User.ExecSQL(User.DeleteSQL("Operator", $"userid='{MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(Konfirm, ""))}'"))
      User.Ambildata("")
    End If
  End Sub

  Private Sub DGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellContentClick

  End Sub

  Private Sub DGV_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEnter
    ' Errors are skipped silently, for example when CurrentRow is Nothing or a cell is empty.
    On Error Resume Next

    NamaTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(0).Value
    UserIdTxt.Text = DGV.Rows(DGV.CurrentRow.Index).Cells(1).Value
  End Sub

  ''' <summary>
  ''' Unlike Kosong, this leaves ComboBox1 unchanged.
  ''' </summary>
  Private Sub TambahBtn_Click(sender As Object, e As EventArgs) Handles TambahBtn.Click
    NamaTxt.Text = ""
    UserIdTxt.Text = ""
    PasswordTxt.Text = ""
    NamaTxt.Focus()
  End Sub
End Class
