''' <summary>
''' Lets the user pick one item from a searchable grid and copies its code, name and unit into the
''' reduction fields of RepackForm1. Load creates a BarangClass instance, fetches the full list
''' through it and binds the grid to its MBTable. Each change to CariTxt calls GrabBarang again with
''' the typed text, and the grid shows whatever that bound table then holds. Enter or Down moves
''' focus from the search box to the grid, Enter in the grid hands over the current row and closes
''' the form, and Escape asks before closing.
''' </summary>
Public Class CariKurang
    Dim MasterBrg As BarangClass

    Private Sub TutupBtn_Click(sender As Object, e As EventArgs) Handles TutupBtn.Click
        If MessageBox.Show("Tutup Form Pencarian", "Konfirmasi Tutup Form", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Close()
            Me.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Escape reaches this handler from any focused control because Load sets KeyPreview, and it
    ''' goes through the button so the same confirmation is asked.
    ''' </summary>
    Private Sub CariBarang_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            TutupBtn.PerformClick()
        End If
    End Sub

    Private Sub CariBarang_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        MasterBrg = New BarangClass
        ' Empty strings for all three search arguments fetch the unfiltered list before the grid
        ' is bound.
        MasterBrg.GrabBarang("", "", "", True)
        DGV.DataSource = MasterBrg.MBTable
        ' The bound table must have at least 11 columns, or indexing column 10 throws.
        For i = 7 To 10
            DGV.Columns(i).Visible = False
        Next
        CariTxt.Focus()
    End Sub

    Private Sub CariTxt_TextChanged(sender As Object, e As EventArgs) Handles CariTxt.TextChanged
        ' The grid is not rebound here, so the new result reaches it only through the table object
        ' bound in Load.
        MasterBrg.GrabBarang(CariTxt.Text, CariTxt.Text, CariTxt.Text, True)
    End Sub

    Private Sub LoadData()
        Dim i As Integer
        ' loop for columns
        For i = 0 To MasterBrg.MBTable.Columns.Count - 1
            DGV.Columns.Add(MasterBrg.MBTable.Columns(i).ColumnName, MasterBrg.MBTable.Columns(i).ColumnName)
        Next

        ' loop for rows
        For j = 0 To MasterBrg.MBTable.Rows.Count - 1
            ' Only the first four fields of each row are copied, and the other added columns stay
            ' empty. Rows.Add is allowed only while the grid has no DataSource.
            DGV.Rows.Add(New String() {MasterBrg.MBTable.Rows(j)(0),
                            MasterBrg.MBTable.Rows(j)(1),
                            MasterBrg.MBTable.Rows(j)(2),
                         MasterBrg.MBTable.Rows(j)(3)})
        Next
    End Sub

    Private Sub CariTxt_KeyDown(sender As Object, e As KeyEventArgs) Handles CariTxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            DGV.Focus()
        End If
        If e.KeyCode = Keys.Down Then
            DGV.Focus()
        End If
        If e.KeyCode = Keys.F7 Then
            CariTxt.Focus()
        End If
    End Sub

    Private Sub DGV_KeyDown(sender As Object, e As KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.Enter AndAlso DGV.CurrentCell IsNot Nothing Then
            Dim kode, nama, satuan As String
            With RepackForm1
                ' Columns 0, 1 and 3 of the current row give code, name and unit, and column 2 is
                ' skipped.
                kode = DGV.Item(0, DGV.CurrentCell.RowIndex).Value
                nama = DGV.Item(1, DGV.CurrentCell.RowIndex).Value
                satuan = DGV.Item(3, DGV.CurrentCell.RowIndex).Value
                .kodeKurangTxt.Text = kode
                .namaKurangTxt.Text = nama
                .satuanKurang.Text = satuan
            End With
            MasterBrg.Dispose()
            Me.Close()
        End If

        If e.KeyCode = Keys.F7 Then
            CariTxt.Focus()
        End If

    End Sub

    Private Sub DGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellContentClick

    End Sub

    Private Sub CariKurang_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        CariTxt.Focus()
        ' Clearing the text raises TextChanged only if the box held something, which reloads the
        ' full list.
        CariTxt.Text = ""

    End Sub
End Class
