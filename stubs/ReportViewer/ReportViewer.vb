' Stand-in for the Microsoft ReportViewer control (Microsoft.Reporting.WinForms), whose package is
' not served here and which is a renderer. Only the members that the report forms call are here.
' RefreshReport reads the embedded report definition (.rdlc), takes the fields of its DataSet and
' shows the rows of the ReportDataSource of the same name in a read-only grid with those fields as
' columns. Where the definition is missing, the viewer says so.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Private resourceName As String
        Private resourceAssembly As Global.System.Reflection.Assembly

        Public ReadOnly Property DataSources As New Global.System.Collections.ObjectModel.Collection(Of ReportDataSource)

        ''' <summary>The manifest name of the definition, read from the assembly whose code set it.</summary>
        Public Property ReportEmbeddedResource As String
            Get
                Return resourceName
            End Get
            <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
            Set(ByVal value As String)
                resourceName = value
                resourceAssembly = Global.System.Reflection.Assembly.GetCallingAssembly()
            End Set
        End Property

        ''' <summary>The definition's XML, or Nothing where the assembly holds no such resource.</summary>
        Friend Function ReadDefinition() As Global.System.Xml.XmlDocument
            If resourceAssembly Is Nothing OrElse resourceName Is Nothing Then Return Nothing
            Using stream As Global.System.IO.Stream = resourceAssembly.GetManifestResourceStream(resourceName)
                If stream Is Nothing Then Return Nothing
                Dim definition As New Global.System.Xml.XmlDocument
                definition.Load(stream)
                Return definition
            End Using
        End Function
    End Class

    Public Class ReportViewer
        Inherits Global.System.Windows.Forms.UserControl

        Private ReadOnly grid As New Global.System.Windows.Forms.DataGridView With {
            .Dock = Global.System.Windows.Forms.DockStyle.Fill, .ReadOnly = True,
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
        Private ReadOnly message As New Global.System.Windows.Forms.Label With {
            .Dock = Global.System.Windows.Forms.DockStyle.Top, .AutoSize = True}

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            Controls.Add(grid)
            Controls.Add(message)
        End Sub

        Public Sub RefreshReport()
            Dim definition As Global.System.Xml.XmlDocument = LocalReport.ReadDefinition()
            If definition Is Nothing Then
                message.Text = "The report definition '" & LocalReport.ReportEmbeddedResource & "' was not found."
                grid.DataSource = Nothing
                Return
            End If
            message.Text = ""
            Dim report As New Global.System.Data.DataTable
            For Each dataSet As Global.System.Xml.XmlElement In definition.GetElementsByTagName("DataSet")
                Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(candidate) candidate.Name = dataSet.GetAttribute("Name"))
                If source Is Nothing Then Continue For
                Dim fields As New Global.System.Collections.Generic.List(Of String)
                For Each field As Global.System.Xml.XmlElement In dataSet.GetElementsByTagName("Field")
                    fields.Add(field.GetAttribute("Name"))
                    report.Columns.Add(field.GetAttribute("Name"))
                Next
                For Each item As Object In CType(source.Value, Global.System.Collections.IEnumerable)
                    Dim properties As Global.System.ComponentModel.PropertyDescriptorCollection = Global.System.ComponentModel.TypeDescriptor.GetProperties(item)
                    report.Rows.Add(fields.Select(Function(name) properties.Find(name, True).GetValue(item)).ToArray())
                Next
                Exit For
            Next
            grid.DataSource = report
        End Sub
    End Class

End Namespace
