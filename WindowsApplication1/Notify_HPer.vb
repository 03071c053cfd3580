' Lists rows of the mHealt table in DataGridView1 and narrows them by the criterion picked in
' ComboBox1. On load the Per_disease query fills the grid. Button1 empties the bound table, runs
' one of three filtered queries, then puts the column headers back through columgrid. Every query
' method uses the connection cnn and the form-level reader dr, and closes dr before returning.
' Clicking a cell copies that row's third column into Label2.
Imports System.Data.OleDb
Public Class Notify_HPer
    ''' <summary>
    ''' Shared by all four query methods; each closes it before returning, so no reader is still
    ''' open when the next query starts.
    ''' </summary>
    Dim dr As OleDb.OleDbDataReader
    Dim cmd As New OleDb.OleDbCommand
    Dim gSQL As String
    Private Sub Notify_HPer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Runs before setgrid because the queries use cnn.
        Call ConnectDb()
        Call setgrid()
        Call columgrid()
    End Sub
    Sub setgrid()

        Dim tb As New DataTable
        Dim cmd As New OleDbCommand

        ' Like '%%' matches any non-null Per_disease, so only rows where that field is null drop
        ' out.
        gSQL = "Select * From mHealt Where Per_disease Like '%%' "


        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader


            ' With no rows the DataSource is left untouched, so the grid keeps whatever table it
            ' had before.
            If dr.HasRows Then
                tb.Load(dr)
                DataGridView1.DataSource = tb
            End If
            dr.Close()
        End With

    End Sub
    Sub setgrid_pressure()

        Dim tb As New DataTable
        Dim cmd As New OleDbCommand

        ' Either reading alone qualifies a row: 125/90 is listed through DIA, while 130/85 is not,
        ' since 130 is not above 130.
        gSQL = "Select * From mHealt Where Per_pressure >130 or Per_pressure_dia >89 "


        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader


            If dr.HasRows Then
                tb.Load(dr)
                DataGridView1.DataSource = tb
            End If
            dr.Close()
        End With

    End Sub
    Sub setgrid_sugar()

        Dim tb As New DataTable
        Dim cmd As New OleDbCommand

        ' The bound is strict: a reading of 120 is left out and 121 is listed.
        gSQL = "Select * From mHealt Where Per_Sugar >120 "


        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader


            If dr.HasRows Then
                tb.Load(dr)
                DataGridView1.DataSource = tb
            End If
            dr.Close()
        End With

    End Sub
    Sub setgrid_disease()

        Dim tb As New DataTable
        Dim cmd As New OleDbCommand

        ' Same query as setgrid.
        gSQL = "Select * From mHealt Where Per_disease Like '%%' "


        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader


            If dr.HasRows Then
                tb.Load(dr)
                DataGridView1.DataSource = tb
            End If
            dr.Close()
        End With

    End Sub
    ''' <summary>
    ''' Indexes follow the column order returned by Select * from mHealt, so changing that table's
    ''' column order shifts these headers. While setgrid left the grid unbound there are no columns
    ''' to head.
    ''' </summary>
    Sub columgrid()
        ' Keeps the fixed indexes below, up to Columns(10), from going out of range.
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
        DataGridView1.Columns(8).Width = 200
        DataGridView1.Columns(9).HeaderText = "โรคประจำตัว"
        DataGridView1.Columns(9).Width = 200
        DataGridView1.Columns(10).HeaderText = "ประวัติการแพ้ยา / อาหาร"
        DataGridView1.Columns(10).Width = 200
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' A header click gives RowIndex -1, which Rows() would reject.
        If e.RowIndex >= 0 Then
            Label2.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
        End If
        ' Runs for header clicks as well, not only for data rows.
        rersume.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' DataSource is typed Object, so clear() is late-bound. On the DataTable set by the query
        ' methods it drops the rows but keeps the columns, so a query that finds nothing leaves an
        ' empty grid that still has headers.
        If DataGridView1.DataSource IsNot Nothing Then DataGridView1.DataSource.clear()
        ' There is no Exit Sub here, so after the message none of the three tests match and only
        ' columgrid runs.
        If ComboBox1.Text = "" Then
            MessageBox.Show("กรุณาเลือกเกณฑ์ในการจำแนก", "กรุณาเลือกข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
        If ComboBox1.Text = "โรคประจำตัว" Then setgrid_disease()
        If ComboBox1.Text = "ความดัน" Then setgrid_pressure()
        If ComboBox1.Text = "ปริมาณน้ำตาลในเลือด" Then setgrid_sugar()
        ' The new table brings new columns, which need their headers again.
        Call columgrid()
    End Sub
End Class
