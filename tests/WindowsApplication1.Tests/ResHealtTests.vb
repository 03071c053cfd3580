''' <summary>
''' Tests drive the restaurant inspection form through its buttons against the fixture database, and
''' check labels, dialog answers and stored rows. The constructor runs before each test. It empties
''' the five tables, resets the RHR counter and seeds restaurants R1 and R2 and officers V1 and V2.
''' Dispose calls DisposeForms. The first test saves an inspection through the form. The second
''' inserts inspection rows directly and checks that only the chosen restaurant's lines are listed.
''' </summary>
Public Class ResHealtTests
    Implements IClassFixture(Of FreshDatabase), IDisposable

    ''' <summary>
    ''' Forms gives the project's default form instances, so repeated uses of Forms.ResHealt within
    ''' a test reach the same open form.
    ''' </summary>
    Private ReadOnly Forms As WindowsApplication1.My.MyProject.MyForms = WindowsApplication1.My.MyProject.Forms
    ''' <summary>
    ''' The two placeholders take the restaurant id and name; the other columns are fixed or blank.
    ''' </summary>
    Private Const Restaurant As String = "insert into mRestaurant values (?, 'สมชาย', 'ใจดี', ?, '', '', '', '', '', '', '', '', '')"
    Private Const Officer As String = "insert into mOfficer values (?, ?, '', '', '', '', '', '', '', '', '', '', '', '', '', '')"

    Public Sub New(ByVal database As FreshDatabase)
        For Each table As String In {"mRestaurant", "mOfficer", "off_res", "Res_Healt", "H_Res_Detail"}
            FreshDatabase.Execute("delete from " & table)
        Next
        ' Resetting Run_No to 0 for RHR is what lets the first test expect 1 as the shown
        ' inspection number.
        FreshDatabase.Execute("update RunEx_Device set Run_No = 0 where Ex_No = 'RHR'")
        FreshDatabase.Execute(Restaurant, "R1", "ร้านหนึ่ง")
        FreshDatabase.Execute(Restaurant, "R2", "ร้านสอง")
        FreshDatabase.Execute(Officer, "V1", "อาสาหนึ่ง")
        FreshDatabase.Execute(Officer, "V2", "อาสาสอง")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    <Fact>
    Public Sub AnInspectionIsSavedWithItsLinesUnderTheNextNumber()
        Forms.HomeMenu.Show()
        Forms.HomeMenu.bt_reshealt.PerformClick()
        With Forms.ResHealt
            Assert.Equal("1", .lbl_no.Text)
            Assert.Equal({"อาสาหนึ่ง", "อาสาสอง"}, .ComboBox1.Items.Cast(Of DataRowView)().Select(Function(row) CStr(row("F_name"))))
            ' With no search option or text chosen, the search answers with its not-found message.
            Assert.Equal({"ไม่พบข้อมูล ตรวจสอบข้อมูลหรือตัวเลือกการค้นหาอีกครั้ง"}, Answer(Sub() .bts_res.PerformClick()))
            .cbs_res.Text = "ชื่อร้านอาหาร"
            .txts_res.Text = "ร้านสอง"
            .bts_res.PerformClick()
            Assert.Equal("R2", .lbl_idR.Text)
            .cbs_res.Text = "เลขประจำร้านอาหาร"
            .txts_res.Text = "R1"
            .bts_res.PerformClick()
            Assert.Equal("ร้านหนึ่ง", .lbl_nres.Text)

            ' Three lines are added and the third is then deleted, so only two reach H_Res_Detail,
            ' numbered 1 and 2.
            For Each line As String() In {({"สารฟอกขาว", "2"}), ({"สารบอแรกซ์", "5"}), ({"ยาฆ่าแมลง", "9"})}
                .cb_type.Text = line(0)
                .txt_per.Text = line(1)
                .bt_list.PerformClick()
            Next
            .lv_resH.Items(2).Selected = True
            .bt_del_list.PerformClick()
            ' Index 1 is the second officer, V2, which is later expected in off_res.
            .ComboBox1.SelectedIndex = 1
            Assert.Equal({"บันทึกรายการสำเร็จ"}, Answer(Sub() .bt_save.PerformClick()))
            ' After a successful save the number moves on to 2 and the restaurant and line list
            ' are cleared.
            Assert.Equal("2", .lbl_no.Text)
            Assert.Equal("", .lbl_idR.Text)
            Assert.Equal(0, .lv_resH.Items.Count)
        End With
        Assert.Equal({"1", "V2"}, FreshDatabase.Rows("select resH_id, off_id from off_res").Rows(0).ItemArray.Take(2).Select(Function(value) value.ToString()))
        Assert.Equal("R1", FreshDatabase.Rows("select ID_Res from Res_Healt where H_Res_ID = '1'").Rows(0)(0))
        Assert.Equal({"1 1 สารฟอกขาว 2", "1 2 สารบอแรกซ์ 5"}, FreshDatabase.Rows("select H_Res_ID || ' ' || No_Res || ' ' || Degree_Type || ' ' || Degree from H_Res_Detail order by No_Res").Rows.Cast(Of DataRow)().Select(Function(row) row(0).ToString()))

        ' A row under inspection number 2 already exists in off_res, so the next save is refused
        ' as a duplicate and the number stays at 2.
        FreshDatabase.Execute("insert into off_res values ('2', 'V1', '')")
        With Forms.ResHealt
            .Button20.PerformClick()
            ClickCell(Forms.GridRes.DataGridView1, 1)
            Assert.Equal("ร้านสอง", .lbl_nres.Text)
            Assert.Equal({"มีรหัสรายการนี้แล้วไม่สามารถเพิ่มได้"}, Answer(Sub() .bt_save.PerformClick()))
            Assert.Equal("2", .lbl_no.Text)
            .btclean.PerformClick()
            Assert.Equal("", .lbl_nres.Text)
            .Button7.PerformClick()
        End With
        Assert.True(Forms.HomeMenu.Visible)
    End Sub

    <Fact>
    Public Sub GridHealtResListsTheLinesOfTheChosenRestaurantOnly()
        ' R1 gets two lines and R2 gets one, so a listing that leaked other restaurants would show
        ' three rows.
        FreshDatabase.Execute("insert into Res_Healt values ('1', 'R1', '1/5/2026')")
        FreshDatabase.Execute("insert into H_Res_Detail values ('1', 1, 'สารฟอกขาว', '2')")
        FreshDatabase.Execute("insert into H_Res_Detail values ('1', 2, 'สารบอแรกซ์', '5')")
        FreshDatabase.Execute("insert into Res_Healt values ('2', 'R2', '1/6/2026')")
        FreshDatabase.Execute("insert into H_Res_Detail values ('2', 1, 'ยาฆ่าแมลง', '7')")
        Forms.BasicForm.Show()
        Forms.BasicForm.TabControl1.SelectedTab = Forms.BasicForm.TabPage2
        Assert.Equal({"กรุณาเลือกข้อมูลบุคคลที่ต้องการค้นประวัติ"}, Answer(Sub() Forms.BasicForm.Button11.PerformClick()))
        Forms.ResHealt.Show()
        Assert.Equal({"กรุณาเลือกข้อมูลร้านอาหารที่ต้องการค้นประวัติ"}, Answer(Sub() Forms.ResHealt.Button21.PerformClick()))
        ' Without a chosen restaurant, Button21 does not open the result grid.
        Assert.False(Forms.GridHealtRes.Visible)

        ' Button21 takes its restaurant from BasicForm.txtIdRes, not from the inspection form's
        ' own labels.
        Forms.BasicForm.txtIdRes.Text = "R1"
        Forms.ResHealt.Button21.PerformClick()
        With Forms.GridHealtRes.DataGridView1
            ' Columns 0, 3 and 4 hold the inspection number, contaminant type and degree, and only
            ' R1's two lines appear.
            Assert.Equal({"1", "1"}, Column(Forms.GridHealtRes.DataGridView1, 0))
            Assert.Equal({"สารฟอกขาว", "สารบอแรกซ์"}, Column(Forms.GridHealtRes.DataGridView1, 3))
            Assert.Equal({"2", "5"}, Column(Forms.GridHealtRes.DataGridView1, 4))
            Assert.Equal("ประเภทสารปนเปื้อน", .Columns(3).HeaderText)
        End With
    End Sub
End Class
