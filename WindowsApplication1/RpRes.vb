''' <summary>
''' Fills mPersonal and mRestaurant, then refreshes the report viewer; the button hands the combo
''' box selection and text box text to reportclass.typeres.
''' </summary>
Public Class RpRes

    Private Sub RpRes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.mPersonalTableAdapter.Fill(Me.DataSet2.mPersonal)
        Me.mRestaurantTableAdapter.Fill(Me.DataSet3.mRestaurant)

        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call reportclass.typeres(CStr(ComboBox1.SelectedItem), TextBox1.Text)
    End Sub
End Class
