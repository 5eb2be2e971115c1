' Loads a table picked by the shared _bieu value from an OLE DB database and shows it as a local
' RDLC report with header and signature parameters. Loading the form pre-fills the place-and-date
' box, the summary button reads the data and builds the report, and the exit button clears the
' viewer and closes.
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Public Class baocao
    Private Sub baocao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Whatever this box holds when the summary button is clicked becomes the ngayky parameter.
        tngaybc.Text = _xdiadanh + ", ngày " + Date.Now.ToString("dd/MM/yyyy")
        ReportViewer1.Reset()
    End Sub

    Private Sub bthoat_Click(sender As Object, e As EventArgs) Handles bthoat.Click
        ReportViewer1.Reset()
        Me.Close()
    End Sub

    Private Sub btonghop_Click(sender As Object, e As EventArgs) Handles btonghop.Click
        Dim cnchung As New OleDbConnection
        Dim doc As OleDbDataAdapter
        Dim dta As New DataTable
        cnchung.ConnectionString = _fchung
        cnchung.Open()
        ' The table name is "nen" plus _bieu; doubling "]" keeps the name inside its bracket
        ' quoting.
        doc = New OleDbDataAdapter("select * from [nen" + Replace(_bieu, "]", "]]") + "]", cnchung)
        Try
            doc.Fill(dta)
        Finally
            cnchung.Close()
        End Try
        'Code báo cáo
        'Chèn dữ liệu
        ReportViewer1.Reset()
        ReportViewer1.ProcessingMode = ProcessingMode.Local
        ReportViewer1.LocalReport.DataSources.Clear()
        Dim rpds1 As New ReportDataSource()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dta))
        ReportViewer1.LocalReport.DataSources.Add(rpds1)
        ' For _bieu "05" this resolves to _thumuc\b05\bcchuan.rdlc.
        ReportViewer1.LocalReport.ReportPath = _thumuc + "\b" + _bieu + "\bcchuan.rdlc"
        Dim rpr As List(Of ReportParameter) = New List(Of ReportParameter)
        Dim rp As ReportParameter = Nothing
        rp = New ReportParameter("tieude", _tenbieu)
        rpr.Add(rp)
        rp = New ReportParameter("coquan", _xcoquan + " " + _xtendonvi)
        rpr.Add(rp)
        rp = New ReportParameter("thoigian", _tgthongke)
        rpr.Add(rp)
        rp = New ReportParameter("bieuso", "Biểu số " + _bieu + "/2019")
        rpr.Add(rp)
        rp = New ReportParameter("nguoilap", _lapbieu)
        rpr.Add(rp)
        rp = New ReportParameter("lanhdao", _lanhdao)
        rpr.Add(rp)
        rp = New ReportParameter("tnguoilap", _tlapbieu)
        rpr.Add(rp)
        rp = New ReportParameter("tlanhdao", _tlanhdao)
        rpr.Add(rp)
        rp = New ReportParameter("ngayky", tngaybc.Text)
        rpr.Add(rp)
        Dim capbc As String = ""
        ' The first two characters of _bang choose the report level; if none of the three prefixes
        ' match, capbaocao is an empty string.
        If Mid(_bang, 1, 2) = "hd" Then capbc = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then capbc = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "ha" Then capbc = "Thống kê cấp tỉnh + huyện"
        rp = New ReportParameter("capbaocao", capbc)
        rpr.Add(rp)
        ' Each name added above must be a parameter defined in the RDLC file.
        ReportViewer1.LocalReport.SetParameters(rpr)
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        doc.Dispose()
        dta.Dispose()
    End Sub

End Class
