''' <summary>
''' Report form for personal records: it loads every row when opened, and its button refilters the
''' rows by the chosen criterion and the typed value.
''' </summary>
Public Class RePer

    Private Sub RePer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.mPersonalTableAdapter.Fill(Me.DataSet2.mPersonal)

        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call reportclass.typeper(ComboBox1.SelectedItem, TextBox1.Text)
    End Sub
End Class
