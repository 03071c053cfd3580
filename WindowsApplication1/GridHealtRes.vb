''' <summary>
''' Lists the hygiene inspections (Res_Healt) of the restaurant whose ID BasicForm.txtIdRes holds,
''' one row per H_Res_Detail line.
''' </summary>
Public Class GridHealtRes
    Dim dr As OleDb.OleDbDataReader
    Dim gSQL As String

    Sub setgrid()
        Dim dt As New DataTable
        Dim cmd As New OleDb.OleDbCommand
        gSQL = "Select Res_Healt.H_Res_ID, Res_Healt.S_Date, H_Res_Detail.No_Res, H_Res_Detail.Degree_Type, H_Res_Detail.Degree"
        gSQL = gSQL & " From Res_Healt Inner Join H_Res_Detail On Res_Healt.H_Res_ID = H_Res_Detail.H_Res_ID"
        gSQL = gSQL & " Where Res_Healt.ID_Res = ? Order By Res_Healt.H_Res_ID, H_Res_Detail.No_Res"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.AddWithValue("@ID_Res", BasicForm.txtIdRes.Text)
            dr = .ExecuteReader
            ' No inspection leaves the grid unbound rather than binding zero rows.
            If dr.HasRows Then
                dt.Load(dr)
                DataGridView1.DataSource = dt
            End If
            dr.Close()
        End With
    End Sub

    Sub columgrid()
        ' Headers by position over the 5 selected columns; an unbound grid has none.
        If DataGridView1.Columns.Count < 5 Then Exit Sub
        DataGridView1.Columns(0).HeaderText = "เลขที่ประวัติ"
        DataGridView1.Columns(1).HeaderText = "วันที่ตรวจ"
        DataGridView1.Columns(2).HeaderText = "ลำดับ"
        DataGridView1.Columns(3).HeaderText = "ประเภทสารปนเปื้อน"
        DataGridView1.Columns(4).HeaderText = "ปริมาณ"
    End Sub

    Private Sub GridHealtRes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDb()
        setgrid()
        columgrid()
    End Sub
End Class
