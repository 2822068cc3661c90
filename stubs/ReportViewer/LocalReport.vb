' Stand-in for Microsoft.Reporting.WinForms (see ReportViewer.vb). The local report reads its
' definition (.rdlc) from an embedded resource, checks parameters and data sources against it and
' renders their values as plain text.
Imports System.Collections.ObjectModel
Imports System.Data
Imports System.Text
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportParameter
        Friend ReadOnly Name As String
        Friend ReadOnly Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportParameterCollection
        Inherits Collection(Of ReportParameter)
    End Class

    Public Class LocalReport
        Private _resource As String
        Private _definition As XElement
        Private ReadOnly _values As New Dictionary(Of String, String)

        Friend Sub New()
        End Sub

        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

        ' The manifest resource name of the .rdlc, looked up in every loaded assembly. Setting it
        ' drops the parameter values given so far.
        Public Property ReportEmbeddedResource As String
            Get
                Return _resource
            End Get
            Set(value As String)
                _resource = value
                _definition = Nothing
                _values.Clear()
            End Set
        End Property

        ' Throws ArgumentException, and sets none of them, if a name is not declared in the
        ' definition's ReportParameters.
        Public Sub SetParameters(parameters As ReportParameterCollection)
            Dim names = Declared("ReportParameters", "ReportParameter")
            For Each p In parameters
                If Not names.Contains(p.Name) Then
                    Throw New ArgumentException($"The report '{_resource}' declares no parameter '{p.Name}'.", NameOf(parameters))
                End If
            Next
            For Each p In parameters
                _values(p.Name) = p.Value
            Next
        End Sub

        ' Every declared parameter with its value, then the rows of every declared data set. Throws
        ' InvalidOperationException if a data set has no data source of its name or that source
        ' is not a DataTable.
        Friend Function RenderText() As String
            Dim text As New StringBuilder()
            For Each name In Declared("ReportParameters", "ReportParameter")
                Dim value As String = Nothing
                _values.TryGetValue(name, value)
                text.AppendLine($"{name}: {value}")
            Next
            For Each name In Declared("DataSets", "DataSet")
                Dim source = DataSources.FirstOrDefault(Function(s) s.Name = name)
                If source Is Nothing Then
                    Throw New InvalidOperationException($"No data source was given for the data set '{name}' of the report '{_resource}'.")
                End If
                Dim table = TryCast(source.Value, DataTable)
                If table Is Nothing Then
                    Throw New InvalidOperationException($"The data source '{name}' is not a DataTable.")
                End If
                Dim lines = {table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()}.Concat(
                    table.Rows.Cast(Of DataRow)().Select(Function(r) r.ItemArray.Select(Function(v) Convert.ToString(v)).ToArray())).ToList()
                Dim widths = Enumerable.Range(0, table.Columns.Count).Select(Function(i) lines.Max(Function(l) l(i).Length)).ToArray()
                text.AppendLine().AppendLine(name)
                For Each line In lines
                    text.AppendLine(String.Join(" | ", line.Select(Function(v, i) v.PadRight(widths(i)))).TrimEnd())
                Next
            Next
            Return text.ToString()
        End Function

        ' The Name attributes of the definition's <group>/<item> elements, in their order.
        Private Function Declared(group As String, item As String) As List(Of String)
            Dim report = Definition()
            Dim ns = report.Name.Namespace
            Return report.Elements(ns + group).Elements(ns + item).Select(Function(e) CStr(e.Attribute("Name"))).ToList()
        End Function

        ' Throws InvalidOperationException if no resource is set, no loaded assembly holds it, or
        ' it is not a report definition.
        Private Function Definition() As XElement
            If _definition Is Nothing Then
                If String.IsNullOrEmpty(_resource) Then
                    Throw New InvalidOperationException("ReportEmbeddedResource is not set.")
                End If
                Dim holder = AppDomain.CurrentDomain.GetAssemblies().FirstOrDefault(
                    Function(a) Not a.IsDynamic AndAlso a.GetManifestResourceNames().Contains(_resource))
                If holder Is Nothing Then
                    Throw New InvalidOperationException($"No loaded assembly embeds the report definition '{_resource}'.")
                End If
                Using stream = holder.GetManifestResourceStream(_resource)
                    Dim report = XDocument.Load(stream).Root
                    If report.Name.LocalName <> "Report" Then
                        Throw New InvalidOperationException($"'{_resource}' is not a report definition.")
                    End If
                    _definition = report
                End Using
            End If
            Return _definition
        End Function
    End Class
End Namespace
