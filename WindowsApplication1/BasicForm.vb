' A form that keeps three OleDb tables: people (mPersonal), restaurants (mRestaurant) and devices
' with their stock (mDevice). Each table has insert, update, delete and search handlers that copy
' between text boxes and query parameters. Every handler reuses the form-level command cmd, reader
' dr and SQL string gSQL on the connection cnn, so each one resets the command text and clears the
' parameters before it runs. The Load handler clears the inputs, fills the device-type combo and
' binds the mDevice grid, and each device change reloads that grid through setgrid_dv and
' columgrid. The age label is computed from the birth-date picker and saved as text with the
' person.
Imports System.Data.OleDb

Public Class BasicForm

    ''' <summary>
    ''' Shared reader for the search handlers and setgrid_dv; each opens it with ExecuteReader and
    ''' closes it before the handler ends, because the next query reuses the same command and
    ''' connection.
    ''' </summary>
    Dim dr As OleDbDataReader
    ''' <summary>
    ''' Shared command reused by every insert, update, delete and search on this form. Its
    ''' Parameters collection is cleared at the start of each use, so values from an earlier
    ''' statement never carry over.
    ''' </summary>
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' Holds the SQL text of the most recent statement. Each handler overwrites it just before
    ''' assigning it to CommandText.
    ''' </summary>
    Dim gSQL As String

    '############################################เคลียค่า################################################
    Public Sub cleanPer()
        ' Resets only the person text fields and the age label; the sex radio buttons and the
        ' dayp_born picker keep their values.
        txt_idper.Text = ""
        txt_fname.Text = ""
        txt_lname.Text = ""
        lbl_old.Text = ""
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

    ''' <summary>
    ''' Resets the restaurant fields, including the owner first and last names held in TextBox1 and
    ''' TextBox2.
    ''' </summary>
    Public Sub cleanRes()
        txtIdRes.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""
        txtNameRes.Text = ""
        Tele_Res.Text = ""
        Res_Num.Text = ""
        Res_sw.Text = ""
        Res_alley.Text = ""
        Res_Road.Text = ""
        Res_dis.Text = ""
        Res_cou.Text = ""
        Res_Pro.Text = ""
        Res_Post.Text = ""

    End Sub

    ''' <summary>
    ''' type_de is a bound combo, so setting its Text to empty clears the displayed text but leaves
    ''' the bound list in place.
    ''' </summary>
    Public Sub cleanDevi()
        id_device.Text = ""
        name_devi.Text = ""
        type_de.Text = ""
        qty_de.Text = ""
    End Sub
    '########################################################################################################################

    '######################################################ตารางแสดงข้อมูล################################################
    Private Sub setgrid_dv()

        ' These headers apply to whatever the grid showed before this call, and only when it has
        ' rows; the reload below replaces the source, and columgrid then sets the final headers.
        If (DGV_Devi.RowCount > 0) Then
            DGV_Devi.Columns.Item(0).HeaderText = "รหัสอุปกรณ์"
            DGV_Devi.Columns.Item(1).HeaderText = "ชื่ออุปกรณ์ / ยา"
            DGV_Devi.Columns.Item(1).Width = 300
            DGV_Devi.Columns.Item(2).HeaderText = "ประเภท"
            DGV_Devi.Columns.Item(3).HeaderText = "จำนวน"
        End If
        ' This local cmd hides the form-level one, so loading the grid leaves the shared command's
        ' text and parameters untouched. The form-level reader dr is still reused.
        Dim dt As New DataTable
        Dim cmd As New OleDbCommand

        gSQL = "Select * From mDevice"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            dr = .ExecuteReader
            ' When mDevice is empty the grid keeps its previous source, or stays unbound on the
            ' first load.
            If (dr.HasRows) Then
                dt.Load(dr)
                Me.DGV_Devi.DataSource = dt
                ' A new source brings new columns with the field names as headers.
                Call columgrid()
            End If
            dr.Close()
        End With

    End Sub
    '########################################################################################################################

    '####################################################BoxType############################################################
    Private Sub fillDVType()
        ' Binds the device-type combo to Type_Dv, showing Type_name and returning D_Type_No
        ' through SelectedValue. That value is what save_heat and edit_heat write into
        ' mDevice.D_Type_No.
        gSQL = "Select * From Type_Dv"
        Dim da As New OleDbDataAdapter(gSQL, cnn)
        Dim dt As New DataTable
        da.Fill(dt)
        With type_de
            .DataSource = dt
            .DisplayMember = dt.Columns.Item("Type_name").ColumnName
            .ValueMember = dt.Columns.Item("D_Type_No").ColumnName
        End With

    End Sub
    '########################################################################################################################

    Private Sub BasicForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs first, before the combo fill and the grid load that both query through cnn.
        Call AccDb.ConnectDb()
        Call cleanPer()
        Call cleanRes()
        Call cleanDevi()
        Call fillDVType()
        Call setgrid_dv()
        ' Sets the headers only when setgrid_dv bound a non-empty mDevice result.
        Call columgrid()
    End Sub
    '###############################################ปุ่มกลับไปเมนูหลัก#################################################
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Opens the main menu, clears all three groups of inputs, and closes this form.
        HomeMenu.Show()
        Call cleanPer()
        Call cleanRes()
        Call cleanDevi()
        Me.Close()
    End Sub
    '#################################################################################################################

    '##############################################ปุ่มแสดงผลแบบตาราง########################################################
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A person must be loaded, by search or by typing an ID, before their health-history grid
        ' opens.
        If txt_idper.Text = "" Then
            MessageBox.Show("กรุณาเลือกข้อมูลบุคคลที่ต้องการค้นประวัติ", "กรุณาเลือกข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            GridHealtPP.Show()
        End If
    End Sub
    ''' <summary>
    ''' Opens the person list form without any precondition.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        GridBasicPP.Show()
    End Sub
    ''' <summary>
    ''' Same guard as the person history button, keyed on the restaurant ID.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If txtIdRes.Text = "" Then
            MessageBox.Show("กรุณาเลือกข้อมูลบุคคลที่ต้องการค้นประวัติ", "กรุณาเลือกข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            GridHealtRes.Show()
        End If
    End Sub
    ''' <summary>
    ''' Opens the restaurant list form.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        GridRes.Show()
    End Sub

    ''' <summary>
    ''' Opens the import grid form.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        GridImport.Show()
    End Sub

    ''' <summary>
    ''' Opens the export grid form.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        GridExport.Show()
    End Sub

    ''' <summary>
    ''' Opens the office staff form.
    ''' </summary>
    Private Sub Bt_off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_off.Click
        Per_office.Show()
    End Sub
    '#################################################################################################################


    '###############################อายุ++++#########################################################################
    Public Sub dayp_born_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dayp_born.ValueChanged
        'สร้างตัวแปรเก็บค่าวันเกิด
        ' A 29 February birthday falls on 1 March in a year without that day.
        Dim datebirth As Date = New Date(Date.Today.Year, dayp_born.Value.Month, 1).AddDays(dayp_born.Value.Day - 1)

        'ตัวแปรเก็บค่าอายุ
        Dim Age_Year As Integer = Date.Today.Year - dayp_born.Value.Year
        ' May go negative, for example when the birth month is later in the year than the current
        ' month; the adjustment below corrects it.
        Dim Age_Month As Integer = Date.Today.Month - dayp_born.Value.Month
        ' May also go negative when today's day of the month is earlier than the birth day; that
        ' case is handled after the year correction.
        Dim Age_Day As Integer = Date.Today.Day - dayp_born.Value.Day

        'ถ้าวันเกิดของปีนี้ยังมาไม่ถึง ให้ลดปีลง 1 และเพิ่มเดือนอีก 12
        If (datebirth > Date.Today) Then
            ' Worked example: birth month 5 day 20, today month 3 day 10, years 24 apart. This
            ' year's birthday is still ahead, so Age_Year becomes 23 and Age_Month goes from -2 to
            ' 10. Age_Day is then 10 - 20 = -10.
            Age_Year -= 1
            Age_Month += 12

        End If
        'ถ้าวันในเดือนนี้ยังมาไม่ถึงวันเกิด ให้ลดเดือนลง 1 แล้วนับวันจากวันครบเดือนล่าสุด
        If (Age_Day < 0) Then
            ' Continuing the example, Age_Month drops to 9, and the day count restarts from the
            ' most recent monthly anniversary.
            Age_Month -= 1
            ' Adds the full years and months to the birth date, landing on the 20th of the
            ' previous month, and counts the days from there to today. That gives 19 when February
            ' has 29 days, so the label reads 23 years 9 months 19 days.
            Age_Day = (Date.Today - dayp_born.Value.Date.AddMonths(Age_Year * 12 + Age_Month)).Days
        End If

        'เอาค่าที่ได้ โชว์ใน label
        lbl_old.Text = String.Format("อายุ {0} ปี {1} เดือน {2} วัน", Age_Year.ToString(), Age_Month.ToString(), Age_Day.ToString())
    End Sub
    '########################################################################################################################

    '#########################################################ปุ่มเพิ่มข้อมูลบุคคล###############################################################
    Private Sub save_per_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_per.Click
        ' Stays empty when neither radio button is checked, and the empty string is saved as it
        ' is.
        Dim sex As String = ""
        If RBsex1.Checked Then
            sex = "ชาย"
        End If

        If RBsex2.Checked Then
            sex = "หญิง"
        End If

        ' Any exception from the insert is caught and shown with the duplicate-ID message. The
        ' fields are not cleared in that case, so the user can change the ID and save again.
        Try
            ' OleDb matches ? placeholders by position, not by name. The AddWithValue calls below
            ' must keep exactly this column order.
            Me.gSQL = "insert into mPersonal (ID_Per,F_name,L_name,sex,Day_born,Year_old,Status_Per,Tele_Num,H_Num,H_swine,H_alley,H_road,H_district,H_county,H_provine,H_Post) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?);"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                ' Removes parameters left on the shared command by an earlier handler; without
                ' this the insert would receive extra values.
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID_Per", txt_idper.Text)
                .Parameters.AddWithValue("@F_name", txt_fname.Text)
                .Parameters.AddWithValue("@L_name", txt_lname.Text)
                .Parameters.AddWithValue("@sex", sex)
                ' The picker's date is saved as a culture-formatted string. btnSearch_per later
                ' converts that string back into the picker.
                .Parameters.AddWithValue("@Day_born", CStr(dayp_born.Value))
                ' Stores the age label text exactly as shown, so the saved age is fixed at the
                ' time of saving.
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
            MessageBox.Show("บันทึกข้อมูลบุคคลสำเร็จ", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Fields are cleared only after a successful insert.
            Call cleanPer()

        Catch ex As Exception
            MessageBox.Show("มีรหัสข้อมูลนี้แล้วไม่สามารถเพิ่มข้อมูลได้", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    '#####################################################################################################################################

    '####################################################ปุ่มแก้ไขข้อมูลบุคคล#####################################################
    Private Sub edit_per_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_per.Click
        ' Same sex mapping as save_per, so the update writes the same two values, or an empty
        ' string.
        Dim sex As String = ""

        If RBsex1.Checked Then
            sex = "ชาย"
        End If

        If RBsex2.Checked Then
            sex = "หญิง"
        End If
        ' Every column except the key is rewritten. The key ID_Per is the final ? in the WHERE
        ' clause, so its parameter must be added last.
        gSQL = "update mPersonal set F_name = ?,"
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
        gSQL = gSQL & " Where ID_Per = ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            ' Added in the same order as the SET list; reordering these lines would write values
            ' into the wrong columns.
            .Parameters.AddWithValue("@F_name", txt_fname.Text)
            .Parameters.AddWithValue("@L_name", txt_lname.Text)
            .Parameters.AddWithValue("@sex", sex)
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
            ' Fills the WHERE placeholder. If txt_idper matches no row, no row is changed, but the
            ' success message still appears.
            .Parameters.AddWithValue("@ID_Per", txt_idper.Text)
            .ExecuteNonQuery()
        End With
        MessageBox.Show("แก้ไขรายการแล้ว", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Clears the form whether or not a row was updated.
        Call cleanPer()

    End Sub
    '########################################################################################################################

    '##########################################################ปุ่มค้นหาบุคคลที่จะเพิ่มประวัติสุขภาพ#########################################################
    Private Sub btnSearch_per_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch_per.Click
        ' Holds the stored sex text so the matching radio button can be selected.
        Dim sex As String
        'ค้นหาตาม idper
        If Cbstr1.Text = "เลขที่บัตรประจำตัว" Then
            ' Search by ID number, chosen by the exact text selected in Cbstr1. Any other choice
            ' matches neither branch, and nothing happens.
            gSQL = "select * From mPersonal Where ID_Per = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID_Per", txtSrt1.Text)
                dr = .ExecuteReader
            End With
            ' Moves to the first row; for a name search with several matches, only this first row
            ' is shown.
            dr.Read()

            ' HasRows reports whether the query returned anything. The Item reads below rely on
            ' the Read call above having positioned the reader on a row.
            If (dr.HasRows) Then
                txt_idper.Text = dr.Item("ID_Per").ToString
                txt_fname.Text = dr.Item("F_name").ToString
                txt_lname.Text = dr.Item("L_name").ToString

                sex = dr.Item("sex").ToString
                If (sex = "ชาย") Then
                    ' PerformClick on a radio button checks it, which unchecks the other button in
                    ' its group.
                    RBsex1.PerformClick()
                End If
                If (sex = "หญิง") Then
                    RBsex2.PerformClick()
                End If

                ' Assigns the stored date string to the picker, which converts it to a date. A
                ' changed value raises dayp_born_ValueChanged, which recomputes lbl_old as of
                ' today.
                dayp_born.Value = dr.Item("Day_born").ToString
                ' Runs after the picker assignment, so the age saved with the record replaces the
                ' one just recomputed.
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
            ' Closing here frees the shared command before the name branch below, or any later
            ' handler, executes it again.
            dr.Close()
        End If


        'ค้นหาตามชื่อ
        If Cbstr1.Text = "ชื่อจริง" Then
            ' Exact match on first name only, with no wildcard. Partial names return nothing.
            gSQL = "select * From mPersonal Where F_name = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@F_name", txtSrt1.Text)
                dr = .ExecuteReader
            End With
            ' Same positioning as the ID branch: only the first matching person fills the form.
            dr.Read()

            If (dr.HasRows) Then
                txt_idper.Text = dr.Item("ID_Per").ToString
                txt_fname.Text = dr.Item("F_name").ToString
                txt_lname.Text = dr.Item("L_name").ToString
                sex = dr.Item("sex").ToString
                If (sex = "ชาย") Then
                    RBsex1.PerformClick()
                End If
                If (sex = "หญิง") Then
                    RBsex2.PerformClick()
                End If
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

    '#######################################################ปุ่มลบข้อมูลที่เลือก###########################################################
    Private Sub del_per_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del_per.Click
        Dim Answer As Integer
        ' Asks for confirmation. MessageBox.Show returns a DialogResult, whose Yes value equals
        ' vbYes.
        Answer = MessageBox.Show("ต้องการลบข้อมูลหรือไม่", "แจ้งเตือน", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Answer = vbYes Then
            gSQL = "delete from mPersonal Where ID_Per = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                ' Deletes by whatever ID is currently in txt_idper, whether or not that record was
                ' loaded by a search.
                .Parameters.AddWithValue("@ID_Per", txt_idper.Text)
                .ExecuteNonQuery()
            End With

            MessageBox.Show("ลบข้อมูลแล้ว", "ลบข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Clears the person fields only after a confirmed delete.
            Call cleanPer()
        End If
    End Sub
    '######################################################################################################################################

    '################################################ปุ่มบันทึกข้อมูลร้านอาหาร######################################################
    Private Sub save_Res_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_Res.Click

        ' As with people, any exception from the insert shows the duplicate-ID message and keeps
        ' the inputs.
        Try
            ' Thirteen placeholders filled by position; the parameter lines below follow this
            ' column list.
            Me.gSQL = "insert into mRestaurant (ID_Res,Name_Per,Lname_Per,Name_Res,R_Telenumber,R_Num,R_swine,R_alley,R_road,R_distric,R_county,R_provice,R_post) values (?,?,?,?,?,?,?,?,?,?,?,?,?);"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                ' TextBox1 and TextBox2 carry the owner's first and last names into Name_Per and
                ' Lname_Per.
                .Parameters.AddWithValue("@ID_Res", txtIdRes.Text)
                .Parameters.AddWithValue("@Name_Per", TextBox1.Text)
                .Parameters.AddWithValue("@Lname_Per", TextBox2.Text)
                .Parameters.AddWithValue("@Name_Res", txtNameRes.Text)
                .Parameters.AddWithValue("@R_Telenumber", Tele_Res.Text)
                .Parameters.AddWithValue("@R_Num", Res_Num.Text)
                .Parameters.AddWithValue("@R_swine", Res_sw.Text)
                .Parameters.AddWithValue("@R_alley", Res_alley.Text)
                .Parameters.AddWithValue("@R_road", Res_Road.Text)
                .Parameters.AddWithValue("@R_distric", Res_dis.Text)
                .Parameters.AddWithValue("@R_county", Res_cou.Text)
                .Parameters.AddWithValue("@R_provice", Res_Pro.Text)
                .Parameters.AddWithValue("@R_post", Res_Post.Text)
                .ExecuteNonQuery()
            End With
            MessageBox.Show("บันทึกข้อมูลร้านอาหารสำเร็จ", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Fields are cleared only after a successful insert.
            Call cleanRes()

        Catch ex As Exception
            MessageBox.Show("มีรหัสข้อมูลนี้แล้วไม่สามารถเพิ่มข้อมูลได้", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    '############################################################################################################################

    '############################################################ปุ่มแก้ไขข้อมูลร้านอาหาร##################################################
    Private Sub edit_res_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_res.Click
        ' The SET order here differs from the insert order, because Name_Res comes first. The
        ' parameters below follow this order, with ID_Res last for the WHERE clause.
        gSQL = "update mRestaurant set Name_Res = ?,"
        gSQL = gSQL & "Name_Per = ?,"
        gSQL = gSQL & "Lname_Per = ?,"
        gSQL = gSQL & "R_Telenumber = ?,"
        gSQL = gSQL & "R_Num = ?,"
        gSQL = gSQL & "R_swine = ?,"
        gSQL = gSQL & "R_alley = ?,"
        gSQL = gSQL & "R_road = ?,"
        gSQL = gSQL & "R_distric = ?,"
        gSQL = gSQL & "R_county = ?,"
        gSQL = gSQL & "R_provice = ?,"
        gSQL = gSQL & "R_Post = ?"
        gSQL = gSQL & " Where ID_Res = ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            ' First parameter matches the first SET column, Name_Res, not the ID.
            .Parameters.AddWithValue("@Name_Res", txtNameRes.Text)
            .Parameters.AddWithValue("@Name_Per", TextBox1.Text)
            .Parameters.AddWithValue("@Lname_Per", TextBox2.Text)
            .Parameters.AddWithValue("@R_Telenumber", Tele_Res.Text)
            .Parameters.AddWithValue("@R_Num", Res_Num.Text)
            .Parameters.AddWithValue("@R_swine", Res_sw.Text)
            .Parameters.AddWithValue("@R_alley", Res_alley.Text)
            .Parameters.AddWithValue("@R_road", Res_Road.Text)
            .Parameters.AddWithValue("@R_distric", Res_dis.Text)
            .Parameters.AddWithValue("@R_county", Res_cou.Text)
            .Parameters.AddWithValue("@R_provice", Res_Pro.Text)
            .Parameters.AddWithValue("@R_Post", Res_Post.Text)
            ' Fills the WHERE placeholder. An ID that matches no row changes nothing, but the
            ' success message still shows.
            .Parameters.AddWithValue("@ID_Res", txtIdRes.Text)
            .ExecuteNonQuery()
        End With
        MessageBox.Show("แก้ไขรายการแล้ว", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Call cleanRes()

    End Sub
    '############################################################################################################################

    '###############################################ปุ่มลบข้อมูลร้านอาหาร########################################################
    Private Sub del_res_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del_res.Click
        Dim Answer As Integer
        Answer = MessageBox.Show("ต้องการลบข้อมูลหรือไม่", "แจ้งเตือน", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' vbYes and DialogResult.Yes share the value 6, so this compares the dialog result
        ' directly.
        If Answer = vbYes Then
            gSQL = "delete from mRestaurant Where ID_Res = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                ' Deletes by the ID currently in txtIdRes.
                .Parameters.AddWithValue("@ID_Res", txtIdRes.Text)
                .ExecuteNonQuery()
            End With

            MessageBox.Show("ลบข้อมูลแล้ว", "ลบข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Call cleanRes()
        End If
    End Sub
    '#############################################################################################################################

    '##################################################ปุ่มค้นหาข้อมูลร้านอาหารที่ตรงกับอักษร########################################
    Private Sub btnsRes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsRes.Click
        ' Only search by shop ID is handled; any other CbRes choice does nothing.
        If CbRes.Text = "เลขที่ประจำร้าน" Then
            gSQL = "select * From mRestaurant Where ID_Res = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID_Res", txtResstr.Text)
                dr = .ExecuteReader
            End With
            ' Positions the reader on the first row; ID_Res is expected to identify a single shop.
            dr.Read()

            If (dr.HasRows) Then
                txtIdRes.Text = dr.Item("ID_Res").ToString
                TextBox1.Text = dr.Item("Name_Per").ToString
                TextBox2.Text = dr.Item("Lname_Per").ToString
                txtNameRes.Text = dr.Item("Name_Res").ToString
                Tele_Res.Text = dr.Item("R_Telenumber").ToString
                Res_Num.Text = dr.Item("R_Num").ToString
                Res_sw.Text = dr.Item("R_swine").ToString
                Res_alley.Text = dr.Item("R_alley").ToString
                Res_Road.Text = dr.Item("R_road").ToString
                Res_dis.Text = dr.Item("R_distric").ToString
                Res_cou.Text = dr.Item("R_county").ToString
                Res_Pro.Text = dr.Item("R_provice").ToString
                Res_Post.Text = dr.Item("R_Post").ToString
            Else
                MessageBox.Show("ไม่พบข้อมูล")

            End If
            ' Closes the shared reader so the next command can run.
            dr.Close()
        End If

    End Sub
    '############################################################################################################################

    '########################################################ปุ่มบันทึกข้อมูลอุปกรณ์#######################################################
    Private Sub save_heat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_heat.Click

        Try
            ' Inserts a device; a failure, such as an existing ID_Device, is caught below with the
            ' duplicate-ID message.
            Me.gSQL = "insert into mDevice (ID_Device,D_Name,D_Type_No,Qty) values (?,?,?,?);"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID_Device", id_device.Text)
                .Parameters.AddWithValue("@D_Name", name_devi.Text)
                ' SelectedValue is the D_Type_No of the chosen Type_Dv row, not the displayed
                ' name.
                .Parameters.AddWithValue("@D_Type_No", type_de.SelectedValue)
                ' Qty is sent as the raw text box string, and the provider converts it to the
                ' column type.
                .Parameters.AddWithValue("@Qty", qty_de.Text)
                .ExecuteNonQuery()
            End With
            MessageBox.Show("บันทึกข้อมูลอุปกรณ์สำเร็จ", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Empties the bound DataTable before reloading. If mDevice is now empty, setgrid_dv
            ' keeps this source, so the grid shows no rows instead of the old ones. Before the first
            ' device the grid has no source yet.
            If DGV_Devi.DataSource IsNot Nothing Then DGV_Devi.DataSource.clear()
            ' Reloads the grid so the new device appears, with headers reset by columgrid.
            Call setgrid_dv()
            id_device.Text = ""
            name_devi.Text = ""
            ' Clears the combo text, then fillDVType rebinds the type list from Type_Dv.
            type_de.Text = ""
            Call fillDVType()
            qty_de.Text = ""

        Catch ex As Exception
            MessageBox.Show("มีรหัสข้อมูลนี้แล้วไม่สามารถเพิ่มข้อมูลได้", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    '############################################################################################################################

    '############################################ปุ่มค้นหาข้อมูลอุปกรณ์##############################################################
    Private Sub btnHeart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHeart.Click
        ' Search by device ID; the first matching row fills the device fields.
        If CbHeart.Text = "รหัสประจำอุปกรณ์" Then
            gSQL = "select * From mDevice Where ID_Device = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID_Device", txtHsea.Text)
                dr = .ExecuteReader
            End With
            dr.Read()

            If (dr.HasRows) Then
                id_device.Text = dr.Item("ID_Device").ToString
                name_devi.Text = dr.Item("D_Name").ToString
                ' Selects the combo item whose D_Type_No matches the stored type number.
                type_de.SelectedValue = dr.Item("D_Type_No").ToString
                qty_de.Text = dr.Item("Qty").ToString
            Else
                MessageBox.Show("ไม่พบข้อมูล")

            End If
            dr.Close()
        End If

        ' Search by exact device name; with duplicate names, only the first row is used.
        If CbHeart.Text = "ชื่อ" Then
            gSQL = "select * From mDevice Where D_Name = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@D_Name", txtHsea.Text)
                dr = .ExecuteReader
            End With
            dr.Read()

            If (dr.HasRows) Then
                id_device.Text = dr.Item("ID_Device").ToString
                name_devi.Text = dr.Item("D_Name").ToString
                type_de.SelectedValue = dr.Item("D_Type_No").ToString
                qty_de.Text = dr.Item("Qty").ToString
            Else
                MessageBox.Show("ไม่พบข้อมูล")

            End If
            dr.Close()
        End If
        ' The search box is cleared after every search, whether or not a match was found.
        txtHsea.Text = ""
    End Sub
    '############################################################################################################################

    '############################################ปุ่มลบข้อมูลอุปกรณ์##############################################################
    Private Sub del_heat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del_heat.Click
        Dim Answer As Integer
        Answer = MessageBox.Show("ต้องการลบข้อมูลหรือไม่", "แจ้งเตือน", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Deletes only after the user confirms.
        If Answer = vbYes Then
            gSQL = "delete from mDevice Where ID_Device = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                ' Deletes by the ID in id_device, which a search or a grid click fills.
                .Parameters.AddWithValue("@ID_Device", id_device.Text)
                .ExecuteNonQuery()
            End With

            MessageBox.Show("ลบข้อมูลแล้ว", "ลบข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Same reload sequence as after saving: empty the bound table, query mDevice again,
            ' then reset the inputs and rebind the type list.
            DGV_Devi.DataSource.clear()
            Call setgrid_dv()
            id_device.Text = ""
            name_devi.Text = ""
            type_de.Text = ""
            Call fillDVType()
            qty_de.Text = ""
        End If
    End Sub
    '############################################################################################################################

    '#########################################################ปุ่มแก้ไขอุปกรณ์######################################################
    Private Sub edit_heat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_heat.Click
        ' Three SET columns, then the key in WHERE. The parameters follow this order.
        gSQL = "update mDevice set D_Name = ?,"
        ' += on a String appends just as & does on the surrounding lines.
        gSQL += "D_Type_No = ?,"
        gSQL = gSQL & "Qty = ?"
        gSQL = gSQL & " Where ID_Device = ?"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@D_Name", name_devi.Text)
            ' The type is written as the selected D_Type_No value, which keeps the grid's type
            ' column numeric.
            .Parameters.AddWithValue("@D_Type_No", type_de.SelectedValue)
            .Parameters.AddWithValue("@Qty", qty_de.Text)
            ' Last parameter fills the WHERE ID_Device placeholder.
            .Parameters.AddWithValue("@ID_Device", id_device.Text)
            .ExecuteNonQuery()
        End With
        MessageBox.Show("แก้ไขรายการแล้ว", "เพิ่มข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Refreshes the grid so the edited quantity and type appear, then resets the device
        ' inputs.
        DGV_Devi.DataSource.clear()
        Call setgrid_dv()
        id_device.Text = ""
        name_devi.Text = ""
        type_de.Text = ""
        Call fillDVType()
        qty_de.Text = ""
    End Sub
    '############################################################################################################################

    Private Sub lbl_old_Click(sender As System.Object, e As System.EventArgs) Handles lbl_old.Click

    End Sub

    ''' <summary>
    ''' Copies a clicked grid row into the device fields, so it can then be edited or deleted.
    ''' </summary>
    Private Sub DGV_Devi_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Devi.CellContentClick
        ' A RowIndex of -1 is the header row, which has no data cells.
        If (e.RowIndex < 0) Then Exit Sub

        ' Reads cells by position, which relies on Select * in setgrid_dv returning ID, name, type
        ' and quantity in that order.
        Me.id_device.Text = Me.DGV_Devi.Rows(e.RowIndex).Cells(0).Value
        Me.name_devi.Text = Me.DGV_Devi.Rows(e.RowIndex).Cells(1).Value
        ' Cell 2 holds D_Type_No, which matches the combo's ValueMember, so setting SelectedValue
        ' selects the matching type.
        Me.type_de.SelectedValue = Me.DGV_Devi.Rows(e.RowIndex).Cells(2).Value
        Me.qty_de.Text = Me.DGV_Devi.Rows(e.RowIndex).Cells(3).Value
    End Sub
    '#########################################################################################################################
    Public Sub columgrid()
        ' Runs after each binding in setgrid_dv, so these headers replace any set there. An empty mDevice
        ' leaves the grid unbound with no columns, and this exit avoids an index-out-of-range error.
        If DGV_Devi.Columns.Count < 4 Then Exit Sub
        Me.DGV_Devi.Columns(0).HeaderText = "รหัสประจำอุปกรณ์"
        Me.DGV_Devi.Columns(1).HeaderText = "ชื่ออุปกรณ์"
        Me.DGV_Devi.Columns(2).HeaderText = "ประเภทอุปกรณ์"
        Me.DGV_Devi.Columns(3).HeaderText = "จำนวนคงเหลือ"
    End Sub

    ''' <summary>
    ''' Clear button for the person fields.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call cleanPer()
    End Sub

    ''' <summary>
    ''' Clear button for the restaurant fields.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Call cleanRes()
    End Sub

    ''' <summary>
    ''' Clear button for the device fields.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call cleanDevi()
    End Sub

    Private Sub type_de_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles type_de.SelectedIndexChanged

    End Sub

    Private Sub txt_idper_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_idper.TextChanged

    End Sub

    Private Sub Cbstr1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Cbstr1.SelectedIndexChanged

    End Sub
End Class
