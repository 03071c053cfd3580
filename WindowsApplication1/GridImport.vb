''' <summary>
''' Lists the equipment receipts: each Detail_Import line with its tb_import receipt's number,
''' date and user.
''' </summary>
Public Class GridImport
    Dim dr As OleDb.OleDbDataReader
    Dim gSQL As String

    Sub setgrid()
        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand
        gSQL = "Select tb_import.IM_ID, tb_import.Date_Im, tb_import.offi_name, Detail_Import.no_list, Detail_Import.D_name, Detail_Import.Qty"
        gSQL = gSQL & " From tb_import Inner Join Detail_Import On tb_import.IM_ID = Detail_Import.IM_ID"
        gSQL = gSQL & " Order By tb_import.IM_ID, Detail_Import.no_list"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader
            ' No receipt leaves the grid unbound rather than binding zero rows.
            If dr.HasRows Then
                dt.Load(dr)
                DataGridView1.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Sub columgrid()
        ' Headers by position over the 6 selected columns; an unbound grid has none.
        If DataGridView1.Columns.Count < 6 Then Exit Sub
        DataGridView1.Columns(0).HeaderText = "เลขที่รับเข้าอุปกรณ์"
        DataGridView1.Columns(1).HeaderText = "วันที่ - เวลา"
        DataGridView1.Columns(2).HeaderText = "ผู้รับเข้า"
        DataGridView1.Columns(3).HeaderText = "ลำดับ"
        DataGridView1.Columns(4).HeaderText = "ชื่ออุปกรณ์"
        DataGridView1.Columns(5).HeaderText = "จำนวน"
    End Sub

    Private Sub GridImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDb()
        setgrid()
        columgrid()
    End Sub
End Class
