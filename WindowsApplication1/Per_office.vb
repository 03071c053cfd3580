''' <summary>
''' The village health volunteers (mOfficer), kept as BasicForm keeps the residents. ResHealt
''' offers them as inspectors and rpoff reports them.
''' </summary>
Public Class Per_office
    ''' <summary>
    ''' Shared reader, used by btnSearch_off_Click and by setgrid, which closes it after loading.
    ''' </summary>
    Dim dr As OleDb.OleDbDataReader
    ''' <summary>
    ''' Command shared by save, edit, delete and search; each clears its parameters first. setgrid
    ''' declares its own local cmd instead.
    ''' </summary>
    Dim cmd As New OleDb.OleDbCommand
    Dim gSQL As String

    '############################################เคลียค่า################################################
    Public Sub cleanOff()
        ' As in BasicForm.cleanPer, the sex buttons and the birth date picker keep their values.
        txt_idoff.Text = ""
        txt_fname.Text = ""
        txt_lname.Text = ""
        lbl_old.Text = ""
        ' lbl_old refills only when dayp_born's value changes.
        stat1.Text = ""
        tele_num.Text = ""
        txtHo.Text = ""
        txtsw.Text = ""
        txtalley.Text = ""
        txtRo.Text = ""
        txtdis.Text = ""
        txtcou.Text = ""
        txtprov.Text = ""
        txtPost.Text = ""
    End Sub
    '########################################################################################################################

    '######################################################ตารางแสดงข้อมูล################################################
    Sub setgrid()
        Dim dt As New DataTable
        ' This local command hides the cmd field, so loading the grid leaves the field's
        ' parameters untouched.
        Dim cmd As New OleDb.OleDbCommand
        gSQL = "Select * From mOfficer"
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
        ' Headers are assigned by position over the 16 columns of mOfficer. When setgrid found no
        ' rows the grid has no columns, and this exit avoids an index-out-of-range error.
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

    ''' <summary>Reloads the grid after a change; an emptied table keeps its source with no rows.</summary>
    Sub refreshgrid()
        ' The bound DataTable is emptied first. If the last volunteer was deleted, setgrid then
        ' binds nothing, and without this the deleted rows would stay visible.
        If DataGridView1.DataSource IsNot Nothing Then DataGridView1.DataSource.clear()
        Call setgrid()
        Call columgrid()
    End Sub
    '########################################################################################################################

    Private Sub Per_office_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must be open before setgrid queries mOfficer.
        Call ConnectDb()
        Call cleanOff()
        Call setgrid()
        Call columgrid()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call cleanOff()
    End Sub

    '###############################อายุ++++#########################################################################
    Public Sub dayp_born_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dayp_born.ValueChanged
        ' A 29 February birthday falls on 1 March in a year without that day.
        Dim datebirth As Date = New Date(Date.Today.Year, dayp_born.Value.Month, 1).AddDays(dayp_born.Value.Day - 1)
        ' These raw differences can be negative. For birth 20 Nov 1990 and today 5 Mar 2024 they
        ' are 34, −8 and −15.
        Dim Age_Year As Integer = Date.Today.Year - dayp_born.Value.Year
        Dim Age_Month As Integer = Date.Today.Month - dayp_born.Value.Month
        Dim Age_Day As Integer = Date.Today.Day - dayp_born.Value.Day

        'ถ้าวันเกิดของปีนี้ยังมาไม่ถึง ให้ลดปีลง 1 และเพิ่มเดือนอีก 12
        If (datebirth > Date.Today) Then
            Age_Year -= 1
            Age_Month += 12
        End If
        'ถ้าวันในเดือนนี้ยังมาไม่ถึงวันเกิด ให้ลดเดือนลง 1 แล้วนับวันจากวันครบเดือนล่าสุด
        If (Age_Day < 0) Then
            ' In the example the month becomes 3. The birth date plus 33×12+3 = 399 months is 20
            ' Feb 2024, and 5 Mar 2024 minus that is 14 days, giving 33 years, 3 months, 14 days.
            Age_Month -= 1
            Age_Day = (Date.Today - dayp_born.Value.Date.AddMonths(Age_Year * 12 + Age_Month)).Days
        End If

        ' save_off_Click and edit_off_Click store this text as Year_old, so the stored age is as
        ' of the day it was computed.
        lbl_old.Text = String.Format("อายุ {0} ปี {1} เดือน {2} วัน", Age_Year.ToString(), Age_Month.ToString(), Age_Day.ToString())
    End Sub
    '########################################################################################################################

    Private Function sexText() As String
        ' With neither button checked, an empty string is stored as sex.
        If RBsex1.Checked Then Return "ชาย"
        If RBsex2.Checked Then Return "หญิง"
        Return ""
    End Function

    '#########################################################ปุ่มเพิ่มข้อมูลอาสาสมัคร###############################################################
    Private Sub save_off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_off.Click
        Try
            ' Sixteen ? marks bound by position, so the AddWithValue order below must match this
            ' column list.
            Me.gSQL = "insert into mOfficer (ID_off,F_name,L_name,sex,Day_born,Year_old,Status_Per,Tele_Num,H_Num,H_swine,H_alley,H_road,H_district,H_county,H_provine,H_Post) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?);"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID_off", txt_idoff.Text)
                .Parameters.AddWithValue("@F_name", txt_fname.Text)
                .Parameters.AddWithValue("@L_name", txt_lname.Text)
                .Parameters.AddWithValue("@sex", sexText())
                ' The birth date is stored as text in the current culture. The search and the grid
                ' click assign that text back to dayp_born.Value, converting it to a Date.
                .Parameters.AddWithValue("@Day_born", CStr(dayp_born.Value))
                .Parameters.AddWithValue("@Year_old", lbl_old.Text)
                .Parameters.AddWithValue("@Status_Per", stat1.Text)
                .Parameters.AddWithValue("@Tele_Num", tele_num.Text)
                .Parameters.AddWithValue("@H_Num", txtHo.Text)
                .Parameters.AddWithValue("@H_swine", txtsw.Text)
                .Parameters.AddWithValue("@H_alley", txtalley.Text)
                .Parameters.AddWithValue("@H_road", txtRo.Text)
                .Parameters.AddWithValue("@H_district", txtdis.Text)
                .Parameters.AddWithValue("@H_county", txtcou.Text)
                .Parameters.AddWithValue("@H_provine", txtprov.Text)
                .Parameters.AddWithValue("@H_Post", txtPost.Text)
                .ExecuteNonQuery()
            End With
            MessageBox.Show("บันทึกข้อมูลอาสาสมัครสำเร็จ", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Call cleanOff()
            ' Clearing first also empties lbl_old. The refresh then shows the new row.
            Call refreshgrid()

        Catch ex As Exception
            ' As in BasicForm, the fields stay so the entry can be corrected and saved again.
            MessageBox.Show("มีรหัสข้อมูลนี้แล้วไม่สามารถเพิ่มข้อมูลได้", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    '#####################################################################################################################################

    '####################################################ปุ่มแก้ไขข้อมูลอาสาสมัคร#####################################################
    Private Sub edit_off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_off.Click
        ' ID_off is not updated; it only selects the row, and its ? comes last, so its parameter
        ' is added last.
        gSQL = "update mOfficer set F_name = ?,"
        gSQL = gSQL & "L_name = ?,"
        gSQL = gSQL & "sex = ?,"
        gSQL = gSQL & "Day_born = ?,"
        gSQL = gSQL & "Year_old = ?,"
        gSQL = gSQL & "Status_Per = ?,"
        gSQL = gSQL & "Tele_Num = ?,"
        gSQL = gSQL & "H_Num = ?,"
        gSQL = gSQL & "H_swine = ?,"
        gSQL = gSQL & "H_alley = ?,"
        gSQL = gSQL & "H_road = ?,"
        gSQL = gSQL & "H_district = ?,"
        gSQL = gSQL & "H_county = ?,"
        gSQL = gSQL & "H_provine = ?,"
        gSQL = gSQL & "H_Post = ?"
        gSQL = gSQL & " Where ID_off = ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@F_name", txt_fname.Text)
            .Parameters.AddWithValue("@L_name", txt_lname.Text)
            .Parameters.AddWithValue("@sex", sexText())
            .Parameters.AddWithValue("@Day_born", CStr(dayp_born.Value))
            .Parameters.AddWithValue("@Year_old", lbl_old.Text)
            .Parameters.AddWithValue("@Status_Per", stat1.Text)
            .Parameters.AddWithValue("@Tele_Num", tele_num.Text)
            .Parameters.AddWithValue("@H_Num", txtHo.Text)
            .Parameters.AddWithValue("@H_swine", txtsw.Text)
            .Parameters.AddWithValue("@H_alley", txtalley.Text)
            .Parameters.AddWithValue("@H_road", txtRo.Text)
            .Parameters.AddWithValue("@H_district", txtdis.Text)
            .Parameters.AddWithValue("@H_county", txtcou.Text)
            .Parameters.AddWithValue("@H_provine", txtprov.Text)
            .Parameters.AddWithValue("@H_Post", txtPost.Text)
            .Parameters.AddWithValue("@ID_off", txt_idoff.Text)
            ' An ID with no matching row changes nothing and raises no error, so the confirmation
            ' below still appears.
            .ExecuteNonQuery()
        End With
        MessageBox.Show("แก้ไขรายการแล้ว", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Call cleanOff()
        Call refreshgrid()
    End Sub
    '########################################################################################################################

    '#######################################################ปุ่มลบข้อมูลที่เลือก###########################################################
    Private Sub del_off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del_off.Click
        Dim Answer As Integer
        ' MessageBox.Show returns DialogResult.Yes, whose value equals vbYes.
        Answer = MessageBox.Show("ต้องการลบข้อมูลหรือไม่", "แจ้งเตือน", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Answer = vbYes Then
            ' The row deleted is the one whose ID is in txt_idoff, whether loaded by search, by
            ' grid click or typed.
            gSQL = "delete from mOfficer Where ID_off = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID_off", txt_idoff.Text)
                .ExecuteNonQuery()
            End With

            MessageBox.Show("ลบข้อมูลแล้ว", "ลบข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Call cleanOff()
            Call refreshgrid()
        End If
    End Sub
    '######################################################################################################################################

    '##########################################################ปุ่มค้นหาอาสาสมัคร#########################################################
    Private Sub btnSearch_off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch_off.Click
        ' Only this search choice runs a query; any other choice leaves the fields unchanged.
        If Cbstr1.Text = "เลขที่บัตรประจำตัว" Then
            gSQL = "select * From mOfficer Where ID_off = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID_off", txtSrt1.Text)
                dr = .ExecuteReader
            End With
            ' With no match, Read returns False and HasRows is False, so the else branch reports
            ' it.
            dr.Read()

            If (dr.HasRows) Then
                txt_idoff.Text = dr.Item("ID_off").ToString
                txt_fname.Text = dr.Item("F_name").ToString
                txt_lname.Text = dr.Item("L_name").ToString
                ' A sex value that is neither text leaves the radio buttons as they were.
                If (dr.Item("sex").ToString = "ชาย") Then RBsex1.PerformClick()
                If (dr.Item("sex").ToString = "หญิง") Then RBsex2.PerformClick()
                ' The stored text converts back to a Date here. A value that does not parse as a
                ' date raises an error.
                dayp_born.Value = dr.Item("Day_born").ToString
                lbl_old.Text = dr.Item("Year_old").ToString
                stat1.Text = dr.Item("Status_Per").ToString
                tele_num.Text = dr.Item("Tele_Num").ToString
                txtHo.Text = dr.Item("H_Num").ToString
                txtsw.Text = dr.Item("H_swine").ToString
                txtalley.Text = dr.Item("H_alley").ToString
                txtRo.Text = dr.Item("H_road").ToString
                txtdis.Text = dr.Item("H_district").ToString
                txtcou.Text = dr.Item("H_county").ToString
                txtprov.Text = dr.Item("H_provine").ToString
                txtPost.Text = dr.Item("H_Post").ToString
            Else
                MessageBox.Show("ไม่พบข้อมูล")
            End If
            dr.Close()
        End If
    End Sub
    '######################################################################################################################################

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' RowIndex is -1 for a header click, which has no volunteer to copy.
        If e.RowIndex < 0 Then Exit Sub
        ' Cell indices follow the column order labelled in columgrid.
        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        ' A null cell's Value is DBNull, whose ToString is an empty string, so empty fields load
        ' as blank text.
        txt_idoff.Text = row.Cells(0).Value.ToString
        txt_fname.Text = row.Cells(1).Value.ToString
        txt_lname.Text = row.Cells(2).Value.ToString
        If row.Cells(3).Value.ToString = "ชาย" Then RBsex1.PerformClick()
        If row.Cells(3).Value.ToString = "หญิง" Then RBsex2.PerformClick()
        ' The same text-to-Date conversion as in the search, using the date stored by
        ' save_off_Click.
        dayp_born.Value = row.Cells(4).Value.ToString
        lbl_old.Text = row.Cells(5).Value.ToString
        stat1.Text = row.Cells(6).Value.ToString
        tele_num.Text = row.Cells(7).Value.ToString
        txtHo.Text = row.Cells(8).Value.ToString
        txtsw.Text = row.Cells(9).Value.ToString
        txtalley.Text = row.Cells(10).Value.ToString
        txtRo.Text = row.Cells(11).Value.ToString
        txtdis.Text = row.Cells(12).Value.ToString
        txtcou.Text = row.Cells(13).Value.ToString
        txtprov.Text = row.Cells(14).Value.ToString
        txtPost.Text = row.Cells(15).Value.ToString
    End Sub
End Class
