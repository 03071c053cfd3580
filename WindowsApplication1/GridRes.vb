' Lists the mRestaurant table in a grid and passes a clicked row on to other forms. On load the
' form opens the connection through ConnectDb. Then gridshow reads every row over the shared cnn
' into a DataTable bound to the grid, and columgrid puts Thai header captions on the thirteen
' columns that binding creates. Clicking a cell copies that row's fields into text boxes on
' BasicForm and the first four into labels on ResHealt. columgrid must run after gridshow, since
' the columns exist only once the table is bound.
Imports System.Data.OleDb

Public Class GridRes
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String

    Public Sub gridshow()
        Dim gDataTable As New DataTable
        Dim cmd As New OleDbCommand
        gSQL = "Select * From mRestaurant "
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader
            ' When the query returns no rows the DataSource is left unchanged, so the grid keeps
            ' what it showed before and, on first load, has no columns at all.
            If dr.HasRows Then
                gDataTable.Load(dr)
                DataGridView1.DataSource = gDataTable
            End If
            ' Closing the reader frees cnn for the next command that uses the shared connection.
            dr.Close()
        End With
    End Sub
    Sub columgrid()
        ' With fewer than 13 columns, as after an empty first query, the index lookups below would
        ' fail, so the headers are left as they are.
        If DataGridView1.Columns.Count < 13 Then
            Exit Sub
        End If
        DataGridView1.Columns(0).HeaderText = "รหัสประจำร้านอาหาร"
        ' Only the first column gets a fixed width; the others keep their default size.
        DataGridView1.Columns(0).Width = 150
        DataGridView1.Columns(1).HeaderText = "ชื่อจริง"
        DataGridView1.Columns(2).HeaderText = "นามสกุล"
        DataGridView1.Columns(3).HeaderText = "ชื่อร้านอาหาร"
        DataGridView1.Columns(4).HeaderText = "เบอร์ติดต่อ"
        DataGridView1.Columns(5).HeaderText = "บ้านเลขที่"
        DataGridView1.Columns(6).HeaderText = "หมู่"
        DataGridView1.Columns(7).HeaderText = "ซอย"
        DataGridView1.Columns(8).HeaderText = "ถนน"
        DataGridView1.Columns(9).HeaderText = "ตำบล"
        DataGridView1.Columns(10).HeaderText = "อำเภอ"
        DataGridView1.Columns(11).HeaderText = "จังหวัด"
        DataGridView1.Columns(12).HeaderText = "รหัสไปรษณีย์"

    End Sub

    Private Sub GridRes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDb()


        gridshow()
        columgrid()

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' A click on the column header row gives a RowIndex of -1 and is ignored.
        If e.RowIndex >= 0 Then
            'Next we will add row values to some textboxes for alteration
            ' & "" turns an empty field, which the table gives as DBNull, into empty text.
            BasicForm.txtIdRes.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(0).Value & ""
            BasicForm.TextBox1.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(1).Value & ""
            BasicForm.TextBox2.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(2).Value & ""
            BasicForm.txtNameRes.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(3).Value & ""

            BasicForm.Tele_Res.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(4).Value & ""
            BasicForm.Res_Num.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(5).Value & ""
            BasicForm.Res_sw.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(6).Value & ""
            BasicForm.Res_alley.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(7).Value & ""
            BasicForm.Res_Road.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(8).Value & ""
            BasicForm.Res_dis.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(9).Value & ""

            BasicForm.Res_cou.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(10).Value & ""
            BasicForm.Res_Pro.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(11).Value & ""
            BasicForm.Res_Post.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(12).Value & ""

            ' ResHealt receives only the first four fields: the id, first name, surname and
            ' restaurant name.
            ResHealt.lbl_idR.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(0).Value & ""
            ResHealt.Label11.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(1).Value & ""
            ResHealt.Label13.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(2).Value & ""
            ResHealt.lbl_nres.Text = DataGridView1.Rows.Item(e.RowIndex).Cells(3).Value & ""

        End If
    End Sub

End Class
