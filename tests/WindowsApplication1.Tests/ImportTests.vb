''' <summary>
''' Exercises stock receipts and the BasicForm grids that list receipts and disbursements.
''' ImportForm looks up devices by code, collects lines with quantities, and on save writes a
''' tb_import header and Detail_Import lines and raises mDevice stock. The constructor runs per
''' test: it clears all four tables, resets the 'IMP' run counter and seeds two devices with stock 5
''' and 10. PressEnter simulates the Enter key, because the form searches on a carriage-return key
''' press.
''' </summary>
Public Class ImportTests
    Implements IClassFixture(Of FreshDatabase), IDisposable

    Private ReadOnly Forms As WindowsApplication1.My.MyProject.MyForms = WindowsApplication1.My.MyProject.Forms

    Public Sub New(ByVal database As FreshDatabase)
        For Each table As String In {"mDevice", "tb_import", "Detail_Import", "export_device"}
            FreshDatabase.Execute("delete from " & table)
        Next
        ' Without this reset, numbering would continue from earlier tests sharing the fixture, and
        ' the first receipt would not show "1".
        FreshDatabase.Execute("update RunEx_Device set Run_No = 0 where Ex_No = 'IMP'")
        FreshDatabase.Execute("insert into mDevice values ('D1', 'ผ้าพันแผล', '1', 5)")
        FreshDatabase.Execute("insert into mDevice values ('D2', 'ปรอทวัดไข้', '2', 10)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    Private Sub PressEnter(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        ' OnKeyPress is protected, so it is invoked by reflection to raise KeyPress just as typing
        ' Enter would.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {New KeyPressEventArgs(ControlChars.Cr)})
    End Sub

    <Fact>
    Public Sub AReceiptRaisesTheStockOfEachLineAndTakesTheNextNumber()
        ' The user label set here is saved as offi_name in the receipt header.
        Forms.HomeMenu.lbl_user.Text = "somchai"
        Forms.HomeMenu.Show()
        Forms.HomeMenu.bt_import.PerformClick()
        With Forms.ImportForm
            Assert.Equal("1", .RunNo_Im.Text)
            ' An unknown code shows exactly one message.
            Assert.Equal({"ไม่พบสินค้า"}, Answer(Sub() PressEnter(.txtser, "D9")))
            PressEnter(.txtser, "D1")
            Assert.Equal("ผ้าพันแผล", .lbl_di.Text)
            .numup.Value = 3
            .Button3.PerformClick()

            .Button1.PerformClick()
            ' Griditem row 1 is D2, which fills the device label.
            ClickCell(Forms.Griditem.DataGridView1, 1)
            Assert.Equal("ปรอทวัดไข้", .lbl_di.Text)
            .numup.Value = 4
            .Button3.PerformClick()
            PressEnter(.txtser, "D1")
            .Button3.PerformClick()
            .Button3.PerformClick()
            ' Four Button3 clicks leave three lines, so at least one click adds no new line.
            ' Removing the third line leaves D1×3 and D2×4.
            Assert.Equal(3, .lv_imd.Items.Count)
            .lv_imd.Items(2).Selected = True
            .Button2.PerformClick()
            Assert.Equal(2, .lv_imd.Items.Count)

            ' Saving advances the receipt number to 2 and empties the list.
            Assert.Equal({"บันทึกรายการสำเร็จ"}, Answer(Sub() .Button17.PerformClick()))
            Assert.Equal("2", .RunNo_Im.Text)
            Assert.Equal(0, .lv_imd.Items.Count)
        End With
        Assert.Equal({"somchai", "1"}, FreshDatabase.Rows("select offi_name, IM_ID from tb_import").Rows(0).ItemArray.Select(Function(value) value.ToString()))
        Assert.Equal({"ผ้าพันแผล 3", "ปรอทวัดไข้ 4"}, FreshDatabase.Rows("select D_name || ' ' || Qty from Detail_Import where IM_ID = '1' order by no_list").Rows.Cast(Of DataRow)().Select(Function(row) row(0).ToString()))
        ' Stock is raised by the saved quantities: 5+3=8 and 10+4=14.
        Assert.Equal({"8", "14"}, FreshDatabase.Rows("select Qty from mDevice order by ID_Device").Rows.Cast(Of DataRow)().Select(Function(row) row(0).ToString()))

        Forms.ImportForm.Button7.PerformClick()
        Assert.True(Forms.HomeMenu.Visible)
    End Sub

    <Fact>
    Public Sub GridImportListsEachReceiptLine()
        ' Receipt 1 has two lines and receipt 2 has one. GridImport shows one row per line,
        ' repeating each receipt's number and officer name.
        FreshDatabase.Execute("insert into tb_import values ('somchai', '1', '1/5/2026 10:00:00')")
        FreshDatabase.Execute("insert into Detail_Import values ('1', 1, 'ผ้าพันแผล', '3')")
        FreshDatabase.Execute("insert into Detail_Import values ('1', 2, 'ปรอทวัดไข้', '4')")
        FreshDatabase.Execute("insert into tb_import values ('malee', '2', '1/6/2026 11:00:00')")
        FreshDatabase.Execute("insert into Detail_Import values ('2', 1, 'ผ้าพันแผล', '2')")
        Forms.BasicForm.Show()
        Forms.BasicForm.TabControl1.SelectedTab = Forms.BasicForm.TabPage3
        Forms.BasicForm.Button19.PerformClick()
        With Forms.GridImport.DataGridView1
            Assert.Equal({"1", "1", "2"}, Column(Forms.GridImport.DataGridView1, 0))
            Assert.Equal({"somchai", "somchai", "malee"}, Column(Forms.GridImport.DataGridView1, 2))
            Assert.Equal({"3", "4", "2"}, Column(Forms.GridImport.DataGridView1, 5))
            Assert.Equal("ชื่ออุปกรณ์", .Columns(4).HeaderText)
        End With
    End Sub

    <Fact>
    Public Sub GridExportListsTheDisbursements()
        FreshDatabase.Execute("insert into export_device values ('E1', 'V1', 'ผ้าพันแผล', 2, '1/7/2026')")
        FreshDatabase.Execute("insert into export_device values ('E2', 'V2', 'ปรอทวัดไข้', 1, '1/8/2026')")
        Forms.BasicForm.Show()
        Forms.BasicForm.TabControl1.SelectedTab = Forms.BasicForm.TabPage3
        Forms.BasicForm.Button18.PerformClick()
        Assert.Equal({"E1", "E2"}, Column(Forms.GridExport.DataGridView1, 0))
        Assert.Equal("เลขที่เบิกจ่าย", Forms.GridExport.DataGridView1.Columns(0).HeaderText)
    End Sub
End Class
