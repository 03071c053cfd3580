''' <summary>
''' Gives a test class its own database: a new folder as DataDirectory, holding the schema script,
''' so that the program's shared connection creates a fresh data file there.
''' </summary>
Public Class FreshDatabase
    Public Sub New()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "wa1-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "project1.sql"), Path.Combine(folder, "project1.sql"))
        AccDb.cnn.Close()
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        AccDb.ConnectDb()
    End Sub

    ''' <summary>Runs one statement on the program's data file, its ? placeholders bound in order.</summary>
    Public Shared Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & AccDb.cnn.DataFile)
            connection.Open()
            Using command As Mono.Data.Sqlite.SqliteCommand = connection.CreateCommand()
                command.CommandText = sql
                For Each value As Object In values
                    command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Shared Function Rows(ByVal sql As String) As DataTable
        Dim table As New DataTable
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & AccDb.cnn.DataFile)
            connection.Open()
            Using command As Mono.Data.Sqlite.SqliteCommand = connection.CreateCommand()
                command.CommandText = sql
                table.Load(command.ExecuteReader())
            End Using
        End Using
        Return table
    End Function
End Class

''' <summary>Answers every message box that an action shows and returns their texts in order.</summary>
Public Module Dialogs
    Public Function Answer(ByVal action As Action, Optional ByVal result As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If form.GetType().Name = "MessageBoxForm" AndAlso form.Visible Then
                        texts.Add(CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)))
                        form.DialogResult = result
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module

Public Module Grids
    ''' <summary>Clicks a cell of a grid as a user would, raising its CellContentClick.</summary>
    Public Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer, Optional ByVal column As Integer = 0)
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, New Object() {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ''' <summary>The values of one column of a grid, row by row.</summary>
    Public Function Column(ByVal grid As DataGridView, ByVal index As Integer) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).Select(Function(row) row.Cells(index).Value.ToString()).ToList()
    End Function
End Module

Public Module Windows
    ''' <summary>
    ''' Disposes every default form instance, shown or not, so that the next test gets new ones;
    ''' forms filled by another form's code (HealtForm from GridBasicPP) would otherwise keep values.
    ''' </summary>
    Public Sub DisposeForms()
        Dim forms As Object = WindowsApplication1.My.MyProject.Forms
        For Each field As Reflection.FieldInfo In forms.GetType().GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim form As Form = TryCast(field.GetValue(forms), Form)
            If form IsNot Nothing Then form.Dispose()
        Next
    End Sub
End Module

Public Module Reports
    ''' <summary>The values of one field, row by row, that a report viewer shows.</summary>
    Public Function ReportColumn(ByVal viewer As Control, ByVal field As String) As List(Of String)
        Dim grid As DataGridView = viewer.Controls.OfType(Of DataGridView)().Single()
        Return CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(row) row(field).ToString()).ToList()
    End Function
End Module
