' Stands in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which is not to be had here.
' It reads the report definition (RDLC XML) from the program's embedded resources, refuses parameters
' the report does not declare, and renders the parameters and the rows of the declared datasets as text.
Imports System.Reflection
Imports System.Text

Namespace Microsoft.Reporting.WinForms
    Public Class LocalReport
        Private ReadOnly _dataSources As New ReportDataSourceCollection()
        Private ReadOnly _parameters As New Dictionary(Of String, ReportParameter)(StringComparer.Ordinal)

        Public Property ReportEmbeddedResource As String

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        Public Sub SetParameters(parameter As ReportParameter)
            SetParameters(New ReportParameter() {parameter})
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            Dim declared = DeclaredParameters(LoadDefinition())
            For Each p In parameters
                If Not declared.Contains(p.Name) Then
                    Throw New ArgumentException("An attempt was made to set a report parameter '" & p.Name & "' that is not defined in this report.")
                End If
            Next
            For Each p In parameters
                _parameters(p.Name) = p
            Next
        End Sub

        ' The report as text: each declared parameter with its value, then for each declared dataset
        ' the rows of the data source of that name, showing the fields the dataset declares.
        Friend Function Render() As String
            ' Gives plain text only, built from the definition's parameters and dataset fields;
            ' the public LocalReport has no such member and renders through Render with a format
            ' name such as PDF, returning bytes laid out by the report's own design.
            Dim report = LoadDefinition()
            Dim text As New StringBuilder()
            For Each name In DeclaredParameters(report)
                If Not _parameters.ContainsKey(name) Then
                    Throw New InvalidOperationException("The '" & name & "' parameter is missing a value")
                End If
                text.AppendLine(name & ": " & String.Join(", ", _parameters(name).Values.Cast(Of String)()))
            Next
            For Each dataSet In report.Descendants().Where(Function(x) x.Name.LocalName = "DataSet")
                Dim dataSetName = dataSet.Attribute("Name").Value
                Dim source = _dataSources.FirstOrDefault(Function(s) String.Equals(s.Name, dataSetName, StringComparison.OrdinalIgnoreCase))
                If source Is Nothing Then
                    Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & dataSetName & "'.")
                End If
                Dim fields = dataSet.Descendants().Where(Function(x) x.Name.LocalName = "Field").ToList()
                text.AppendLine()
                text.AppendLine(dataSetName & ":")
                For Each item In Rows(source.Value)
                    Dim cells As New List(Of String)
                    For Each field In fields
                        Dim dataField = field.Elements().First(Function(x) x.Name.LocalName = "DataField").Value
                        cells.Add(field.Attribute("Name").Value & ": " & FormatValue(FieldValue(item, dataField)))
                    Next
                    text.AppendLine(String.Join("; ", cells))
                Next
            Next
            Return text.ToString()
        End Function

        Private Function LoadDefinition() As XDocument
            If Not String.IsNullOrEmpty(ReportEmbeddedResource) Then
                Dim assemblies As New List(Of Assembly)
                If Assembly.GetEntryAssembly() IsNot Nothing Then assemblies.Add(Assembly.GetEntryAssembly())
                assemblies.AddRange(AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) Not a.IsDynamic))
                For Each a In assemblies
                    Using stream = a.GetManifestResourceStream(ReportEmbeddedResource)
                        If stream IsNot Nothing Then Return XDocument.Load(stream)
                    End Using
                Next
            End If
            Throw New InvalidOperationException("The report definition for report '" & ReportEmbeddedResource & "' has not been specified")
        End Function

        Private Shared Function DeclaredParameters(report As XDocument) As List(Of String)
            Return report.Descendants().Where(Function(x) x.Name.LocalName = "ReportParameter").Select(Function(x) x.Attribute("Name").Value).ToList()
        End Function

        Private Shared Function Rows(value As Object) As IEnumerable
            If TypeOf value Is IListSource Then Return CType(value, IListSource).GetList()
            If TypeOf value Is IEnumerable Then Return CType(value, IEnumerable)
            Throw New InvalidOperationException("The data source of type '" & If(value Is Nothing, "Nothing", value.GetType().Name) & "' is not a list.")
        End Function

        Private Shared Function FieldValue(item As Object, dataField As String) As Object
            If TypeOf item Is DataRow Then
                Dim row = CType(item, DataRow)
                If row.Table.Columns.Contains(dataField) Then Return row(dataField)
                Return "#Error"
            End If
            Dim descriptor = TypeDescriptor.GetProperties(item).Find(dataField, True)
            If descriptor Is Nothing Then Return "#Error"
            Return descriptor.GetValue(item)
        End Function

        Private Shared Function FormatValue(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If TypeOf value Is Byte() Then Return CType(value, Byte()).Length & " bytes"
            Return value.ToString()
        End Function
    End Class
End Namespace
