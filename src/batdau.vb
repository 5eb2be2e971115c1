''' <summary>
''' Start-up dialog that fixes the reporting period for the session. On confirm it checks the period
''' and year, then reads the unit and signer details from the thongtin table of the shared database
''' into globals through htracuu. It then sets the period caption and the data connection _fdata,
''' writes the headings on Chinh and closes. Quitting ends the whole application, not just this
''' form. Both text boxes accept only digits and Backspace.
''' </summary>
Public Class batdau

    ''' <summary>
    ''' Kỳ 1..12 is a month, 13 six months and 14 twelve months, as khaithac counts them. The
    ''' period's data file is named as khaithac.congdon looks for it and starts as a copy of
    ''' mau.mdb.
    ''' </summary>
    Private Sub Bdongy_Click(sender As Object, e As EventArgs) Handles Bdongy.Click
        Dim ky As Integer = Val(Tky.Text)
        Dim nam As Integer = Val(Tnam.Text)
        ' Val gives 0 for an empty box, so a blank period or year fails here too; the year must be
        ' 2019 or later.
        If ky < 1 Or ky > 14 Or nam < 2019 Then
            MsgBox("Xem lại kỳ thống kê!")
            Exit Sub
        End If
        _ky = ky.ToString
        _nam = nam.ToString
        _xdonvi = htracuu("donvi", _fchung, "thongtin", "1=1")
        _xtendonvi = htracuu("tendonvi", _fchung, "thongtin", "1=1")
        _xcoquan = htracuu("coquan", _fchung, "thongtin", "1=1")
        _xdiadanh = htracuu("diadanh", _fchung, "thongtin", "1=1")
        _tenbieu = htracuu("tenbieu", _fchung, "thongtin", "1=1")
        _lapbieu = htracuu("lapbieu", _fchung, "thongtin", "1=1")
        _tlapbieu = htracuu("tlapbieu", _fchung, "thongtin", "1=1")
        _lanhdao = htracuu("lanhdao", _fchung, "thongtin", "1=1")
        _tlanhdao = htracuu("tlanhdao", _fchung, "thongtin", "1=1")
        If ky = 13 Then
            _tgthongke = "6 tháng năm " & _nam
        ElseIf ky = 14 Then
            _tgthongke = "12 tháng năm " & _nam
        Else
            _tgthongke = "Tháng " & ky.ToString("00") & " năm " & _nam
        End If
        ' For period 3 of 2024 the name ends B<_bieu>0324.t<_xdonvi>: the period as two digits,
        ' then the year minus 2000.
        Dim tep As String = _thumuc & "data\B" & _bieu & ky.ToString("00") & (nam - 2000).ToString & ".t" & _xdonvi
        ' An existing file is reused, so reopening a period keeps its entries.
        If Not System.IO.File.Exists(tep) Then
            My.Computer.FileSystem.CopyFile(_thumuc & "chung\mau.mdb", tep)
        End If
        _fdata = _sdriver & "Data Source=" & tep
        Chinh.tieudebieu.Text = _tenbieu
        Chinh.Lcoquan.Text = _xcoquan & " " & _xtendonvi
        Chinh.Lky.Text = _tgthongke
        Me.Close()
    End Sub

    Private Sub Bthoat_Click(sender As Object, e As EventArgs) Handles Bthoat.Click
        End
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tky.KeyPress, Tnam.KeyPress
        If e.KeyChar = ControlChars.Back Then Exit Sub
        If Char.IsNumber(e.KeyChar) Then Exit Sub
        e.Handled = True
    End Sub
End Class
