Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

Public Class donvibc

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.ReportViewer1.Reset()
        Me.Close()
    End Sub

    Private Sub donvibc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing the viewer on every load keeps a report from an earlier opening of this form
        ' from showing.
        Me.ReportViewer1.Reset()
    End Sub

    ''' <summary>
    ''' Lists once each unit that has rows in haicap1 or haicap2, which Chinh rebuilds before this
    ''' form opens, with its name from dv in chung.mdb.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim con1 As New OleDbConnection(_fdata)
        Dim adapter As OleDbDataAdapter
        Dim table As New DataTable
        con1.Open()
        ' The union drops codes repeated across both tables, and the left join keeps codes missing
        ' from dv, with an empty name. first() takes one name per code should dv list a code
        ' twice. chung.mdb is read through the data file's own connection by naming its path in
        ' brackets.
        adapter = New OleDbDataAdapter("select h.dv,first(dv.noidung) as noidung from (select dv from haicap1 union select dv from haicap2) as h left join [" & _thumuc & "chung\chung.mdb].[dv] on h.dv=dv.ma group by h.dv order by h.dv", con1)
        adapter.Fill(table)
        Me.ReportViewer1.Reset()
        Me.ReportViewer1.ProcessingMode = ProcessingMode.Local
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", table))
        ' The .rdlc must declare a dataset named DataSet1 and the parameters kythongke and bieuso,
        ' as supplied here.
        ReportViewer1.LocalReport.ReportPath = _thumuc & "\b" & _bieu & "\donvibc.rdlc"
        Dim listparames As New List(Of ReportParameter)()
        listparames.Add(New ReportParameter("kythongke", Chinh.Lky.Text))
        ' For a _bieu of 05 this reads "Biểu số 05/2019".
        listparames.Add(New ReportParameter("bieuso", "Biểu số " & _bieu & "/2019"))
        Me.ReportViewer1.LocalReport.SetParameters(listparames)
        Me.ReportViewer1.RefreshReport()
        adapter.Dispose()
        con1.Close()
    End Sub
End Class
