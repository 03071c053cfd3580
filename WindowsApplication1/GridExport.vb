''' <summary>
''' Lists the equipment disbursements in export_device.
''' </summary>
Public Class GridExport
    ''' <summary>
    ''' Shared by setgrid's query; setgrid closes the reader before it returns, so the shared
    ''' connection is free for the next command.
    ''' </summary>
    Dim dr As OleDb.OleDbDataReader
    Dim gSQL As String

    Sub setgrid()
        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand
        gSQL = "Select * From export_device"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader
            ' An empty table leaves the grid unbound rather than binding zero rows, and columgrid
            ' then finds no columns and exits.
            If dr.HasRows Then
                dt.Load(dr)
                DataGridView1.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Sub columgrid()
        ' Headers by position over the 5 columns of export_device; an unbound grid has none.
        If DataGridView1.Columns.Count < 5 Then Exit Sub
        DataGridView1.Columns(0).HeaderText = "เลขที่เบิกจ่าย"
        DataGridView1.Columns(1).HeaderText = "รหัสอาสาสมัคร"
        DataGridView1.Columns(2).HeaderText = "รายละเอียด"
        DataGridView1.Columns(3).HeaderText = "จำนวนทั้งหมด"
        DataGridView1.Columns(4).HeaderText = "วันที่เบิกจ่าย"
    End Sub

    Private Sub GridExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must be open before setgrid runs its command, and columgrid needs the
        ' columns that setgrid's binding creates.
        ConnectDb()
        setgrid()
        columgrid()
    End Sub
End Class
