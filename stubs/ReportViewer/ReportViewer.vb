' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), which no package here
' serves. It renders nothing: RefreshReport reads the report definition named by
' LocalReport.ReportEmbeddedResource from the program's embedded resources and lists, in a
' read-only grid, the rows of the data source that the report's DataSet names, with the fields
' that the report shows.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .Name = "ReportGrid"}
        Private ReadOnly message As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Name = "ReportMessage"}

        Public Sub New()
            Controls.Add(grid)
            Controls.Add(message)
        End Sub

        Public Sub RefreshReport()
            grid.DataSource = Nothing
            message.Text = ""
            Dim definition As XDocument = LoadDefinition(LocalReport.ReportEmbeddedResource)
            If definition Is Nothing Then
                message.Text = "The report definition '" & LocalReport.ReportEmbeddedResource & "' was not found."
                Return
            End If
            Dim ns As XNamespace = definition.Root.Name.Namespace
            ' Only the first DataSet is read, and only values that are exactly =Fields!Name.Value
            ' become columns. The ReportViewer library instead evaluates every expression and
            ' renders the report's layout with all its data sets.
            Dim dataSet As XElement = definition.Descendants(ns + "DataSet").FirstOrDefault()
            Dim dataSetName As String = If(dataSet Is Nothing, "", CStr(dataSet.Attribute("Name")))
            Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(d) d.Name = dataSetName)
            If source Is Nothing Then
                message.Text = "No data source was given for the report's data set '" & dataSetName & "'."
                Return
            End If
            Dim dataFields As New Dictionary(Of String, String)
            For Each field As XElement In dataSet.Descendants(ns + "Field")
                dataFields(CStr(field.Attribute("Name"))) = CStr(field.Element(ns + "DataField"))
            Next
            Dim shown As New List(Of String)
            For Each value As XElement In definition.Descendants(ns + "Value")
                Dim m = System.Text.RegularExpressions.Regex.Match(value.Value, "^=Fields!(\w+)\.Value$")
                If m.Success AndAlso dataFields.ContainsKey(m.Groups(1).Value) AndAlso Not shown.Contains(m.Groups(1).Value) Then
                    shown.Add(m.Groups(1).Value)
                End If
            Next
            Dim table As New DataTable(dataSetName)
            For Each name As String In shown
                table.Columns.Add(name, GetType(Object))
            Next
            Dim properties = ListBindingHelper.GetListItemProperties(source.Value)
            For Each item As Object In CType(ListBindingHelper.GetList(source.Value), IEnumerable)
                table.Rows.Add(shown.Select(Function(name) properties.Find(dataFields(name), True).GetValue(item)).ToArray())
            Next
            grid.DataSource = table
        End Sub

        Private Shared Function LoadDefinition(resourceName As String) As XDocument
            For Each program As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If program.IsDynamic OrElse String.IsNullOrEmpty(resourceName) Then Continue For
                Using stream As IO.Stream = program.GetManifestResourceStream(resourceName)
                    If stream IsNot Nothing Then Return XDocument.Load(stream)
                End Using
            Next
            Return Nothing
        End Function
    End Class
End Namespace
