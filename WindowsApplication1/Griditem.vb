''' <summary>
''' Lists every device; a row click puts that device's name in ImportForm.lbl_di, as the Enter
''' lookup in ImportForm does.
''' </summary>
Public Class Griditem
    Dim dr As OleDb.OleDbDataReader
    Dim gSQL As String

    Sub setgrid()
        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand
        gSQL = "Select * From mDevice"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader
            ' An empty table leaves the grid unbound rather than binding zero rows.
            If dr.HasRows Then
                dt.Load(dr)
                DataGridView1.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Sub columgrid()
        ' Headers by position over the 4 columns of mDevice; an unbound grid has none.
        If DataGridView1.Columns.Count < 4 Then Exit Sub
        DataGridView1.Columns(0).HeaderText = "รหัสประจำอุปกรณ์"
        DataGridView1.Columns(1).HeaderText = "ชื่ออุปกรณ์"
        DataGridView1.Columns(2).HeaderText = "ประเภทอุปกรณ์"
        DataGridView1.Columns(3).HeaderText = "จำนวนคงเหลือ"
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' RowIndex is -1 for a header click, which has no device to copy.
        If e.RowIndex >= 0 Then
            ImportForm.lbl_di.Text = DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString
        End If
    End Sub

    Private Sub Griditem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDb()
        setgrid()
        columgrid()
    End Sub
End Class
