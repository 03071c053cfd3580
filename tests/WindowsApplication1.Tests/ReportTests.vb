''' <summary>
''' Covers six report forms. Each opens with every row of its table in a report viewer, and a
''' criterion combo, a text box and a button filter the rows. The constructor empties every table
''' these reports read before each test. Search drives the filter controls, and ReportColumn reads
''' the rows back from the grid inside the viewer.
''' </summary>
Public Class ReportTests
    Implements IClassFixture(Of FreshDatabase), IDisposable

    Private ReadOnly Forms As WindowsApplication1.My.MyProject.MyForms = WindowsApplication1.My.MyProject.Forms
    ''' <summary>
    ''' This is the message every report shows when the search runs with no criterion selected.
    ''' </summary>
    Private Const NoCriterion As String = "กรุณาเลือกเกณฑ์ในการจำแนก"

    Public Sub New(ByVal database As FreshDatabase)
        For Each table As String In {"mPersonal", "mOfficer", "mRestaurant", "mDevice", "mHealt", "Res_Healt", "H_Res_Detail"}
            FreshDatabase.Execute("delete from " & table)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    ''' <summary>Picks a criterion (Nothing for none), types the value and clicks the search button.</summary>
    Private Function Search(ByVal form As Form, ByVal criterion As String, ByVal value As String) As List(Of String)
        ' Single throws unless the form holds exactly one ComboBox, TextBox and Button directly in
        ' its Controls.
        Dim combo As ComboBox = form.Controls.OfType(Of ComboBox)().Single()
        combo.SelectedItem = criterion
        ' The index is forced to -1 so that no criterion remains selected even after an earlier
        ' search picked one.
        If criterion Is Nothing Then combo.SelectedIndex = -1
        form.Controls.OfType(Of TextBox)().Single().Text = value
        ' The messages are returned so that a valid search can be asserted to show none.
        Return Answer(Sub() form.Controls.OfType(Of Button)().Single().PerformClick())
    End Function

    Private Sub Person(ByVal table As String, ByVal id As String, ByVal first As String, ByVal last As String)
        ' Binds the first three columns. The address parts "12", "3", "", "", ฯลฯ join with single
        ' spaces, so the two empty parts give "12 3   ในเมือง เมือง ขอนแก่น 40000" with three
        ' spaces.
        FreshDatabase.Execute("insert into " & table & " values (?, ?, ?, 'ชาย', '1/2/1980', 'อายุ 46 ปี', 'โสด', '0812345678', '12', '3', '', '', 'ในเมือง', 'เมือง', 'ขอนแก่น', '40000')", id, first, last)
    End Sub

    <Fact>
    Public Sub RePerShowsResidentsAndFindsOneById()
        Person("mPersonal", "P1", "อรุณ", "แสง")
        Person("mPersonal", "P2", "จันทร์", "ดวง")
        Forms.HomeMenu.Show()
        Forms.HomeMenu.bt_rpper.PerformClick()
        Dim viewer As Control = Forms.RePer.ReportViewer1
        Assert.Equal({"P1", "P2"}, ReportColumn(viewer, "ID_Per"))
        ' Fullnm joins the first and last names with one space.
        Assert.Equal("จันทร์ ดวง", ReportColumn(viewer, "Fullnm")(1))
        Assert.Equal("12 3   ในเมือง เมือง ขอนแก่น 40000", ReportColumn(viewer, "Addess")(1))
        Assert.Empty(Search(Forms.RePer, "รหัสประจำตัว", "P2"))
        Assert.Equal({"P2"}, ReportColumn(viewer, "ID_Per"))
        ' An unknown id leaves the viewer with no rows.
        Search(Forms.RePer, "รหัสประจำตัว", "P9")
        Assert.Empty(ReportColumn(viewer, "ID_Per"))
        ' With no criterion, the typed value is ignored and only the message appears.
        Assert.Equal({NoCriterion}, Search(Forms.RePer, Nothing, "P1"))
    End Sub

    <Fact>
    Public Sub RpoffShowsVolunteersAndFindsOneById()
        Person("mOfficer", "V1", "อาสา", "หนึ่ง")
        Person("mOfficer", "V2", "อาสา", "สอง")
        Forms.rpoff.Show()
        Dim viewer As Control = Forms.rpoff.ReportViewer1
        Assert.Equal({"อาสา หนึ่ง", "อาสา สอง"}, ReportColumn(viewer, "FullName"))
        Search(Forms.rpoff, "รหัสประจำตัว", "V2")
        Assert.Equal({"V2"}, ReportColumn(viewer, "ID_off"))
        Search(Forms.rpoff, "รหัสประจำตัว", "V9")
        Assert.Empty(ReportColumn(viewer, "ID_off"))
        Assert.Equal({NoCriterion}, Search(Forms.rpoff, Nothing, ""))
    End Sub

    <Fact>
    Public Sub RpResShowsRestaurantsAndFindsOneById()
        FreshDatabase.Execute("insert into mRestaurant values ('R1', 'ก', 'ข', 'ร้านหนึ่ง', '', '1', '2', '', '', '', '', '', '')")
        FreshDatabase.Execute("insert into mRestaurant values ('R2', 'ค', 'ง', 'ร้านสอง', '', '5', '6', '', '', '', '', '', '')")
        Forms.RpRes.Show()
        Dim viewer As Control = Forms.RpRes.ReportViewer1
        ' Fname joins the second and third columns with a space.
        Assert.Equal({"ก ข", "ค ง"}, ReportColumn(viewer, "Fname"))
        Search(Forms.RpRes, "รหัสประจำร้านอาหาร", "R2")
        Assert.Equal({"ร้านสอง"}, ReportColumn(viewer, "Name_Res"))
        Search(Forms.RpRes, "รหัสประจำร้านอาหาร", "R9")
        Assert.Empty(ReportColumn(viewer, "Name_Res"))
        Assert.Equal({NoCriterion}, Search(Forms.RpRes, Nothing, ""))
    End Sub

    <Fact>
    Public Sub RpDvShowsDevicesAndSearchesByIdNameAndType()
        FreshDatabase.Execute("insert into mDevice values ('D1', 'ผ้าพันแผล', '1', 5)")
        FreshDatabase.Execute("insert into mDevice values ('D2', 'ปรอทวัดไข้', '2', 3)")
        FreshDatabase.Execute("insert into mDevice values ('D3', 'สำลี', '1', 7)")
        Forms.RpDv.Show()
        Dim viewer As Control = Forms.RpDv.ReportViewer1
        Assert.Equal({"D1", "D2", "D3"}, ReportColumn(viewer, "ID_Device"))
        Search(Forms.RpDv, "รหัสประจำอุปกรณ์", "D2")
        Assert.Equal({"ปรอทวัดไข้"}, ReportColumn(viewer, "D_name"))
        Search(Forms.RpDv, "ชื่ออุปกรณ์", "สำลี")
        Assert.Equal({"D3"}, ReportColumn(viewer, "ID_Device"))
        Search(Forms.RpDv, "รหัสประเภทอุปกรณ์", "1")
        ' Searching type "1" matches both D1 and D3.
        Assert.Equal({"D1", "D3"}, ReportColumn(viewer, "ID_Device"))
        Search(Forms.RpDv, "ชื่ออุปกรณ์", "ไม่มี")
        Assert.Empty(ReportColumn(viewer, "ID_Device"))
        Assert.Equal({NoCriterion}, Search(Forms.RpDv, Nothing, ""))
    End Sub

    <Fact>
    Public Sub RpHPerShowsChecksAndSearchesByResidentDiseasePressureAndSugar()
        Const Check As String = "insert into mHealt values (?, '1/2/2026', ?, '60', '170', 'O', ?, ?, ?, ?, '')"
        FreshDatabase.Execute(Check, "1", "P1", 140, 85, 90, DBNull.Value)
        FreshDatabase.Execute(Check, "2", "P2", 120, 80, 130, "เบาหวาน")
        FreshDatabase.Execute(Check, "3", "P2", 125, 90, 95, DBNull.Value)
        Forms.RpH_Per.Show()
        Dim viewer As Control = Forms.RpH_Per.ReportViewer1
        Assert.Equal({"1", "2", "3"}, ReportColumn(viewer, "H_ID"))
        Search(Forms.RpH_Per, "รหัสประจำตัว", "P2")
        Assert.Equal({"2", "3"}, ReportColumn(viewer, "H_ID"))
        ' The disease criterion ignores the empty text and keeps only check 2, the one with a
        ' disease.
        Search(Forms.RpH_Per, "โรคประจำตัว", "")
        Assert.Equal({"2"}, ReportColumn(viewer, "H_ID"))
        Search(Forms.RpH_Per, "ความดัน", "")
        ' Pressure keeps 140/85 and 125/90 and drops 120/80, matching the notify screen's
        ' selection.
        Assert.Equal({"1", "3"}, ReportColumn(viewer, "H_ID"))
        Search(Forms.RpH_Per, "ปริมาณน้ำตาลในเลือด", "")
        ' Sugar keeps only the value 130; 90 and 95 are dropped.
        Assert.Equal({"2"}, ReportColumn(viewer, "H_ID"))
        Search(Forms.RpH_Per, "รหัสประจำตัว", "P9")
        Assert.Empty(ReportColumn(viewer, "H_ID"))
        Assert.Equal({NoCriterion}, Search(Forms.RpH_Per, Nothing, ""))
    End Sub

    <Fact>
    Public Sub RpHResShowsInspectionLinesAndSearchesByRestaurantRecordAndName()
        FreshDatabase.Execute("insert into mRestaurant values ('R1', 'ก', 'ข', 'ร้านหนึ่ง', '', '', '', '', '', '', '', '', '')")
        FreshDatabase.Execute("insert into mRestaurant values ('R2', 'ค', 'ง', 'ร้านสอง', '', '', '', '', '', '', '', '', '')")
        FreshDatabase.Execute("insert into Res_Healt values ('1', 'R1', '1/5/2026')")
        FreshDatabase.Execute("insert into H_Res_Detail values ('1', 1, 'สารฟอกขาว', '2')")
        FreshDatabase.Execute("insert into H_Res_Detail values ('1', 2, 'สารบอแรกซ์', '5')")
        FreshDatabase.Execute("insert into Res_Healt values ('2', 'R2', '1/6/2026')")
        FreshDatabase.Execute("insert into H_Res_Detail values ('2', 1, 'ยาฆ่าแมลง', '7')")
        Forms.RpH_res.Show()
        Dim viewer As Control = Forms.RpH_res.ReportViewer1
        ' The viewer has one row per detail line, three in all, with each restaurant's header
        ' fields repeated.
        Assert.Equal({"สารฟอกขาว", "สารบอแรกซ์", "ยาฆ่าแมลง"}, ReportColumn(viewer, "Degree_Type"))
        Search(Forms.RpH_res, "รหัสประจำร้านอาหาร", "R1")
        Assert.Equal({"2", "5"}, ReportColumn(viewer, "Degree"))
        Search(Forms.RpH_res, "เลขที่ประวัติ", "2")
        ' Record 2 belongs to R2, so its restaurant name is joined in.
        Assert.Equal({"ร้านสอง"}, ReportColumn(viewer, "Name_Res"))
        Search(Forms.RpH_res, "ชื่อร้านอาหาร", "ร้านหนึ่ง")
        ' Restaurant R1's record has two lines, so its record number appears twice.
        Assert.Equal({"1", "1"}, ReportColumn(viewer, "H_Res_ID"))
        Search(Forms.RpH_res, "ชื่อร้านอาหาร", "ไม่มี")
        Assert.Empty(ReportColumn(viewer, "H_Res_ID"))
        Assert.Equal({NoCriterion}, Search(Forms.RpH_res, Nothing, ""))
    End Sub
End Class
