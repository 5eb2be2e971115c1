' Builds cumulative statistics for a chosen period and shows them either as a local RDLC report or
' as a per-unit grid that can be exported to Excel. congdon is the shared first step: it reads and
' checks the period, empties haicap1 and haicap2 in the _fdata database, and appends rows from
' each month's data file that exists. Bthuchien then passes the filled tables to tbaocao and
' renders bcchuan.rdlc with parameters built from the period and unit. Button2 and Button3 instead
' sum haicap1 or haicap2 per unit into dluoi. Their query is kept in fsql and lsql, which Button1
' reuses for the export, so a grid button must run first.
Imports System.Data.OleDb

Public Class khaithac
    ''' <summary>
    ''' Period bounds are filled by congdon and read again by Bthuchien for the report's time label;
    ''' xcanam is non-zero only when a whole year is typed in mnam.
    ''' </summary>
    Dim xtunam, xdennam, xtuthang, xdenthang, xcanam As Integer
    ''' <summary>
    ''' xcapbc collects the report's level caption; fsql and lsql hold the select list and the
    ''' from/group-by tail of the last grid query so Button1 can wrap them around an INTO clause.
    ''' </summary>
    Dim xcapbc, dk, fsql, lsql As String
    Private Sub Bthoat_Click(sender As Object, e As EventArgs) Handles Bthoat.Click
        ReportViewer1.Reset()
        Me.Close()
    End Sub
    Private Sub Bthuchien_Click(sender As Object, e As EventArgs) Handles Bthuchien.Click
        thung.Visible = False
        ReportViewer1.Visible = True
        xcapbc = "Cộng dồn "
        ' congdon must succeed first because it refills haicap1 and haicap2; on a rejected period
        ' nothing below runs.
        If Not congdon() Then Exit Sub
        ' Both calls work on the tables just filled: haicap1 covers fields 1 to _struongp1,
        ' haicap2 the fields after it up to _struongp2.
        tbaocao("haicap1", 1, _struongp1)
        tbaocao("haicap2", _struongp1 + 1, _struongp2)
        _bang = "haicap"

        Dim cn As New OleDb.OleDbConnection
        Dim datatable As New DataTable
        Dim adapter As OleDbDataAdapter

        cn.ConnectionString = _fchung
        cn.Open()
        ' The background table comes from the _fchung database, not _fdata, and its name is "nen"
        ' followed by the form number _bieu.
        adapter = New OleDbDataAdapter("select * from nen" & _bieu, cn)

        Try
            adapter.Fill(datatable)
        Finally
            cn.Close()
        End Try
        ReportViewer1.Reset()
        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        ReportViewer1.LocalReport.DataSources.Clear()
        Dim rds2 As New Microsoft.Reporting.WinForms.ReportDataSource

        ' The report reads the nen rows through the data source name DataSet1; rds2 is added with
        ' no name or data.
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", datatable))
        ReportViewer1.LocalReport.DataSources.Add(rds2)
        ' Each form number has its own folder: if _bieu were "3", the path would end in
        ' \b3\bcchuan.rdlc.
        ReportViewer1.LocalReport.ReportPath = _thumuc & "\b" & _bieu & "\bcchuan.rdlc"

        Dim rpt As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
        Dim rppa As Microsoft.Reporting.WinForms.ReportParameter = Nothing
        rppa = New Microsoft.Reporting.WinForms.ReportParameter("tieude", _tenbieu)
        rpt.Add(rppa)
        rppa = New Microsoft.Reporting.WinForms.ReportParameter("coquan", _xcoquan & " " & _xtendonvi)
        rpt.Add(rppa)
        ' In whole-year mode, month code 13 is labeled as six months and any other code as twelve
        ' months of that year; xcapbc is cleared, so the caption loses the cumulative prefix.
        If xcanam > 0 Then
            If xtuthang = 13 Then
                rppa = New Microsoft.Reporting.WinForms.ReportParameter("thoigian", "6 tháng " & Str(xtunam))
            Else
                rppa = New Microsoft.Reporting.WinForms.ReportParameter("thoigian", "12 tháng " & Str(xtunam))
            End If
            xcapbc = ""
        Else
            rppa = New Microsoft.Reporting.WinForms.ReportParameter("thoigian", "Từ tháng " & Ttuthang.Text & "/" & Ttunam.Text & " đến tháng " & Tdenthang.Text & "/" & Tdennam.Text)
        End If
        rpt.Add(rppa)
        rppa = New Microsoft.Reporting.WinForms.ReportParameter("bieuso", "Biểu số " & _bieu & "/2019")
        rpt.Add(rppa)

        rppa = New Microsoft.Reporting.WinForms.ReportParameter("nguoilap", _lapbieu)
        rpt.Add(rppa)
        rppa = New Microsoft.Reporting.WinForms.ReportParameter("lanhdao", _lanhdao)
        rpt.Add(rppa)
        rppa = New Microsoft.Reporting.WinForms.ReportParameter("tnguoilap", _tlapbieu)
        rpt.Add(rppa)
        rppa = New Microsoft.Reporting.WinForms.ReportParameter("tlanhdao", _tlanhdao)
        rpt.Add(rppa)
        rppa = New Microsoft.Reporting.WinForms.ReportParameter("ngayky", "")
        rpt.Add(rppa)

        ' Comparing a String with Nothing in VB treats Nothing as the empty string, so these tests
        ' mean the box is not empty.
        If Ccap.Text <> Nothing Then
            xcapbc = xcapbc & "." & Ccap.Text
        Else
            xcapbc = xcapbc & " Hai cấp"
        End If
        ' A chosen unit replaces the whole caption, discarding the level text built above.
        If Tdonvi.Text <> Nothing Then
            dk = " dv='" & Tdonvi.Text & "'"
            xcapbc = "Đơn vị " & Tdonvi.Text
        End If
        rppa = New Microsoft.Reporting.WinForms.ReportParameter("capbaocao", xcapbc)
        rpt.Add(rppa)
        ReportViewer1.LocalReport.SetParameters(rpt)
        ReportViewer1.RefreshReport()
        adapter.Dispose()
    End Sub
    Private Sub Bkhaithac_Click(sender As Object, e As EventArgs) Handles Bkhaithac.Click
        ' _bang is set before the dialog opens: tdata for province level, hdata for district
        ' level, haicap otherwise. After the dialog closes, the value left in _xgiatri fills
        ' Tdonvi.
        _bang = "haicap"
        If Ccap.Text = "Cấp tỉnh" Then _bang = "tdata"
        If Ccap.Text = "Cấp huyện" Then _bang = "hdata"
        tracuu.ShowDialog()
        Tdonvi.Text = _xgiatri
    End Sub
    Private Sub khaithac_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReportViewer1.Reset()
    End Sub
    Function congdon() As Boolean
        ' Every bound is reset, so a blank box fails the check instead of reusing the last run's
        ' value.
        xcanam = 0
        xtunam = 0
        xdennam = 0
        xtuthang = 0
        xdenthang = 0
        Dim r As RadioButton
        ' A box left empty leaves its value at zero, which the check below rejects, so no value
        ' is kept from the previous run.
        If Ttunam.Text <> Nothing Then xtunam = Ttunam.Text
        If Tdennam.Text <> Nothing Then xdennam = Tdennam.Text
        If Ttuthang.Text <> Nothing Then xtuthang = Ttuthang.Text
        If Tdenthang.Text <> Nothing Then xdenthang = Tdenthang.Text
        If mnam.Text <> Nothing Then
            xcanam = mnam.Text
        End If
        ' In whole-year mode, the year typed in mnam becomes both bounds. The month code comes
        ' from the first checked radio button in GroupBox1.
        If xcanam > 0 Then
            xtunam = xcanam
            xdennam = xcanam
            For Each r In Me.GroupBox1.Controls.OfType(Of RadioButton)()
                If r.Checked Then
                    ' Characters 12 and 13 of the name hold the code: "RadioButton13" gives "13"
                    ' and "RadioButton14" gives "14", converted implicitly to Integer.
                    xtuthang = Mid(r.Name, 12, 2)
                    xdenthang = xtuthang
                    Exit For
                End If
            Next r
        End If

        ' Accepted months run from 1 to 14, so codes 13 and 14 pass. Years start at 2019, and the
        ' end year may not precede the start year.
        If xtuthang < 1 Or xdenthang < 1 Or xtuthang > 14 _
            Or xdenthang > 14 Or xtunam < 2019 Or xdennam < xtunam Then
            MsgBox("Xem lại kỳ thống kê!")
            Return False
        End If
        Dim data As New OleDbConnection
        Dim com As New OleDbCommand
        Dim thangnam, xlenh As String
        thangnam = ""
        data = New OleDbConnection(_fdata)
        data.Open()
        Try
            ' Both work tables are emptied first so each run accumulates only the chosen period.
            Dim xoa As String = "delete from haicap1"
            com = New OleDbCommand(xoa, data)
            com.ExecuteNonQuery()
            xoa = "delete from haicap2"
            com = New OleDbCommand(xoa, data)
            com.ExecuteNonQuery()
            ' Without a unit, the condition " True " keeps every row; with one, the positional ?
            ' is bound to Tdonvi.Text on each command below.
            Dim dk1 As String = " True "
            If Tdonvi.Text <> Nothing Then
                dk1 = " dv=?"
            End If
            Dim tiento As String = _thumuc & "\data\B" & _bieu
            Dim tuthang As Integer
            Dim denthang As Integer
            ' The first year starts at the chosen month and the last stops at the end month; years
            ' between take 1 to 12. For example, 11/2019 to 2/2020 visits months 11 and 12 of
            ' 2019, then 1 and 2 of 2020.
            For iNam = xtunam To xdennam
                If iNam = xtunam Then
                    tuthang = xtuthang
                Else
                    tuthang = 1
                End If
                If iNam = xdennam Then
                    denthang = xdenthang
                Else
                    denthang = 12
                End If
                For iThang = tuthang To denthang
                    ' The month is zero-padded and the year cut to two digits: March 2021 gives
                    ' "0321", so the file is tiento & "0321.t" & _xdonvi.
                    thangnam = iThang.ToString & (iNam - 2000).ToString
                    If iThang < 10 Then
                        thangnam = "0" & iThang.ToString & (iNam - 2000).ToString
                    End If
                    ' Months without a file are skipped silently.
                    If System.IO.File.Exists(tiento & thangnam & ".t" & _xdonvi) Then
                        ' Province level imports only the tdata tables and district level only the
                        ' hdata tables; any other text in Ccap imports both into the same work
                        ' tables.
                        If Ccap.Text <> "Cấp tỉnh" Then
                            xlenh = "INSERT INTO haicap1 select * from [hdata1] in '" & tiento & thangnam & ".t" & _xdonvi & "' where " & dk1
                            com = New OleDbCommand(xlenh, data)
                            If Tdonvi.Text <> Nothing Then com.Parameters.AddWithValue("dv", Tdonvi.Text)
                            com.ExecuteNonQuery()
                            xlenh = "INSERT INTO haicap2 select * from [hdata2] in '" & tiento & thangnam & ".t" & _xdonvi & "' where " & dk1
                            com = New OleDbCommand(xlenh, data)
                            If Tdonvi.Text <> Nothing Then com.Parameters.AddWithValue("dv", Tdonvi.Text)
                            com.ExecuteNonQuery()
                        End If
                        If Ccap.Text <> "Cấp huyện" Then
                            xlenh = "INSERT INTO haicap1 select * from [tdata1] in '" & tiento & thangnam & ".t" & _xdonvi & "' where " & dk1
                            com = New OleDbCommand(xlenh, data)
                            If Tdonvi.Text <> Nothing Then com.Parameters.AddWithValue("dv", Tdonvi.Text)
                            com.ExecuteNonQuery()
                            xlenh = "INSERT INTO haicap2 select * from [tdata2] in '" & tiento & thangnam & ".t" & _xdonvi & "' where " & dk1
                            com = New OleDbCommand(xlenh, data)
                            If Tdonvi.Text <> Nothing Then com.Parameters.AddWithValue("dv", Tdonvi.Text)
                            com.ExecuteNonQuery()
                        End If
                    End If
                Next
            Next
        Finally
            ' The connection closes even if an insert throws; the exception then leaves congdon,
            ' and the caller's later steps do not run.
            data.Close()
            com.Dispose()
        End Try
        Return True
    End Function

    Private Sub Ttuthang_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Ttuthang.KeyPress
        ' Accepts only BackSpace and digits
        If e.KeyChar <> ChrW(Keys.Back) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Ttunam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Ttunam.KeyPress
        ' Accepts only BackSpace and digits
        If e.KeyChar <> ChrW(Keys.Back) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Tdenthang_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tdenthang.KeyPress
        ' Accepts only BackSpace and digits
        If e.KeyChar <> ChrW(Keys.Back) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Tdennam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tdennam.KeyPress
        ' Accepts only BackSpace and digits
        If e.KeyChar <> ChrW(Keys.Back) Then
            If Not Char.IsNumber(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim data As New OleDbConnection
        Dim data1 As New DataSet
        Dim da As OleDbDataAdapter
        Dim i As Integer = 0
        xcapbc = "Cộng dồn "
        If Not congdon() Then Exit Sub
        thung.Visible = True
        ReportViewer1.Visible = False
        data = New OleDbConnection(_fdata)
        data1 = New DataSet
        da = New OleDbDataAdapter
        data.Open()
        ' Groups haicap1 by unit code and sums each field from d1 to d_struongp1. The unit name
        ' comes from the dv table of chung.mdb, and the left join keeps codes with no name.
        fsql = "SELECT haicap1.dv as [Mã đơn vị],first(dv.noidung) as [Tên đơn vị]"
        For i = 1 To _struongp1
            fsql = fsql & ",sum(haicap1.d" & i.ToString & ") as d" & i.ToString
        Next i
        ' fsql and lsql stay on the form for the Excel export.
        lsql = " from [haicap1] left join [" & _thumuc & "chung\chung.mdb].[dv] on haicap1.dv=dv.ma group by haicap1.dv"
        da = New OleDbDataAdapter(fsql & lsql, data)
        da.Fill(data1, "haicap1")
        ' With no rows, the grid keeps whatever it showed before.
        If data1.Tables("haicap1").Rows.Count > 0 Then
            dluoi.DataSource = data1.Tables("haicap1")
            ' The code and name columns stay frozen and shaded when scrolling sideways.
            dluoi.Columns(0).Frozen = True
            dluoi.Columns(1).Frozen = True
            dluoi.Columns(0).DefaultCellStyle.BackColor = Color.AntiqueWhite
            dluoi.Columns(1).DefaultCellStyle.BackColor = Color.AntiqueWhite
            dluoi.ColumnHeadersDefaultCellStyle.BackColor = Color.AntiqueWhite
        End If
        da.Dispose()
        data1.Dispose()
        data.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' ".xlsx" is appended to the typed name, so the user enters the full path without an
        ' extension.
        Dim tenfile As String = InputBox("Tên file Excel bao gồm cả thư mục", "Chuyển dữ liệu ra File Excel theo đơn vị")
        If tenfile = Nothing Then Exit Sub
        Dim data As New OleDbConnection
        Dim com As New OleDbCommand
        data = New OleDbConnection(_fdata)
        data.Open()
        Try
            Dim xlenh As String
            ' INTO is inserted between the saved select list and its from/group-by tail, writing
            ' sheet tonghop of a new workbook with a header row. Before any grid button has run,
            ' fsql is unset and the command fails into the Catch.
            xlenh = fsql & " INTO [Excel 12.0 Xml;DATABASE=" & tenfile & ".xlsx;HDR=Yes;].[tonghop] " & lsql
            com = New OleDbCommand(xlenh, data)
            com.ExecuteNonQuery()
            MsgBox("Đã thực hiện xong!")
        Catch ex As Exception
            MsgBox("Tên file không hợp lệ hoặc đã tồn tại!" & vbCrLf & ex.Message)
        End Try
        data.Close()
        com.Dispose()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim data As New OleDbConnection
        Dim data1 As New DataSet
        Dim da As OleDbDataAdapter
        Dim i As Integer = 0
        xcapbc = "Cộng dồn "
        If Not congdon() Then Exit Sub
        thung.Visible = True
        ReportViewer1.Visible = False
        data = New OleDbConnection(_fdata)
        data1 = New DataSet
        da = New OleDbDataAdapter
        data.Open()
        fsql = "SELECT haicap2.dv as [Mã đơn vị],first(dv.noidung) as [Tên đơn vị]"
        ' Same query over haicap2, summing fields _struongp1+1 to _struongp2; the grid is not
        ' restyled here.
        For i = _struongp1 + 1 To _struongp2
            fsql = fsql & ",sum(haicap2.d" & i.ToString & ") as d" & i.ToString
        Next i
        lsql = " from [haicap2] left join [" & _thumuc & "chung\chung.mdb].[dv] on haicap2.dv=dv.ma group by haicap2.dv"
        da = New OleDbDataAdapter(fsql & lsql, data)
        da.Fill(data1, "haicap2")
        If data1.Tables("haicap2").Rows.Count > 0 Then
            dluoi.DataSource = data1.Tables("haicap2")
        End If
        da.Dispose()
        data1.Dispose()
        data.Close()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Range mode enables gcong and clears the year box, so congdon uses the typed month and
        ' year bounds.
        gcong.Enabled = True
        mnam.Enabled = False
        mnam.Text = ""
    End Sub

    Private Sub RadioButton13_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton13.CheckedChanged
        ' Whole-year mode clears the range boxes, so only mnam and the radio month code feed
        ' congdon. CheckedChanged also fires on uncheck, so moving between 13 and 14 runs both
        ' handlers with the same result.
        gcong.Enabled = False
        Ttuthang.Text = ""
        Tdenthang.Text = ""
        Ttunam.Text = ""
        Tdennam.Text = ""
        mnam.Enabled = True
    End Sub

    Private Sub RadioButton14_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton14.CheckedChanged
        gcong.Enabled = False
        Ttuthang.Text = ""
        Tdenthang.Text = ""
        Ttunam.Text = ""
        Tdennam.Text = ""
        mnam.Enabled = True
    End Sub
End Class
