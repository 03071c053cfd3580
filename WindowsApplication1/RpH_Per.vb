''' <summary>
''' On load, fills DataSet5's mHealt table through its adapter before refreshing ReportViewer1;
''' Button1 passes ComboBox1's selected item and TextBox1's text to reportclass.typeHPer.
''' </summary>
Public Class RpH_Per

    Private Sub RpH_Per_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.mHealtTableAdapter.Fill(Me.DataSet5.mHealt)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call reportclass.typeHPer(CStr(ComboBox1.SelectedItem), TextBox1.Text)
    End Sub
End Class
