''' <summary>
''' The program's first window. A user name and password that match a row of user_login open
''' HomeMenu with that user name in lbl_user.
''' </summary>
Public Class LoginForm
    Dim dr As OleDb.OleDbDataReader
    Dim cmd As New OleDb.OleDbCommand
    Dim gSQL As String

    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opening the connection creates the database on the first start.
        Call ConnectDb()
    End Sub

    Private Sub bt_login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_login.Click
        If txt_user.Text = "" Or txt_pass.Text = "" Then
            MessageBox.Show("กรุณากรอกชื่อผู้ใช้และรหัสผ่าน", "เข้าสู่ระบบ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        gSQL = "select * From user_login Where Username = ? And Password = ?"
        With cmd
            .CommandType = CommandType.Text
            .CommandText = gSQL
            .Connection = cnn
            .Parameters.Clear()
            .Parameters.AddWithValue("@Username", txt_user.Text)
            .Parameters.AddWithValue("@Password", txt_pass.Text)
            dr = .ExecuteReader
        End With
        Dim found As Boolean = dr.HasRows
        dr.Close()

        If found Then
            HomeMenu.lbl_user.Text = txt_user.Text
            txt_pass.Text = ""
            HomeMenu.Show()
            Me.Hide()
        Else
            MessageBox.Show("ชื่อผู้ใช้หรือรหัสผ่านไม่ถูกต้อง", "เข้าสู่ระบบ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
End Class
