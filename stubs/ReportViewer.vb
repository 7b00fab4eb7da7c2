' Stand-in for the report viewer (Microsoft.Reporting.WinForms), which no registry serves and
' which would not run under Mono: only the members that factor calls. The renderer is not rebuilt:
' on RefreshReport the control lists the embedded report's parameters with the values that were
' set, then the rows of each data source, read through its BindingSource.
Imports System.ComponentModel

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportParameter
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Friend ReadOnly Values As New Dictionary(Of String, String)

        ''' <summary>The names of the parameters that the embedded report defines, in its order.</summary>
        Friend Function ParameterNames() As List(Of String)
            Using definition = GetType(LocalReport).Assembly.GetManifestResourceStream(ReportEmbeddedResource)
                Return (From element In XDocument.Load(definition).Descendants()
                        Where element.Name.LocalName = "ReportParameter"
                        Select element.@Name).ToList()
            End Using
        End Function

        ' Like the real one, refuses a name that the report does not define.
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            Dim defined = ParameterNames()
            For Each parameter In parameters
                If Not defined.Contains(parameter.Name) Then
                    Throw New ArgumentException("The report defines no parameter named " & parameter.Name)
                End If
                Values(parameter.Name) = parameter.Value
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Private ReadOnly Page As New Label With {.AutoSize = True}

        Public Sub New()
            AutoScroll = True
            Controls.Add(Page)
        End Sub

        Public Sub RefreshReport()
            Dim lines As New List(Of String)
            For Each parameterName In LocalReport.ParameterNames()
                Dim value As String = Nothing
                LocalReport.Values.TryGetValue(parameterName, value)
                lines.Add(parameterName & ": " & value)
            Next
            For Each source In LocalReport.DataSources
                Dim rows = CType(source.Value, BindingSource)
                Dim columns = rows.GetItemProperties(Nothing).Cast(Of PropertyDescriptor)().ToList()
                lines.Add("")
                lines.Add(source.Name)
                lines.Add(String.Join(" | ", columns.Select(Function(column) column.Name)))
                For Each row In rows
                    lines.Add(String.Join(" | ", columns.Select(Function(column) column.GetValue(row))))
                Next
            Next
            Page.Text = String.Join(Environment.NewLine, lines)
        End Sub
    End Class

End Namespace
