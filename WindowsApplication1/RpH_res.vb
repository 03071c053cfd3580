''' <summary>
''' On load, fills DataSet6's DataTable1 through its adapter before refreshing ReportViewer1;
''' Button1 passes ComboBox1's selected item and TextBox1's text to reportclass.typeHres.
''' </summary>
Public Class RpH_res

    Private Sub RpH_res_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTable1TableAdapter.Fill(Me.DataSet6.DataTable1)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call reportclass.typeHres(CStr(ComboBox1.SelectedItem), TextBox1.Text)
    End Sub
End Class
