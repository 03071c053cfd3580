''' <summary>
''' Fills mOfficer before refreshing the report viewer; the button hands the combo box selection and
''' text box text to reportclass.typeoff.
''' </summary>
Public Class rpoff

    Private Sub rpoff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.mOfficerTableAdapter.Fill(Me.DataSet1.mOfficer)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call reportclass.typeoff(CStr(ComboBox1.SelectedItem), TextBox1.Text)
    End Sub
End Class
