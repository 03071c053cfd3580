''' <summary>
''' Drives the application's forms through My.Forms by typing into controls, clicking buttons and
''' grid rows, and then checking control text, grid columns and database rows for residents,
''' restaurants, devices and volunteers. xUnit creates one FreshDatabase for the whole class but a
''' new instance of this class for each test. The constructor therefore empties the four tables
''' mPersonal, mRestaurant, mDevice and mOfficer before every test, and Dispose hands over to
''' DisposeForms after it. Each click whose message boxes matter runs inside Answer, and its result
''' is compared with the expected message texts in the order shown. DialogResult.Yes is passed where
''' the form asks for confirmation before deleting.
''' </summary>
Public Class BasicFormTests
    Implements IClassFixture(Of FreshDatabase), IDisposable

    Private ReadOnly Forms As WindowsApplication1.My.MyProject.MyForms = WindowsApplication1.My.MyProject.Forms
    ''' <summary>
    ''' This is the message each of the four save buttons tested here shows when the typed ID
    ''' already exists.
    ''' </summary>
    Private Const DuplicateId As String = "มีรหัสข้อมูลนี้แล้วไม่สามารถเพิ่มข้อมูลได้"

    Public Sub New(ByVal database As FreshDatabase)
        ' Only these four tables are emptied. Rows of other tables are left as they are, such as
        ' the device types the devices test expects to find.
        For Each table As String In {"mPersonal", "mRestaurant", "mDevice", "mOfficer"}
            FreshDatabase.Execute("delete from " & table)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    ''' <summary>
    ''' Sets every resident field that the tests fill in before a save. Setting dayp_born also
    ''' updates lbl_old, which the first test checks starts with the age prefix.
    ''' </summary>
    Private Sub Resident(ByVal id As String, ByVal name As String, ByVal born As Date)
        With Forms.BasicForm
            .txt_idper.Text = id
            .txt_fname.Text = name
            .txt_lname.Text = "ใจดี"
            .RBsex2.Checked = True
            .dayp_born.Value = born
            .stat1.Text = "โสด"
            .txtprov.Text = "เชียงใหม่"
        End With
    End Sub

    <Fact>
    Public Sub ResidentsAreSavedFoundEditedAndDeleted()
        Forms.BasicForm.Show()
        With Forms.BasicForm
            Resident("1101", "สมหญิง", New Date(1990, 3, 5))
            Assert.StartsWith("อายุ ", .lbl_old.Text)
            ' A successful save shows a single message and clears the ID box, ready for the next
            ' entry.
            Assert.Equal({"บันทึกข้อมูลบุคคลสำเร็จ"}, Answer(Sub() .save_per.PerformClick()))
            Assert.Equal("", .txt_idper.Text)
            Resident("1102", "มาลี", New Date(1985, 1, 2))
            Answer(Sub() .save_per.PerformClick())
            Resident("1102", "ซ้ำ", New Date(1985, 1, 2))
            ' A refused duplicate leaves the typed fields in place, so the first name still shows
            ' the rejected text.
            Assert.Equal({DuplicateId}, Answer(Sub() .save_per.PerformClick()))
            Assert.Equal("ซ้ำ", .txt_fname.Text)

            .Cbstr1.Text = "ชื่อจริง"
            .txtSrt1.Text = "สมหญิง"
            ' A successful search shows no message and loads the whole row back, including the
            ' birth date and the sex radio button.
            Assert.Empty(Answer(Sub() .btnSearch_per.PerformClick()))
            Assert.Equal("1101", .txt_idper.Text)
            Assert.Equal(New Date(1990, 3, 5), .dayp_born.Value.Date)
            Assert.True(.RBsex2.Checked)
            .txtprov.Text = "ลำพูน"
            Assert.Equal({"แก้ไขรายการแล้ว"}, Answer(Sub() .edit_per.PerformClick()))
            ' Reading mPersonal directly proves that the edit reached the database, not just the
            ' form.
            Assert.Equal("ลำพูน", FreshDatabase.Rows("select H_provine from mPersonal where ID_Per = '1101'").Rows(0)(0))

            .Cbstr1.Text = "เลขที่บัตรประจำตัว"
            .txtSrt1.Text = "1102"
            Answer(Sub() .btnSearch_per.PerformClick())
            Assert.Equal("มาลี", .txt_fname.Text)
            ' Delete asks first; answering Yes yields the question and then the confirmation, two
            ' messages in that order.
            Assert.Equal({"ต้องการลบข้อมูลหรือไม่", "ลบข้อมูลแล้ว"}, Answer(Sub() .del_per.PerformClick(), DialogResult.Yes))
            .txtSrt1.Text = "1102"
            Assert.Equal({"ไม่พบข้อมูล"}, Answer(Sub() .btnSearch_per.PerformClick()))
            ' After one of the two residents is deleted, exactly one row must remain.
            Assert.Equal(1, FreshDatabase.Rows("select * from mPersonal").Rows.Count)

            .txt_idper.Text = "x"
            ' Button1 clears the form. Button2 with no resident selected shows a prompt instead of
            ' opening anything.
            .Button1.PerformClick()
            Assert.Equal("", .txt_idper.Text)
            Assert.Equal({"กรุณาเลือกข้อมูลบุคคลที่ต้องการค้นประวัติ"}, Answer(Sub() .Button2.PerformClick()))
        End With
    End Sub

    <Fact>
    Public Sub AgeIsWholeYearsMonthsAndDaysUpToToday()
        Forms.BasicForm.Show()
        ' Bt_off opens Per_office, so both forms exist for the loop below, and both must compute
        ' ages by the same rule.
        Forms.BasicForm.Bt_off.PerformClick()
        ' Forty consecutive birth days, thirty years back, cross at least one month boundary,
        ' which exercises month and day carries. A leap-day birth is added as well.
        Dim births As New List(Of Date)(Enumerable.Range(0, 40).Select(Function(days) Date.Today.AddYears(-30).AddDays(-days)))
        births.Add(New Date(2020, 2, 29))
        For Each born As Date In births
            For Each form As Form In New Form() {Forms.BasicForm, Forms.Per_office}
                Dim picker As DateTimePicker = form.Controls.Find("dayp_born", True).Single()
                picker.Value = born
                ' The label is split on spaces, and the words at positions 1, 3 and 5 are read as
                ' years, months and days. For example, if those words are 30, 1 and 4, then months
                ' = 30*12+1 = 361. The birth date plus 361 months plus 4 days must equal today,
                ' and 362 months must already pass today.
                Dim parts() As String = form.Controls.Find("lbl_old", True).Single().Text.Split(" "c)
                Dim months As Integer = CInt(parts(1)) * 12 + CInt(parts(3))
                Assert.InRange(CInt(parts(3)), 0, 11)
                Assert.InRange(CInt(parts(5)), 0, 30)
                Assert.Equal(Date.Today, born.AddMonths(months).AddDays(CInt(parts(5))))
                Assert.True(born.AddMonths(months + 1) > Date.Today, born.ToString())
            Next
        Next
    End Sub

    <Fact>
    Public Sub RestaurantsAreSavedFoundEditedAndDeleted()
        Forms.BasicForm.Show()
        With Forms.BasicForm
            ' Restaurant controls sit on the second tab, which is selected before typing.
            .TabControl1.SelectedTab = .TabPage2
            For Each id As String In {"R1", "R2"}
                .txtIdRes.Text = id
                .txtNameRes.Text = "ร้าน " & id
                .TextBox1.Text = "สมชาย"
                Assert.Equal({"บันทึกข้อมูลร้านอาหารสำเร็จ"}, Answer(Sub() .save_Res.PerformClick()))
            Next
            .txtIdRes.Text = "R1"
            Assert.Equal({DuplicateId}, Answer(Sub() .save_Res.PerformClick()))

            .CbRes.Text = "เลขที่ประจำร้าน"
            .txtResstr.Text = "R2"
            Answer(Sub() .btnsRes.PerformClick())
            Assert.Equal("ร้าน R2", .txtNameRes.Text)
            .Res_Pro.Text = "น่าน"
            Answer(Sub() .edit_res.PerformClick())
            Assert.Equal("น่าน", FreshDatabase.Rows("select R_provice from mRestaurant where ID_Res = 'R2'").Rows(0)(0))
            ' Editing a restaurant clears the form afterwards, as the empty ID box shows.
            Assert.Equal("", .txtIdRes.Text)

            .txtIdRes.Text = "R1"
            Answer(Sub() .del_res.PerformClick(), DialogResult.Yes)
            .txtResstr.Text = "R1"
            Assert.Equal({"ไม่พบข้อมูล"}, Answer(Sub() .btnsRes.PerformClick()))
            .txtNameRes.Text = "x"
            ' Button4 clears the restaurant fields.
            .Button4.PerformClick()
            Assert.Equal("", .txtNameRes.Text)
        End With
    End Sub

    <Fact>
    Public Sub DevicesOpenOnAnEmptyTableAndAreSavedListedFoundEditedAndDeleted()
        Forms.BasicForm.Show()
        With Forms.BasicForm
            Assert.True(.Visible)
            .TabControl1.SelectedTab = .TabPage3
            ' The device types come from a table the constructor does not empty. Index 2 is the
            ' third type, whose value is stored as "3" in grid column 2.
            Assert.Equal({"เครื่องมือปฐมพยาบาล", "เครื่องมือตรวจ", "ยารักษา"}, .type_de.Items.Cast(Of DataRowView)().Select(Function(row) CStr(row("Type_name"))))
            For Each id As String In {"D1", "D2"}
                .id_device.Text = id
                .name_devi.Text = "ผ้าพันแผล " & id
                .type_de.SelectedIndex = 2
                .qty_de.Text = "5"
                Assert.Equal({"บันทึกข้อมูลอุปกรณ์สำเร็จ"}, Answer(Sub() .save_heat.PerformClick()))
            Next
            Assert.Equal({"D1", "D2"}, Column(.DGV_Devi, 0))
            Assert.Equal("3", Column(.DGV_Devi, 2)(0))
            .id_device.Text = "D1"
            Assert.Equal({DuplicateId}, Answer(Sub() .save_heat.PerformClick()))

            ' Clicking grid row 1 loads D2 into the form, including its type as SelectedValue.
            ClickCell(.DGV_Devi, 1)
            Assert.Equal("ผ้าพันแผล D2", .name_devi.Text)
            Assert.Equal("3", .type_de.SelectedValue)
            .qty_de.Text = "9"
            .type_de.SelectedIndex = 0
            Answer(Sub() .edit_heat.PerformClick())
            ' Column 3 holds the quantity. Only D2 changed, from 5 to 9.
            Assert.Equal({"5", "9"}, Column(.DGV_Devi, 3))

            .CbHeart.Text = "ชื่อ"
            .txtHsea.Text = "ผ้าพันแผล D1"
            Answer(Sub() .btnHeart.PerformClick())
            Assert.Equal("D1", .id_device.Text)
            ' Searching by name reloads D1 with its original type, unaffected by the edit made to
            ' D2.
            Assert.Equal("3", .type_de.SelectedValue)
            Answer(Sub() .del_heat.PerformClick(), DialogResult.Yes)
            Assert.Equal({"D2"}, Column(.DGV_Devi, 0))
            .CbHeart.Text = "รหัสประจำอุปกรณ์"
            .txtHsea.Text = "D1"
            Assert.Equal({"ไม่พบข้อมูล"}, Answer(Sub() .btnHeart.PerformClick()))
        End With
    End Sub

    <Fact>
    Public Sub GridBasicPPRowClickFillsBasicFormAndHealtForm()
        ' The statement supplies all sixteen columns of mPersonal positionally. The five ?
        ' placeholders are ID, first name, last name, sex and province, in that order.
        Const Row As String = "insert into mPersonal values (?, ?, ?, ?, '', 'อายุ 30 ปี', '', '', '', '', NULL, NULL, '', '', ?, '')"
        FreshDatabase.Execute(Row, "P1", "อรุณ", "แสง", "ชาย", "ตาก")
        FreshDatabase.Execute(Row, "P2", "จันทร์", "ดวง", "หญิง", "แพร่")
        Forms.BasicForm.Show()
        ' Button3 opens GridBasicPP. Clicking its second row must push P2 into both BasicForm and
        ' HealtForm.
        Forms.BasicForm.Button3.PerformClick()
        With Forms.GridBasicPP
            Assert.Equal("รหัสประจำตัว", .DataGridView1.Columns(0).HeaderText)
            ClickCell(.DataGridView1, 1)
        End With
        Assert.Equal("P2", Forms.BasicForm.txt_idper.Text)
        Assert.True(Forms.BasicForm.RBsex2.Checked)
        Assert.Equal("แพร่", Forms.BasicForm.txtprov.Text)
        ' A column stored as an empty string comes back as empty text, not as an error.
        Assert.Equal("", Forms.BasicForm.txtalley.Text)
        Assert.Equal("P2", Forms.HealtForm.lb_idper.Text)
        Assert.Equal("จันทร์", Forms.HealtForm.lbf_name.Text)
        Assert.Equal("ดวง", Forms.HealtForm.lbl_name.Text)
    End Sub

    <Fact>
    Public Sub GridResRowClickFillsBasicFormAndResHealt()
        ' There are thirteen positional columns, with the postal code last. The restaurants' two
        ' NULL columns must not break the row click.
        Const Row As String = "insert into mRestaurant values (?, ?, ?, ?, '', '', NULL, NULL, '', '', '', '', ?)"
        FreshDatabase.Execute(Row, "R1", "ก", "ข", "ร้านหนึ่ง", "50000")
        FreshDatabase.Execute(Row, "R2", "ค", "ง", "ร้านสอง", "52000")
        Forms.BasicForm.Show()
        Forms.BasicForm.TabControl1.SelectedTab = Forms.BasicForm.TabPage2
        ' Button9 opens GridRes. Clicking row 0 fills both BasicForm and ResHealt with R1.
        Forms.BasicForm.Button9.PerformClick()
        ClickCell(Forms.GridRes.DataGridView1, 0)
        Assert.Equal("R1", Forms.BasicForm.txtIdRes.Text)
        Assert.Equal("ร้านหนึ่ง", Forms.BasicForm.txtNameRes.Text)
        Assert.Equal("50000", Forms.BasicForm.Res_Post.Text)
        Assert.Equal("", Forms.BasicForm.Res_alley.Text)
        Assert.Equal("R1", Forms.ResHealt.lbl_idR.Text)
        Assert.Equal("ก", Forms.ResHealt.Label11.Text)
        Assert.Equal("ข", Forms.ResHealt.Label13.Text)
        Assert.Equal("ร้านหนึ่ง", Forms.ResHealt.lbl_nres.Text)
    End Sub

    <Fact>
    Public Sub VolunteersAreSavedListedFoundEditedAndDeleted()
        Forms.BasicForm.Show()
        Forms.BasicForm.Bt_off.PerformClick()
        With Forms.Per_office
            For Each id As String In {"V1", "V2"}
                .txt_idoff.Text = id
                .txt_fname.Text = "อาสา " & id
                .RBsex1.Checked = True
                .dayp_born.Value = New Date(1970, 6, 1)
                Assert.Equal({"บันทึกข้อมูลอาสาสมัครสำเร็จ"}, Answer(Sub() .save_off.PerformClick()))
            Next
            Assert.Equal({"V1", "V2"}, Column(.DataGridView1, 0))
            .txt_idoff.Text = "V1"
            Assert.Equal({DuplicateId}, Answer(Sub() .save_off.PerformClick()))

            ClickCell(.DataGridView1, 1)
            Assert.Equal("อาสา V2", .txt_fname.Text)
            Assert.Equal(New Date(1970, 6, 1), .dayp_born.Value.Date)
            .txtprov.Text = "ยโสธร"
            Answer(Sub() .edit_off.PerformClick())
            ' The grid refreshes after the edit. Column 14 holds the province, and row 1 is V2.
            Assert.Equal("ยโสธร", Column(.DataGridView1, 14)(1))

            .Cbstr1.Text = "เลขที่บัตรประจำตัว"
            .txtSrt1.Text = "V1"
            Answer(Sub() .btnSearch_off.PerformClick())
            Assert.Equal("อาสา V1", .txt_fname.Text)
            Answer(Sub() .del_off.PerformClick(), DialogResult.Yes)
            Assert.Equal({"V2"}, Column(.DataGridView1, 0))
            .txtSrt1.Text = "V1"
            Assert.Equal({"ไม่พบข้อมูล"}, Answer(Sub() .btnSearch_off.PerformClick()))
            ' Button7 hides Per_office, which the final check confirms through Visible.
            .Button7.PerformClick()
            Assert.False(.Visible)
        End With
    End Sub
End Class
