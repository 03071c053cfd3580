' Lists every row of the mPersonal table in a grid and copies the clicked row into other forms. On
' load, the form connects, then fills the grid, then sets the Thai column headers. The headers can
' only be set after the fill has created the columns. A cell click writes the row's fields into
' BasicForm and the ID and name into HealtForm, using fixed column positions.
Imports System.Data.OleDb
Public Class GridBasicPP
    Dim dr As OleDbDataReader
    Dim cmd As OleDbCommand = New OleDbCommand
    Dim gSQL As String

    ''' <summary>
    ''' Runs the query on the shared connection cnn, so ConnectDb must have been called first.
    ''' </summary>
    Sub setgrid()
        Dim dt As New DataTable
        Dim cmd As OleDbCommand = New OleDbCommand
        gSQL = "Select * From mPersonal"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader
            ' With no rows, DataSource is never set, so the grid has no columns and columgrid
            ' returns early.
            If dr.HasRows Then
                dt.Load(dr)
                DataGridView1.DataSource = dt
            End If
            ' The reader is closed on both paths, which frees the connection for later commands.
            dr.Close()
        End With
    End Sub

    Sub columgrid()
        ' Headers 0 to 15 are set by index, so fewer than 16 columns would raise an out-of-range
        ' error; this also covers an empty table.
        If DataGridView1.Columns.Count < 16 Then Exit Sub
        DataGridView1.Columns(0).HeaderText = "รหัสประจำตัว"
        DataGridView1.Columns(1).HeaderText = "ชื่อจริง"
        DataGridView1.Columns(2).HeaderText = "นามสกุล"
        DataGridView1.Columns(3).HeaderText = "เพศ"
        DataGridView1.Columns(4).HeaderText = "วันเดือนปีเกิด"
        DataGridView1.Columns(5).HeaderText = "อายุ"
        DataGridView1.Columns(6).HeaderText = "สถาณะภาพ"
        DataGridView1.Columns(7).HeaderText = "เบอร์ติดต่อ"
        DataGridView1.Columns(8).HeaderText = "บ้านเลขที่"
        DataGridView1.Columns(9).HeaderText = "หมู่"
        DataGridView1.Columns(10).HeaderText = "ซอย"
        DataGridView1.Columns(11).HeaderText = "ถนน"
        DataGridView1.Columns(12).HeaderText = "ตำบล"
        DataGridView1.Columns(13).HeaderText = "อำเภอ"
        DataGridView1.Columns(14).HeaderText = "จังหวัด"
        DataGridView1.Columns(15).HeaderText = "รหัสไปรษณีย์"
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim sex As String = ""
        ' A click on the header row gives RowIndex -1, which is ignored.
        If e.RowIndex >= 0 Then
            ' Cell indices follow the column order labelled in columgrid.
            ' & "" turns an empty field, which the table gives as DBNull, into empty text.
            BasicForm.txt_idper.Text = DataGridView1.Rows(e.RowIndex).Cells(0).Value & ""
            HealtForm.lb_idper.Text = DataGridView1.Rows(e.RowIndex).Cells(0).Value & ""
            BasicForm.txt_fname.Text = DataGridView1.Rows(e.RowIndex).Cells(1).Value & ""
            BasicForm.txt_lname.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value & ""
            HealtForm.lbf_name.Text = DataGridView1.Rows(e.RowIndex).Cells(1).Value & ""
            HealtForm.lbl_name.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value & ""
            sex = DataGridView1.Rows(e.RowIndex).Cells(3).Value & ""
            ' Only these two values select a radio button; any other value leaves both unchanged.
            If sex = "ชาย" Then
                BasicForm.RBsex1.PerformClick()
            End If
            If sex = "หญิง" Then
                BasicForm.RBsex2.PerformClick()
            End If
            ' Cell 4, the birth date, is skipped; the form shows only the stored age.
            BasicForm.lbl_old.Text = DataGridView1.Rows(e.RowIndex).Cells(5).Value & ""
            BasicForm.stat1.Text = DataGridView1.Rows(e.RowIndex).Cells(6).Value & ""
            BasicForm.tele_num.Text = DataGridView1.Rows(e.RowIndex).Cells(7).Value & ""
            BasicForm.txtHo.Text = DataGridView1.Rows(e.RowIndex).Cells(8).Value & ""
            BasicForm.txtsw.Text = DataGridView1.Rows(e.RowIndex).Cells(9).Value & ""
            BasicForm.txtalley.Text = DataGridView1.Rows(e.RowIndex).Cells(10).Value & ""
            BasicForm.txtRo.Text = DataGridView1.Rows(e.RowIndex).Cells(11).Value & ""
            BasicForm.txtdis.Text = DataGridView1.Rows(e.RowIndex).Cells(12).Value & ""
            BasicForm.txtcou.Text = DataGridView1.Rows(e.RowIndex).Cells(13).Value & ""
            BasicForm.txtprov.Text = DataGridView1.Rows(e.RowIndex).Cells(14).Value & ""
            BasicForm.txtPost.Text = DataGridView1.Rows(e.RowIndex).Cells(15).Value & ""
        End If
    End Sub

    Private Sub GridBasicPP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDb()
        ' This order is required: the connection is needed before the query, and the columns must
        ' exist before headers can be set.
        setgrid()
        columgrid()
    End Sub

End Class
