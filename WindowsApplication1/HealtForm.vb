''' <summary>
''' Records one health check (mHealt) of the resident chosen in GridBasicPP, numbered from the
''' RunEx_Device row 'HLT' as ResHealt and ImportForm number theirs.
''' </summary>
Public Class HealtForm
    ''' <summary>
    ''' Shared reader. getdocno_H opens it on the HLT counter row and closes it before returning.
    ''' </summary>
    Dim dr As OleDb.OleDbDataReader
    ''' <summary>
    ''' One command serves getdocno_H, SaveDocNo_H and bt_save_Click. Each call resets its text and
    ''' clears its parameters, so no leftover value shifts the positional ? placeholders.
    ''' </summary>
    Dim cmd As New OleDb.OleDbCommand
    Dim gSQL As String

    '------------------ฟังก์ชั่นรัน-------------------------------
    ''' <summary>Shows the stored Run_No plus one as the number of the check being recorded.</summary>
    Private Sub getdocno_H()
        gSQL = "Select * From RunEx_Device where Ex_No = 'HLT'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            dr = .ExecuteReader
        End With
        dr.Read()
        If dr.HasRows = True Then
            ' The label holds the number the next saved check will take as H_ID. For example, a
            ' stored Run_No of 41 shows 42.
            lbl_no.Text = dr("Run_No") + 1
        Else
            ' With no HLT row, lbl_no keeps whatever it held before.
            MessageBox.Show("ไม่พบขอ้มูลเลขที่การขาย กรุณาตรวจสอบ")
        End If
        dr.Close()
    End Sub

    ''' <summary>Stores the number on display as the last one used.</summary>
    Private Sub SaveDocNo_H()
        ' The database is not incremented here; the label's value is written back. This must
        ' therefore run after the insert that used that number and before getdocno_H reads the
        ' counter again.
        gSQL = "Update RunEx_Device Set Run_No = ?"
        gSQL += " Where Ex_No = 'HLT'"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@Run_No", lbl_no.Text)
            .ExecuteNonQuery()
        End With
    End Sub

    Private Sub HealtForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection must exist before getdocno_H reads the counter.
        Call ConnectDb()
        getdocno_H()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The resident is picked in GridBasicPP; bt_save_Click refuses to save while lb_idper is
        ' empty.
        GridBasicPP.Show()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        HomeMenu.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the measurements are reset. lbl_no, lb_idper and dtime_h keep their values, so another
    ''' check for the same resident can follow.
    ''' </summary>
    Public Sub cleanH()
        txt_weight.Text = ""
        txt_height.Text = ""
        cb_blood.Text = ""
        num_sys.Value = 0
        num_dia.Value = 0
        num_sugar.Value = 0
        txt_disease.Text = ""
        txt_reaction.Text = ""
    End Sub

    Private Sub btclean_Click(sender As System.Object, e As System.EventArgs) Handles btclean.Click
        Call cleanH()
    End Sub

    Private Sub bt_save_Click(sender As System.Object, e As System.EventArgs) Handles bt_save.Click
        If lb_idper.Text = "" Then
            MessageBox.Show("กรุณาเลือกข้อมูลบุคคลที่ต้องการบันทึกประวัติสุขภาพ", "กรุณาเลือกข้อมูล", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Try
            ' OleDb binds the eleven ? marks by position, so the AddWithValue calls below must
            ' stay in this column order; their names are not used for matching.
            gSQL = "insert into mHealt (H_ID,H_date,ID_Per,Per_weight,Per_height,Blood_type,Per_pressure,Per_pressure_dia,Per_sugar,Per_disease,Per_reaction) values (?,?,?,?,?,?,?,?,?,?,?);"
            With cmd
                .CommandType = CommandType.Text
                .CommandText = gSQL
                .Connection = cnn
                .Parameters.Clear()
                .Parameters.AddWithValue("@H_ID", lbl_no.Text)
                ' The date is stored as text in the current culture's format.
                .Parameters.AddWithValue("@H_date", CStr(dtime_h.Value))
                .Parameters.AddWithValue("@ID_Per", lb_idper.Text)
                .Parameters.AddWithValue("@Per_weight", txt_weight.Text)
                .Parameters.AddWithValue("@Per_height", txt_height.Text)
                .Parameters.AddWithValue("@Blood_type", cb_blood.Text)
                .Parameters.AddWithValue("@Per_pressure", num_sys.Value)
                .Parameters.AddWithValue("@Per_pressure_dia", num_dia.Value)
                .Parameters.AddWithValue("@Per_sugar", num_sugar.Value)
                ' No disease is stored as no value, which Notify_HPer's disease query leaves out.
                .Parameters.AddWithValue("@Per_disease", If(txt_disease.Text = "", DBNull.Value, CObj(txt_disease.Text)))
                .Parameters.AddWithValue("@Per_reaction", txt_reaction.Text)
                .ExecuteNonQuery()
            End With
            MessageBox.Show("บันทึกรายการสำเร็จ")
            ' The number is advanced only after a successful insert, then re-read so the label
            ' shows the next free number.
            SaveDocNo_H()
            getdocno_H()
            Call cleanH()
        Catch ex As Exception
            ' Any failure lands here with a duplicate-ID message, and the counter and fields stay
            ' as they were, ready for another try.
            MessageBox.Show("มีรหัสรายการนี้แล้วไม่สามารถเพิ่มได้")
        End Try
    End Sub
End Class
