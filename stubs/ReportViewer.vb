' Stand-in for Microsoft.Reporting.WinForms (the Report Viewer control), which is not available for
' Mono. The .rdlc renderer is not rebuilt: RefreshReport lists, in a read-only text box, the report's
' name, layout, parameters and the rows of each data source, so what the program computed can be seen.
' Only the members the program uses are given.
Imports System.Collections.ObjectModel
Imports System.Text

Namespace Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        Percent
        PageWidth
        FullPage
    End Enum

    Public Class ReportParameter
        Private ReadOnly _name As String
        Private ReadOnly _values As String()

        Public Sub New(ByVal name As String, ByVal value As String)
            _name = name
            _values = New String() {value}
        End Sub

        Public Sub New(ByVal name As String, ByVal values As String())
            _name = name
            _values = If(values, New String() {})
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property Values() As String()
            Get
                Return _values
            End Get
        End Property
    End Class

    Public Class ReportDataSource
        Public Property Name() As String = ""
        ' A BindingSource, DataTable or other list whose rows the report shows.
        Public Property Value() As Object
    End Class

    Public Class LocalReport
        Private ReadOnly _dataSources As New Collection(Of ReportDataSource)
        Private ReadOnly _parameters As New List(Of ReportParameter)

        Public Property DisplayName() As String = ""
        ''' <summary>
        ''' EnableExternalImages is stored but never read, and ReportEmbeddedResource is only
        ''' printed as the layout line; the real LocalReport loads its .rdlc layout from that
        ''' embedded resource and loads external images only when the flag is set.
        ''' </summary>
        Public Property EnableExternalImages() As Boolean
        Public Property ReportEmbeddedResource() As String = ""

        Public ReadOnly Property DataSources() As Collection(Of ReportDataSource)
            Get
                Return _dataSources
            End Get
        End Property

        ' A parameter set again replaces the earlier value of the same name.
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                _parameters.RemoveAll(Function(q) String.Equals(q.Name, p.Name, StringComparison.OrdinalIgnoreCase))
                _parameters.Add(p)
            Next
        End Sub

        ''' <summary>The report as plain text: name, layout, parameters, then each data source's
        ''' rows as "column=value" lines.</summary>
        Friend Function RenderText() As String
            Dim sb As New StringBuilder()
            sb.AppendLine("Report: " & DisplayName)
            sb.AppendLine("Layout: " & ReportEmbeddedResource)
            sb.AppendLine()
            sb.AppendLine("Parameters:")
            For Each p As ReportParameter In _parameters
                sb.AppendLine("  " & p.Name & " = " & String.Join(" | ", p.Values))
            Next
            For Each ds As ReportDataSource In _dataSources
                sb.AppendLine()
                Dim rows As IEnumerable = Nothing
                If TypeOf ds.Value Is DataTable Then
                    rows = CType(ds.Value, DataTable).DefaultView
                ElseIf TypeOf ds.Value Is BindingSource Then
                    rows = CType(ds.Value, BindingSource).List
                Else
                    rows = TryCast(ds.Value, IEnumerable)
                End If
                sb.AppendLine("Data source " & ds.Name & ":")
                If rows Is Nothing Then Continue For
                Dim n As Integer = 0
                For Each item As Object In rows
                    n += 1
                    Dim row As DataRow = Nothing
                    If TypeOf item Is DataRowView Then row = CType(item, DataRowView).Row
                    If TypeOf item Is DataRow Then row = CType(item, DataRow)
                    If row Is Nothing Then
                        sb.AppendLine("  " & n & ": " & Convert.ToString(item))
                        Continue For
                    End If
                    Dim cells As New List(Of String)
                    For Each col As DataColumn In row.Table.Columns
                        cells.Add(col.ColumnName & "=" & Convert.ToString(row(col)).Trim())
                    Next
                    sb.AppendLine("  " & n & ": " & String.Join("; ", cells))
                Next
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _localReport As New LocalReport()
        Private ReadOnly _text As New TextBox()

        Public Sub New()
            _text.Multiline = True
            _text.ReadOnly = True
            _text.ScrollBars = ScrollBars.Both
            _text.WordWrap = False
            _text.Font = New Font(FontFamily.GenericMonospace, 9)
            _text.Dock = DockStyle.Fill
            Controls.Add(_text)
        End Sub

        Public ReadOnly Property LocalReport() As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        ''' <summary>
        ''' These three are stored and never read in this stub, so nothing changes on screen, unlike
        ''' the real viewer, where they show or hide the Back and Document Map toolbar buttons and
        ''' set how pages are zoomed.
        ''' </summary>
        Public Property ShowBackButton() As Boolean = True
        Public Property ShowDocumentMapButton() As Boolean = True
        Public Property ZoomMode() As ZoomMode = ZoomMode.Percent

        Public Sub RefreshReport()
            _text.Text = _localReport.RenderText().Replace(Environment.NewLine, vbCrLf)
            _text.Select(0, 0)
        End Sub
    End Class

End Namespace
