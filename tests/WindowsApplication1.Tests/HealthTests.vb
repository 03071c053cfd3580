''' <summary>
''' Drives the health-check screens through the program's default form instances against a fresh
''' database shared by the class, and checks both what the forms show and what lands in mHealt. The
''' constructor runs before every test: it empties mPersonal and mHealt and seeds two residents, so
''' each test starts with the same two people and no checks. Dispose then tears down every default
''' form, so labels that one form filled into another do not leak into the next test. Message boxes
''' are answered through Answer, grid clicks are simulated with ClickCell, and results are read back
''' from grid columns or through FreshDatabase.Rows.
''' </summary>
Public Class HealthTests
    Implements IClassFixture(Of FreshDatabase), IDisposable

    Private ReadOnly Forms As WindowsApplication1.My.MyProject.MyForms = WindowsApplication1.My.MyProject.Forms
    ''' <summary>
    ''' Binds id, first name and last name in that order, and fills every other column with a
    ''' constant.
    ''' </summary>
    Private Const Resident As String = "insert into mPersonal values (?, ?, ?, 'ชาย', '', '', '', '', '', '', '', '', '', '', '', '')"
    ''' <summary>
    ''' Binds the check number and the resident id, then four values. The tests pass two pressure
    ''' readings, a sugar reading and a disease text that may be DBNull.
    ''' </summary>
    Private Const Check As String = "insert into mHealt values (?, '1/2/2026', ?, '60', '170', 'O', ?, ?, ?, ?, '')"

    ''' <summary>
    ''' The fixture is built once per class, but this constructor runs per test, so these deletes
    ''' are what isolate the tests. The parameter itself is not used.
    ''' </summary>
    Public Sub New(ByVal database As FreshDatabase)
        For Each table As String In {"mPersonal", "mHealt"}
            FreshDatabase.Execute("delete from " & table)
        Next
        ' The insertion order puts P1 at grid row 0 and P2 at row 1, and the ClickCell indices
        ' below rely on that.
        FreshDatabase.Execute(Resident, "P1", "สมศักดิ์", "ดีใจ")
        FreshDatabase.Execute(Resident, "P2", "สมพร", "สุขใจ")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    <Fact>
    Public Sub HealtFormRecordsNumberedChecksOfTheChosenResident()
        Forms.HomeMenu.Show()
        ' With mHealt empty, the next check number shown is 1.
        Forms.HomeMenu.bt_healt.PerformClick()
        With Forms.HealtForm
            Assert.False(Forms.HomeMenu.Visible)
            Assert.Equal("1", .lbl_no.Text)
            ' Saving before a resident is picked shows exactly one message and writes no row, as
            ' the next line asserts.
            Assert.Equal({"กรุณาเลือกข้อมูลบุคคลที่ต้องการบันทึกประวัติสุขภาพ"}, Answer(Sub() .bt_save.PerformClick()))
            Assert.Equal(0, FreshDatabase.Rows("select * from mHealt").Rows.Count)

            ' Button1 opens GridBasicPP, and clicking its row 0 copies P1's id and first name into
            ' HealtForm.
            .Button1.PerformClick()
            ClickCell(Forms.GridBasicPP.DataGridView1, 0)
            Assert.Equal("P1", .lb_idper.Text)
            Assert.Equal("สมศักดิ์", .lbf_name.Text)
            ' Sugar is left at 0 and the disease box is left empty. The stored row therefore has
            ' Per_sugar "0" and a NULL Per_disease rather than an empty string.
            .num_sys.Value = 140
            .num_dia.Value = 85
            .txt_weight.Text = "70"
            Assert.Equal({"บันทึกรายการสำเร็จ"}, Answer(Sub() .bt_save.PerformClick()))
            ' A successful save advances the number to 2 and clears the entry boxes.
            Assert.Equal("2", .lbl_no.Text)
            Assert.Equal("", .txt_weight.Text)

            ' GridBasicPP is still open, so P2 can be picked without clicking Button1 again. Row 2
            ' stores pressure "0", which proves num_sys was reset after the first save.
            ClickCell(Forms.GridBasicPP.DataGridView1, 1)
            .num_sugar.Value = 130
            .txt_disease.Text = "เบาหวาน"
            Answer(Sub() .bt_save.PerformClick())
            Assert.Equal("3", .lbl_no.Text)
        End With
        Dim rows As DataTable = FreshDatabase.Rows("select H_ID, ID_Per, Per_pressure, Per_sugar, Per_disease from mHealt order by H_ID")
        ' ToString renders DBNull as "", so the next line checks separately that the disease
        ' column is really NULL.
        Assert.Equal({"1", "P1", "140", "0", ""}, rows.Rows(0).ItemArray.Select(Function(value) value.ToString()))
        Assert.True(IsDBNull(rows.Rows(0)("Per_disease")))
        Assert.Equal({"2", "P2", "0", "130", "เบาหวาน"}, rows.Rows(1).ItemArray.Select(Function(value) value.ToString()))

        Forms.HealtForm.Button7.PerformClick()
        Assert.True(Forms.HomeMenu.Visible)
    End Sub

    <Fact>
    Public Sub GridHealtPPListsTheChecksOfTheResidentInBasicForm()
        ' Checks 1 and 3 belong to P1, so searching P1 in BasicForm lists exactly those two.
        FreshDatabase.Execute(Check, "1", "P1", 140, 85, 0, DBNull.Value)
        FreshDatabase.Execute(Check, "2", "P2", 120, 80, 130, "เบาหวาน")
        FreshDatabase.Execute(Check, "3", "P1", 120, 80, 90, DBNull.Value)
        Forms.BasicForm.Show()
        Forms.BasicForm.txt_idper.Text = "P1"
        Forms.BasicForm.Button2.PerformClick()
        Assert.Equal({"1", "3"}, Column(Forms.GridHealtPP.DataGridView1, 0))
        Assert.Equal("ความดัน SYS", Forms.GridHealtPP.DataGridView1.Columns(6).HeaderText)
    End Sub

    <Fact>
    Public Sub NotifyHPerOpensWithoutDiseasesAndListsEachCriterion()
        FreshDatabase.Execute(Check, "1", "P1", 140, 85, 0, DBNull.Value)
        Forms.Notify_HPer.Show()
        Assert.True(Forms.Notify_HPer.Visible)
        ' Check 1 has no disease, and the list that opens is empty. The later assertions show the
        ' opening list holds only checks that have a disease.
        Assert.Equal(0, Forms.Notify_HPer.DataGridView1.RowCount)
        Forms.Notify_HPer.Close()

        FreshDatabase.Execute(Check, "2", "P2", 120, 80, 130, "เบาหวาน")
        FreshDatabase.Execute(Check, "3", "P1", 130, 89, 120, DBNull.Value)
        FreshDatabase.Execute(Check, "4", "P2", 125, 90, 95, DBNull.Value)
        Forms.Notify_HPer.Show()
        With Forms.Notify_HPer
            Assert.Equal({"2"}, Column(.DataGridView1, 0))
            Assert.Equal("โรคประจำตัว", .DataGridView1.Columns(9).HeaderText)
            ' Under the pressure criterion, 140/85 (check 1) and 125/90 (check 4) are listed,
            ' while 120/80 and 130/89 are not.
            .ComboBox1.Text = "ความดัน"
            .Button1.PerformClick()
            Assert.Equal({"1", "4"}, Column(.DataGridView1, 0))
            ' Only the sugar value of 130 is listed; 120, 95 and 0 are not.
            .ComboBox1.Text = "ปริมาณน้ำตาลในเลือด"
            .Button1.PerformClick()
            Assert.Equal({"2"}, Column(.DataGridView1, 0))
            .ComboBox1.Text = "โรคประจำตัว"
            .Button1.PerformClick()
            Assert.Equal({"2"}, Column(.DataGridView1, 0))
            .ComboBox1.Text = ""
            ' With no criterion, the search shows a message and leaves the grid empty.
            Assert.Equal({"กรุณาเลือกเกณฑ์ในการจำแนก"}, Answer(Sub() .Button1.PerformClick()))
            Assert.Equal(0, .DataGridView1.RowCount)
        End With
    End Sub

    <Fact>
    Public Sub NotifyHPerRowClickOpensRersumeOnThatResident()
        ' Check 1 now has a disease, so the opening list is checks 1 and 2, and row index 1 is
        ' P2's check 2.
        FreshDatabase.Execute(Check, "1", "P1", 140, 85, 0, "หอบหืด")
        FreshDatabase.Execute(Check, "2", "P2", 120, 80, 130, "เบาหวาน")
        FreshDatabase.Execute(Check, "3", "P2", 118, 75, 125, DBNull.Value)
        Forms.Notify_HPer.Show()
        ClickCell(Forms.Notify_HPer.DataGridView1, 1)
        Assert.Equal("P2", Forms.Notify_HPer.Label2.Text)
        With Forms.rersume
            Assert.True(.Visible)
            Assert.Equal("สมพร", .lbl_fname.Text)
            Assert.Equal("สุขใจ", .lbl_lname.Text)
            ' rersume lists all of P2's checks, including check 3, which has no disease.
            Assert.Equal({"2", "3"}, Column(.DataGridView1, 0))
        End With
    End Sub
End Class
