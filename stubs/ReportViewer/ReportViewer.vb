' Plain stand-in for the maker's report renderer, written from FormReport's calls only.
' RefreshReport shows the report's data set as a read-only grid of the report's fields;
' it does not lay out or render the report body.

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

    Private ReadOnly _grid As New DataGridView With {
        .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}

    Public ReadOnly Property LocalReport As New LocalReport

    Public Sub New()
        Controls.Add(_grid)
    End Sub

    Public Sub RefreshReport()
        Dim report As New System.Xml.XmlDocument()
        Using stream = OpenResource(LocalReport.ReportEmbeddedResource)
            report.Load(stream)
        End Using

        ' The report's data set: its name picks the data source, its fields pick the columns.
        Dim dataSet = report.SelectSingleNode("//*[local-name()='DataSet']")
        Dim dataSetName = dataSet.Attributes("Name").Value
        Dim fields As New List(Of String)
        For Each field As System.Xml.XmlNode In dataSet.SelectNodes(".//*[local-name()='Field']/*[local-name()='DataField']")
            fields.Add(field.InnerText)
        Next
        Dim source = LocalReport.DataSources.Find(Function(s) s.Name = dataSetName)

        ' Copy the source's rows, only the report's fields, into a table of their own.
        Dim properties = ListBindingHelper.GetListItemProperties(source.Value)
        Dim table As New DataTable(dataSetName)
        For Each field In fields
            Dim type = properties.Find(field, False).PropertyType
            table.Columns.Add(field, If(Nullable.GetUnderlyingType(type), type))
        Next
        For Each item As Object In CType(ListBindingHelper.GetList(source.Value), System.Collections.IEnumerable)
            Dim row = table.NewRow()
            For Each field In fields
                row(field) = If(properties.Find(field, False).GetValue(item), DBNull.Value)
            Next
            table.Rows.Add(row)
        Next
        _grid.DataSource = table
    End Sub

    ' The program's resource: the entry assembly, else any loaded assembly that has it
    ' (under a test runner the entry assembly is not the program).
    Private Shared Function OpenResource(name As String) As System.IO.Stream
        Dim entry = System.Reflection.Assembly.GetEntryAssembly()
        Dim stream = If(entry Is Nothing, Nothing, entry.GetManifestResourceStream(name))
        If stream IsNot Nothing Then Return stream
        For Each assembly In AppDomain.CurrentDomain.GetAssemblies()
            If Not assembly.IsDynamic AndAlso Array.IndexOf(assembly.GetManifestResourceNames(), name) >= 0 Then
                Return assembly.GetManifestResourceStream(name)
            End If
        Next
        Throw New System.IO.FileNotFoundException("Embedded report not found: " & name)
    End Function
End Class
