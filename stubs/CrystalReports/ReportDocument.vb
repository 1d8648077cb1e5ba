' Stands in for SAP Crystal Reports for .NET (assemblies CrystalDecisions.CrystalReports.Engine and
' CrystalDecisions.Shared), with only the members the POS calls. It renders nothing graphically:
' PrintToPrinter writes a plain-text rendering of what the report was given (report file name,
' parameter values, the data table's columns and one line per row, subreports likewise) to a .txt
' file beside the .rpt path. No .rpt file is read or needed.
Imports System.Collections.Generic
Imports System.Data
Imports System.IO
Imports System.Text

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Private fileName As String
        Private data As DataTable
        Private ReadOnly subs As New List(Of ReportDocument)
        Public ReadOnly Property DataDefinition As New DataDefinition

        Public Sub Load(ByVal filename As String)
            Me.fileName = filename
        End Sub

        Public Sub SetDataSource(ByVal dataSet As Object)
            data = dataSet
        End Sub

        Public ReadOnly Property Subreports(ByVal index As Integer) As ReportDocument
            Get
                While subs.Count <= index
                    subs.Add(New ReportDocument)
                End While
                Return subs(index)
            End Get
        End Property

        ''' <summary>Writes the rendering to the .rpt path with .txt instead of .rpt ("rassdk://" dropped, '\' as '/').</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim sb As New StringBuilder
            sb.AppendLine("Report: " & Path.GetFileName(fileName.Replace("\", "/")))
            Render(sb)
            For i As Integer = 0 To subs.Count - 1
                sb.AppendLine("Subreport " & i & ":")
                subs(i).Render(sb)
            Next
            Dim target As String = Path.ChangeExtension(fileName.Replace("rassdk://", "").Replace("\", "/"), ".txt")
            File.WriteAllText(target, sb.ToString(), New UTF8Encoding(False))
        End Sub

        ''' <summary>Lets go of the report file, its data and its subreports.</summary>
        Public Sub Close()
            fileName = Nothing
            data = Nothing
            subs.Clear()
        End Sub

        Public Sub Dispose()
            Close()
        End Sub

        Private Sub Render(ByVal sb As StringBuilder)
            For Each p As KeyValuePair(Of String, ParameterFieldDefinition) In DataDefinition.ParameterFields.Fields
                sb.AppendLine("Parameter " & p.Key & " = " & String.Join(", ", p.Value.Values))
            Next
            If data Is Nothing Then Return
            Dim names As New List(Of String)
            For Each c As DataColumn In data.Columns
                names.Add(c.ColumnName)
            Next
            sb.AppendLine(String.Join(vbTab, names))
            For Each r As DataRow In data.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                sb.AppendLine(String.Join(vbTab, r.ItemArray))
            Next
        End Sub
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New ParameterFieldDefinitions
    End Class

    Public Class ParameterFieldDefinitions
        Friend ReadOnly Fields As New Dictionary(Of String, ParameterFieldDefinition)

        Default Public ReadOnly Property Item(ByVal fieldName As String) As ParameterFieldDefinition
            Get
                If Not Fields.ContainsKey(fieldName) Then Fields(fieldName) = New ParameterFieldDefinition
                Return Fields(fieldName)
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Friend Values As New List(Of Object)

        Public Sub ApplyCurrentValues(ByVal currentValues As CrystalDecisions.Shared.ParameterValues)
            Values = New List(Of Object)
            For Each v As CrystalDecisions.Shared.ParameterDiscreteValue In currentValues.Items
                Values.Add(v.Value)
            Next
        End Sub
    End Class
End Namespace

Namespace CrystalDecisions.Shared
    Public Class ParameterValues
        Friend ReadOnly Items As New List(Of ParameterDiscreteValue)

        Public Sub Add(ByVal value As ParameterDiscreteValue)
            Items.Add(value)
        End Sub
    End Class

    Public Class ParameterDiscreteValue
        Public Property Value As Object
    End Class
End Namespace
