''' <summary>
''' One resident's health record: the name from mPersonal and the mHealt rows of the ID that
''' Notify_HPer.Label2 holds.
''' </summary>
Public Class rersume
    ''' <summary>
    ''' Both queries in rersume_Load reuse this reader and command on one connection, so each reader
    ''' is closed before the command runs again.
    ''' </summary>
    Dim dr As OleDb.OleDbDataReader
    Dim cmd As New OleDb.OleDbCommand
    Dim gSQL As String

    Private Sub rersume_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDb()
        ' The ID comes from another form's label, so Notify_HPer.Label2 must already hold a
        ' resident ID when this form loads.
        lbl_idper.Text = Notify_HPer.Label2.Text
        gSQL = "select * From mPersonal Where ID_Per = ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@ID_Per", lbl_idper.Text)
            dr = .ExecuteReader
        End With
        ' Read moves to the first row. If no resident matches, HasRows is False and the name
        ' labels keep the text they already had.
        dr.Read()
        If dr.HasRows Then
            lbl_fname.Text = dr.Item("F_name").ToString
            lbl_lname.Text = dr.Item("L_name").ToString
        End If
        dr.Close()

        Dim dt As New DataTable
        gSQL = "Select * From mHealt Where ID_Per = ?"
        With cmd
            .CommandText = gSQL
            ' Clearing removes the first query's parameter, so exactly one value binds to the
            ' single ? placeholder.
            .Parameters.Clear()
            .Parameters.AddWithValue("@ID_Per", lbl_idper.Text)
            dr = .ExecuteReader
            dt.Load(dr)
            dr.Close()
        End With
        DataGridView1.DataSource = dt
        ' Headers are set by position, so the mHealt query must return at least eleven columns in
        ' this order. With fewer columns, Columns(n) throws.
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
End Class
