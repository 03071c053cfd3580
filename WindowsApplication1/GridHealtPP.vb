''' <summary>
''' Lists the health checks (mHealt) of the resident whose ID BasicForm.txt_idper holds.
''' </summary>
Public Class GridHealtPP
    Dim dr As OleDb.OleDbDataReader
    Dim gSQL As String

    Sub setgrid()
        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand
        gSQL = "Select * From mHealt Where ID_Per = ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.AddWithValue("@ID_Per", BasicForm.txt_idper.Text)
            dr = .ExecuteReader
            ' An empty result leaves the grid unbound rather than binding zero rows.
            If dr.HasRows Then
                dt.Load(dr)
                DataGridView1.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Sub columgrid()
        ' Headers by position over the 11 columns of mHealt, as Notify_HPer sets them; an unbound
        ' grid has none.
        If DataGridView1.Columns.Count < 11 Then Exit Sub
        DataGridView1.Columns(0).HeaderText = "เลขที่ประวัติ"
        DataGridView1.Columns(1).HeaderText = "วันที่ตรวจ"
        DataGridView1.Columns(2).HeaderText = "เลขประจำตัว"
        DataGridView1.Columns(3).HeaderText = "น้ำหนัก"
        DataGridView1.Columns(4).HeaderText = "ส่วนสูง"
        DataGridView1.Columns(5).HeaderText = "กรุ๊ปเลือด"
        DataGridView1.Columns(6).HeaderText = "ความดัน SYS"
        DataGridView1.Columns(7).HeaderText = "ความดัน DIA"
        DataGridView1.Columns(8).HeaderText = "ปริมาณน้ำตาลในเลือด / mg."
        DataGridView1.Columns(9).HeaderText = "โรคประจำตัว"
        DataGridView1.Columns(10).HeaderText = "ประวัติการแพ้ยา / อาหาร"
    End Sub

    Private Sub GridHealtPP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDb()
        setgrid()
        columgrid()
    End Sub
End Class
