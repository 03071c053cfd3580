' Records a dated entry that links a restaurant and an officer to a list of detail rows under one
' running number. On load it reads the next number from RunEx_Device, fills the officer combo from
' mOfficer and starts the clock. The user finds a restaurant by ID or name, adds rows to lv_resH,
' then saves. Saving writes header rows to off_res and Res_Healt and one H_Res_Detail row per list
' item, then stores the used number and reads the next one. Every query shares cmd, dr and gSQL,
' so each one resets the command text and parameters before it runs.
Imports System.Data.OleDb
Public Class ResHealt
    '-----------เรียกใช้ฟังก์ชั่นการใช้งาน----------------
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim gSQL As String


    '------------------ฟังก์ชั่นรัน-------------------------------
    Private Sub getdocno_HFH()
        ' Reads the RHR counter row, where Run_No holds the last number used, so the form shows
        ' one more than it.
        gSQL = "Select * From RunEx_Device where Ex_No = 'RHR'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            dr = .ExecuteReader
        End With
        dr.Read()
        If dr.HasRows = True Then

            ' If Run_No is 41, the label shows 42, and that becomes the document number for every
            ' row saved next.
            lbl_no.Text = dr("Run_No") + 1
        Else
            MessageBox.Show("ไม่พบขอ้มูลเลขที่การขาย กรุณาตรวจสอบ")
        End If
        dr.Close()
    End Sub

    Private Sub SaveDocNo_HFH()
        ' Writes the label's number back as the new last-used value, so a following getdocno_HFH
        ' shows one more, for example 42 stored and 43 shown.
        gSQL = "Update RunEx_Device Set Run_No = ?"
        gSQL += " Where Ex_No = 'RHR'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@Run_No", lbl_no.Text)
            .ExecuteNonQuery()
        End With
    End Sub

    '-------------------------ฟังก์ชั่นสำหรับการกดปุ่ม จะไปหน้าฟอร์มไหน-----------------
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        HomeMenu.Show() 'ให้ไปฟอร์ม Homemenu                    
        Me.Close()      'จะปิดฟอร์มนี้ทันที
    End Sub

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        GridRes.Show()
    End Sub

    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        ' The history view needs a restaurant ID in BasicForm's txtIdRes; when it is empty the
        ' handler stops before opening GridHealtRes.
        If BasicForm.txtIdRes.Text = "" Then
            MessageBox.Show("กรุณาเลือกข้อมูลร้านอาหารที่ต้องการค้นประวัติ", "กรุณาเลือกข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        GridHealtRes.Show()
    End Sub


    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Now is turned into text with the current culture's date and time format on each tick.
        Time_Res.Text = "วันที่และเวลาปัจจุบัน  " & Now
    End Sub

#Region "ฟังก์ชั่นการโหลดข้อมูล"
    Private Sub ResHealt_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' ConnectDb runs before the two loaders because both of them query through cnn.
        Call ConnectDb()
        getdocno_HFH()
        fillAd()
        Timer1.Start()
    End Sub

    Private Sub fillAd()
        Dim da As OleDbDataAdapter
        Dim dt As DataTable

        gSQL = "Select * From mOfficer"

        da = New OleDbDataAdapter(gSQL, cnn)
        dt = New DataTable

        da.Fill(dt)

        With ComboBox1
            .DataSource = dt
            ' The combo shows F_Name while SelectedValue returns ID_off, which bt_save stores as
            ' off_id.
            .DisplayMember = dt.Columns.Item("F_Name").ColumnName
            .ValueMember = dt.Columns.Item("ID_off").ColumnName
        End With
    End Sub
#End Region

#Region "ดึงข้อมูล"
    Private Sub bts_res_Click(sender As System.Object, e As System.EventArgs) Handles bts_res.Click
        ' The search mode is chosen by the combo's exact text, and any other text, empty included,
        ' goes to the message branch.
        If cbs_res.Text = "เลขประจำร้านอาหาร" Then
            gSQL = "select * From mRestaurant Where ID_Res = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@ID_Res", txts_res.Text)
                dr = .ExecuteReader
            End With
            dr.Read()
            ' Only the first matching row is used; with no match the labels keep their earlier
            ' values, but the search box is still cleared.
            If dr.HasRows = True Then
                Label11.Text = dr.Item("Name_Per").ToString
                Label13.Text = dr.Item("Lname_Per").ToString
                lbl_idR.Text = dr.Item("ID_Res").ToString
                lbl_nres.Text = dr.Item("Name_Res").ToString
            End If
            txts_res.Text = ""
            dr.Close()

        ElseIf cbs_res.Text = "ชื่อร้านอาหาร" Then
            gSQL = "select * From mRestaurant Where Name_Res = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@Name_Res", txts_res.Text)
                dr = .ExecuteReader
            End With
            dr.Read()
            If dr.HasRows = True Then
                Label11.Text = dr.Item("Name_Per").ToString
                Label13.Text = dr.Item("Lname_Per").ToString
                lbl_idR.Text = dr.Item("ID_Res").ToString
                lbl_nres.Text = dr.Item("Name_Res").ToString
            End If
            txts_res.Text = ""
            dr.Close()

        Else
            MessageBox.Show("ไม่พบข้อมูล ตรวจสอบข้อมูลหรือตัวเลือกการค้นหาอีกครั้ง")

        End If

    End Sub

#End Region

#Region "การเพิ่มรายการในตารางย่อย"
    Private Sub bt_list_Click(sender As System.Object, e As System.EventArgs) Handles bt_list.Click

        ' A row can be added only after a restaurant has been found and a running number is shown.
        If lbl_idR.Text = "" Or lbl_no.Text = "" Then
            Return
        End If


        ''เพิ่มรายการใน ListView
        With lv_resH
            ' Sub-item 0 is the running number, 1 the type and 2 the person text, and bt_save
            ' reads indexes 1 and 2 by position.
            .Items.Add(lbl_no.Text)
            .Items(.Items.Count - 1).SubItems.Add(cb_type.Text)
            .Items(.Items.Count - 1).SubItems.Add(txt_per.Text)

            cbs_res.Text = ""
            txt_per.Text = ""
        End With

    End Sub
#End Region

#Region "ลบรายการใน Listview"
    Private Sub bt_del_list_Click(sender As System.Object, e As System.EventArgs) Handles bt_del_list.Click

        ' Deletes every selected row, and the remaining rows keep their order because bt_save
        ' numbers lines only when saving.
        For Each lvitem As ListViewItem In lv_resH.SelectedItems
            lv_resH.Items.Remove(lvitem)
        Next

    End Sub
#End Region

#Region "การบันทึกรายการ"
    Private Sub bt_save_Click(sender As System.Object, e As System.EventArgs) Handles bt_save.Click
        Try
            'บันทึกส่วนหัว
            gSQL = "insert into off_res (resH_id,off_id,dateH) values (?,?,?);"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                ' OleDb binds ? placeholders by position, so the order of the AddWithValue calls
                ' must match the column list; the names are only labels.
                .Parameters.AddWithValue("@resH_id", lbl_no.Text)
                .Parameters.AddWithValue("@off_id", ComboBox1.SelectedValue)
                ' The picker value is sent as text in the current culture's format, and the same
                ' value goes to both header tables.
                .Parameters.AddWithValue("@dateH", CStr(dtime_hres.Value))
                .ExecuteNonQuery()
            End With


            gSQL = "insert into Res_Healt (H_Res_ID,ID_Res,S_Date) values (?,?,?);"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@H_Res_ID", lbl_no.Text)
                .Parameters.AddWithValue("@ID_Res", lbl_idR.Text)
                .Parameters.AddWithValue("@S_Date", CStr(dtime_hres.Value))
                .ExecuteNonQuery()
            End With

            'บันทึกส่วนย่อย
            Dim i As Integer
            ' One detail row is written per list item, so an empty list writes only the two header
            ' rows.
            For i = 0 To lv_resH.Items.Count - 1

                gSQL = "Insert into H_Res_Detail values("
                gSQL = gSQL & "?,"
                gSQL = gSQL & "?,"
                gSQL = gSQL & "?,"
                gSQL = gSQL & "?)"

                With cmd
                    .CommandType = CommandType.Text
                    .CommandText = gSQL
                    .Connection = cnn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@p1", lbl_no.Text)
                    ' Line numbers start at 1 and follow list position, so the third row is saved
                    ' as "3".
                    .Parameters.AddWithValue("@p2", CStr(i + 1))
                    .Parameters.AddWithValue("@p3", lv_resH.Items(i).SubItems(1).Text)
                    .Parameters.AddWithValue("@p4", lv_resH.Items(i).SubItems(2).Text)
                    .ExecuteNonQuery()
                End With
            Next
            MessageBox.Show("บันทึกรายการสำเร็จ")
            ' The counter is stored only after every insert has succeeded, then read again to show
            ' the next number.
            SaveDocNo_HFH()
            getdocno_HFH()
            lbl_idR.Text = ""
            lbl_nres.Text = ""
            txts_res.Text = ""
            cbs_res.Text = ""
            txt_per.Text = ""
            Label11.Text = ""
            Label13.Text = ""
            lv_resH.Items.Clear()
        Catch ex As Exception
            ' Any exception from the block lands here, the counter is not advanced and the form
            ' keeps its entries.
            MessageBox.Show("มีรหัสรายการนี้แล้วไม่สามารถเพิ่มได้")

        End Try

    End Sub
#End Region

#Region "เมนูเพื่อล้างข้อมูล"
    Private Sub btclean_Click(sender As System.Object, e As System.EventArgs) Handles btclean.Click
        ' Clears the search fields and the list but keeps lbl_no and the officer choice, so the
        ' current number is used for the next save.
        lbl_idR.Text = ""
        lbl_nres.Text = ""
        txts_res.Text = ""
        cbs_res.Text = ""
        txt_per.Text = ""
        Label11.Text = ""
        Label13.Text = ""
        lv_resH.Items.Clear()
    End Sub
#End Region

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
