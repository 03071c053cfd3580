''' <summary>
''' On load, fills DataSet4's mDevice table through its adapter before refreshing ReportViewer1;
''' Button1 passes ComboBox1's selected item and TextBox1's text to reportclass.typedv.
''' </summary>
Public Class RpDv

    Private Sub RpDv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.mDeviceTableAdapter.Fill(Me.DataSet4.mDevice)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call reportclass.typedv(CStr(ComboBox1.SelectedItem), TextBox1.Text)
    End Sub
End Class
