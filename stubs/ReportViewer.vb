' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), which does not exist on
' Linux. It is no renderer: RefreshReport reads the .rdlc at ReportPath (a missing file fails),
' refuses a parameter that the report does not declare, and shows the parameter values and the
' rows of the data source in a grid.
Imports System.Xml.Linq

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class ReportDataSource
        Public Sub New()
        End Sub

        Public Sub New(name As String, dataSourceValue As Object)
            Me.Name = name
            Value = dataSourceValue
        End Sub

        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportParameter
        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String
        Public Property Value As String
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportPath As String
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            ' Each call appends, so a name set twice is kept and listed twice; the real
            ' LocalReport keeps one value per parameter name.
            Me.Parameters.AddRange(parameters)
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl
        Public ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Public ReadOnly ThamSo As New Label With {.Dock = DockStyle.Top, .AutoSize = True}

        Public Sub New()
            Controls.Add(Grid)
            Controls.Add(ThamSo)
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public Property ProcessingMode As ProcessingMode
        Public Property LocalReport As New LocalReport

        Public Sub Reset()
            LocalReport = New LocalReport
            Grid.DataSource = Nothing
            ThamSo.Text = ""
        End Sub

        Public Sub RefreshReport()
            Dim rdl As XDocument = XDocument.Load(LocalReport.ReportPath.Replace("\", "/"))
            Dim khai = rdl.Descendants().Where(Function(x) x.Name.LocalName = "ReportParameter").Select(Function(x) x.Attribute("Name").Value).ToList()
            Dim dong As New List(Of String)
            For Each p As ReportParameter In LocalReport.Parameters
                If Not khai.Contains(p.Name) Then Throw New ArgumentException("'" & p.Name & "' is not a parameter of the report " & LocalReport.ReportPath)
                dong.Add(p.Name & ": " & p.Value)
            Next
            ThamSo.Text = String.Join(Environment.NewLine, dong)
            Dim tap = rdl.Descendants().Where(Function(x) x.Name.LocalName = "DataSet").Select(Function(x) x.Attribute("Name").Value)
            Grid.DataSource = LocalReport.DataSources.FirstOrDefault(Function(d) tap.Contains(d.Name))?.Value
        End Sub

        ''' <summary>
        ''' The body is empty, so the view never changes, unlike ReportViewer, which switches
        ''' between normal and print layout.
        ''' </summary>
        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub
    End Class
End Namespace
