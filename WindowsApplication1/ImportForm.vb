' Records a batch of incoming stock. On load it reads the last import document number from
' RunEx_Device and shows the next one. Pressing Enter in the search box looks up a device by ID,
' and the add button queues rows of document number, device name and quantity in lv_imd. Saving
' writes a tb_import header, one Detail_Import row per list item, and adds each quantity to
' mDevice, then stores the shown number as the new run number. Every query shares the one command,
' reader and sql fields on cnn, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Public Class ImportForm
    Dim dr As OleDbDataReader
    Dim cmd As New OleDbCommand
    Dim sql As String
    ''' <summary>
    ''' Adds each row's quantity (sub-item 2, through CDec) to Qty of the mDevice row whose D_Name
    ''' equals the item's first-column text.
    ''' </summary>
    Private Sub UpStock()
        Dim i As Integer
        If lv_imd.Items.Count > 0 Then
            For i = 0 To lv_imd.Items.Count - 1
                sql = "Update mDevice Set QTY = Qty + ?"
                sql = sql & " Where D_Name = ?"
                With cmd
                    .CommandType = CommandType.Text
                    .CommandText = sql
                    .Connection = cnn
                    .Parameters.Clear()
                    ' CDec throws if the quantity text is not numeric.
                    .Parameters.AddWithValue("@qty", CDec(lv_imd.Items.Item(i).SubItems(2).Text))
                    .Parameters.AddWithValue("@name", lv_imd.Items.Item(i).Text)
                    .ExecuteNonQuery()
                End With
            Next
        End If
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        HomeMenu.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Griditem.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text shown here is the time value later saved in the tb_import header.
        Time_Im.Text = Now
    End Sub

    Private Sub ImportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
        ' ConnectDb runs first because getdocno_im queries through cnn.
        Call ConnectDb()
        Call getdocno_im()
    End Sub
    Private Sub getdocno_im()
        'ค้นหาเลขที่สุดท้ายของรายการรับเข้า
        sql = "Select * From RunEx_Device where Ex_No = 'IMP'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = sql
            .Connection = cnn
            .Parameters.Clear()
            dr = .ExecuteReader
        End With
        ' Read returns False on an empty result, so HasRows decides between showing a number and
        ' the message.
        dr.Read()
        If dr.HasRows Then    'มีข้อมูลในตาราง
            ' The shown number is one past the stored one, e.g. Run_No 41 shows 42.
            RunNo_Im.Text = dr.Item("Run_No") + 1   'เพิ่มเลขที่ 1 หน่วย
        Else
            MessageBox.Show("ไม่พบขอ้มูลเลขที่การขาย กรุณาตรวจสอบ")
        End If
        ' The reader is closed because the same command and connection are reused by the next
        ' query.
        dr.Close()
    End Sub
    Private Sub SaveDocNo_Im()
        'ปรับปรุงเลขที่ใบขายในเอกสารยืม
        sql = "Update RunEx_Device Set Run_No = ?"
        sql = sql & " Where Ex_No = 'IMP'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = sql
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@runno", RunNo_Im.Text)
            .ExecuteNonQuery()
        End With
    End Sub

    Private Sub txtser_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtser.KeyPress
        ' Only the Enter key triggers the lookup.
        If e.KeyChar = ControlChars.Cr Then
            sql = "select * From mDevice Where ID_Device = ?"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = sql
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@id", txtser.Text)
                dr = .ExecuteReader
            End With
            dr.Read()
            If dr.HasRows Then
                ' If no device is found, lbl_di keeps whatever name it already held.
                lbl_di.Text = dr.Item("D_Name").ToString
            Else
                MessageBox.Show("ไม่พบสินค้า")
            End If
            dr.Close()
            ' The search box is cleared whether or not the device was found.
            txtser.Clear()
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Nothing is added without a document number and a found device name.
        If RunNo_Im.Text = "" Or lbl_di.Text = "" Then

        Else
            ' Column 0 is the document number, column 1 the device name and column 2 the quantity;
            ' saving reads columns 1 and 2.
            lv_imd.Items.Add(RunNo_Im.Text)
            lv_imd.Items(lv_imd.Items.Count - 1).SubItems.Add(lbl_di.Text)
            lv_imd.Items(lv_imd.Items.Count - 1).SubItems.Add(numup.Value)
            lbl_di.Text = "" 'รีเซ็ท
            numup.Text = "1"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim itms As ListViewItem
        For Each itms In Me.lv_imd.SelectedItems
            Me.lv_imd.Items.Remove(itms)

        Next
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim i As Integer
        Dim j As Integer

        'บันทึกรายการเอกสาร

        sql = "Insert into tb_import values("
        sql = sql & "?,"
        sql = sql & "?,"
        sql = sql & "?)"

        With cmd
            .CommandType = CommandType.Text
            .CommandText = sql
            .Connection = cnn
            .Parameters.Clear()
            ' Values are inserted by position, so this order must match the column order of
            ' tb_import.
            .Parameters.AddWithValue("@user", HomeMenu.lbl_user.Text)
            .Parameters.AddWithValue("@runno", RunNo_Im.Text)
            .Parameters.AddWithValue("@time", Time_Im.Text)
            .ExecuteNonQuery()
        End With

        'บันทึกรายการสินค้าในเอกสาร
        For i = 0 To lv_imd.Items.Count - 1
            sql = "Insert into Detail_Import values("
            sql = sql & "?,"
            sql = sql & "?," 'ได้เลขที่ 1,2,3
            sql = sql & "?,"
            sql = sql & "?)"

            With cmd
                .CommandType = CommandType.Text
                .CommandText = sql
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@runno", RunNo_Im.Text)
                ' Line numbers follow list order, e.g. three rows give 1, 2 and 3.
                .Parameters.AddWithValue("@line", CStr(i + 1))
                .Parameters.AddWithValue("@name", lv_imd.Items.Item(i).SubItems(1).Text)
                .Parameters.AddWithValue("@qty", lv_imd.Items.Item(i).SubItems(2).Text)
                .ExecuteNonQuery()
            End With
        Next
        'ปรับปรุงจำนวนสินค้าในคลัง
        If lv_imd.Items.Count > 0 Then
            For j = 0 To lv_imd.Items.Count - 1
                ' Each device is matched by name. For example, a quantity of 5 on a stock of 10
                ' gives 15.
                sql = "Update mDevice Set Qty = Qty + ?"
                sql = sql & " Where D_Name = ?"

                With cmd
                    .CommandType = CommandType.Text
                    .CommandText = sql
                    .Connection = cnn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@qty", CDec(lv_imd.Items.Item(j).SubItems(2).Text))
                    .Parameters.AddWithValue("@name", lv_imd.Items.Item(j).SubItems(1).Text)
                    .ExecuteNonQuery()
                End With
            Next
        End If

        MessageBox.Show("บันทึกรายการสำเร็จ")
        ' The number is saved before it is read again, so the display moves on, e.g. saved 42,
        ' next shown 43.
        Call SaveDocNo_Im()  'บันทึกเลขที่เอกสาร
        Call getdocno_im()     'แสดงเลขที่ใบรับใหม่
        ' The list is cleared only after every insert and update has run.
        lv_imd.Items.Clear()
    End Sub


    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Discards the queued rows and selected device, then reloads the next document number and
        ' resets the quantity to 1.
        lv_imd.Items.Clear()
        lbl_di.Text = ""
        RunNo_Im.Text = ""
        Call getdocno_im()
        numup.Text = "1"


    End Sub

    Private Sub RunNo_Im_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunNo_Im.Click

    End Sub
End Class
