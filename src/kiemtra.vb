' Form that checks the table named in _bang and shows the errors it finds. Load sets the caption
' from the table prefix and loads the rules into _mqt. thloi refills the inloi table with bad
' codes, duplicated units and rows matching each rule. The report button and the text button both
' call thloi first and then present inloi sorted by dv.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

Public Class kiemtra

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Clears the report viewer before the form closes.
        Me.ReportViewer1.Reset()
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'kiểm trả cấp tỉnh DONVI,MA
        thloi()
        Dim con1 As New OleDbConnection
        Dim adapter As New OleDbDataAdapter
        Dim table As New DataTable
        'noi dung
        con1 = New OleDbConnection(_fdata)
        con1.Open()
        'lay cac ket qua 
        adapter = New OleDbDataAdapter("select * from inloi order by dv", con1)
        Try
            adapter.Fill(table)
        Finally
            con1.Close()
        End Try
        Me.ReportViewer1.Reset()
        Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Dim reportData As ReportDataSource = New ReportDataSource()
        ' The rdlc report reads its rows from the data source named "DataSet1".
        Me.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", table))
        Me.ReportViewer1.LocalReport.DataSources.Add(reportData)
        ' Loads the report file from the b<_bieu> folder under _thumuc.
        ReportViewer1.LocalReport.ReportPath = _thumuc & "\b" & _bieu & "\inloi.rdlc"
        Dim listparames As New List(Of ReportParameter)()
        Dim parameter As ReportParameter = Nothing
        parameter = New ReportParameter("kythongke", Chinh.Lky.Text)
        listparames.Add(parameter)
        parameter = New ReportParameter("bieuso", "Biểu số " & _bieu & "/2019")
        listparames.Add(parameter)
        ' The form caption, set in Load from the _bang prefix, is passed to the report as
        ' capbaocao.
        parameter = New ReportParameter("capbaocao", Text)
        listparames.Add(parameter)
        Me.ReportViewer1.LocalReport.SetParameters(listparames)
        Me.ReportViewer1.RefreshReport()
        adapter.Dispose()
        table.Dispose()
    End Sub

    Private Sub kiemtra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer1.Reset()
        ' The first two letters of _bang pick the caption. A prefix other than hd, td or ha keeps
        ' the designer caption.
        If Mid(_bang, 1, 2) = "hd" Then
            Me.Text = "Thống kê cấp huyện"
        End If
        If Mid(_bang, 1, 2) = "td" Then
            Me.Text = "Thống kê cấp tỉnh"
        End If
        If Mid(_bang, 1, 2) = "ha" Then
            Me.Text = "Thống kê cấp tỉnh + huyện"
        End If
        ' Fills _mqt and _slqt, which thloi reads later, so the rules are loaded once per form
        ' open.
        Dsquitac(_fchung, _bquitac)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        thloi()
        Dim cmd As New OleDbCommand
        Dim con As New OleDbConnection
        con.ConnectionString = _fdata
        con.Open()
        ' False overwrites any earlier test.txt instead of appending to it.
        Dim writertest = My.Computer.FileSystem.OpenTextFileWriter(Module1._thumuc & "test.txt", False)
        writertest.WriteLine("KẾT QUẢ KIỂM TRA DỮ LIỆU")
        writertest.WriteLine("Biểu số " & _bieu & "; Kỳ " & Chinh.Lky.Text)
        Using con
            cmd = New OleDbCommand("SELECT * FROM inloi order by dv", con)
            Dim Reader As OleDbDataReader = cmd.ExecuteReader()
            While Reader.Read()
                writertest.WriteLine("Đơn vị: " & Reader.Item("dv").ToString & "  ----   " & Reader.Item("loi").ToString)
            End While
            Reader.Close()
        End Using
        con.Close()
        cmd.Dispose()
        writertest.Flush()
        writertest.Close()
        Process.Start("notepad.exe", Module1._thumuc & "test.txt")
    End Sub
    Sub thloi()
        Dim i As Integer
        Dim con1 As New OleDbConnection
        Dim cmd1 As New OleDbCommand
        con1 = New OleDbConnection(_fdata)
        con1.Open()
        Try
            Dim strSQL As String = "delete from inloi"
            cmd1 = New OleDbCommand(strSQL, con1)
            cmd1.ExecuteNonQuery()
            'cung cap xa
            strSQL = "INSERT INTO inloi(dv,loi) select dv,'Sai mã đơn vị' as loi from [" & _bang & "] where dv not in (select ma from [" & _thumuc & "chung\chung.mdb].[dv])"
            cmd1 = New OleDbCommand(strSQL, con1)
            cmd1.ExecuteNonQuery()

            'luu vao bang loi
            strSQL = "INSERT INTO inloi(dv,loi) select dv,'Trùng đơn vị' as loi from [" & _bang & "] group by dv having count(id)>1"
            cmd1 = New OleDbCommand(strSQL, con1)
            cmd1.ExecuteNonQuery()
            'luu vao bang cac quy tac
            For i = 0 To _slqt - 1
                ' Each rule text is used both as the WHERE condition and as the stored message,
                ' with single quotes doubled only in the message. With no column list, inloi's
                ' columns must match dv, loi in position.
                strSQL = "INSERT INTO inloi select dv,'" & Replace(_mqt(i), "'", "''") & "' as loi from [" & _bang & "] where " & _mqt(i)
                cmd1 = New OleDbCommand(strSQL, con1)
                cmd1.ExecuteNonQuery()
            Next
        Finally
            con1.Close()
        End Try
        cmd1.Dispose()
    End Sub
End Class
