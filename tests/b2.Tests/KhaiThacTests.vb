Imports ClosedXML.Excel

Public Class KhaiThacTests
    ''' <summary>Rows of three periods' files, each entered after choosing its period in batdau.</summary>
    Private Shared Function BaKy() As Kho
        ' Periods 2, 3 and 4 of 2021 each get their own data file; the Kho is left on period 4,
        ' the last one chosen.
        Dim k As New Kho("2", "2021")
        k.Du("insert into tdata1(dv,d1) values('001',100)")
        k.Chon("3", "2021")
        k.Du("insert into tdata1(dv,d1) values('001',10)")
        k.Du("insert into hdata1(dv,d1,d247) values('002',4,1)")
        k.Du("insert into hdata2(dv,d248) values('002',6)")
        k.Chon("4", "2021")
        k.Du("insert into tdata1(dv,d1) values('001',20)")
        k.Du("insert into hdata1(dv,d1) values('003',5)")
        Return k
    End Function

    ''' <summary>
    ''' Opens khaithac with a span of months in 2021 filled in but not run; the caller presses the
    ''' button that runs it.
    ''' </summary>
    Private Shared Function MoKhaiThac(tuthang As String, denthang As String) As khaithac
        Dim f As New khaithac
        f.Show()
        f.Ttuthang.Text = tuthang
        f.Ttunam.Text = "2021"
        f.Tdenthang.Text = denthang
        f.Tdennam.Text = "2021"
        Return f
    End Function

    <Fact>
    Public Sub CongDonHaiThangTheoCap()
        Dim k = BaKy()
        Dim f = MoKhaiThac("3", "4")
        f.Bthuchien.PerformClick()
        Assert.Equal({"1|39", "247|1", "248|6"}, k.Chung("select madong,solieu from nen02 where madong in (1,247,248)"))
        Assert.Contains("thoigian: Từ tháng 3/2021 đến tháng 4/2021", f.ReportViewer1.ThamSo.Text)
        f.Ccap.Text = "Cấp tỉnh"
        f.Bthuchien.PerformClick()
        Assert.Equal({"1|30", "248|0"}, k.Chung("select madong,solieu from nen02 where madong in (1,248)"))
        Assert.Contains("capbaocao: Cộng dồn .Cấp tỉnh", f.ReportViewer1.ThamSo.Text)
        f.Ccap.Text = ""
        f.Tdonvi.Text = "002"
        f.Bthuchien.PerformClick()
        ' With the level cleared and unit 002 entered, only that unit's row counts: d1 4 from
        ' period 3.
        Assert.Equal({"1|4"}, k.Chung("select solieu from nen02 where madong=1").Select(Function(x) "1|" & x))
        Assert.Contains("capbaocao: Đơn vị 002", f.ReportViewer1.ThamSo.Text)
    End Sub

    <Fact>
    Public Sub CongDonSauThang()
        ' The 60 lies in the file made for period 13, which is what the form reads when
        ' RadioButton13 and year 2021 are chosen, though the current period is 3.
        Dim k As New Kho("13", "2021")
        k.Du("insert into tdata1(dv,d1) values('001',60)")
        k.Chon("3", "2021")
        Dim f As New khaithac
        f.Show()
        f.RadioButton13.Checked = True
        f.mnam.Text = "2021"
        f.Bthuchien.PerformClick()
        Assert.Equal({"60"}, k.Chung("select solieu from nen02 where madong=1"))
        Assert.Contains("thoigian: 6 tháng  2021", f.ReportViewer1.ThamSo.Text)
    End Sub

    <Fact>
    Public Sub KyKhongHopLeBiBaoVaKhongCongLai()
        Dim k = BaKy()
        Dim f = MoKhaiThac("3", "3")
        f.Bthuchien.PerformClick()
        ' Output of a valid run, kept to show that a refused period leaves the report untouched.
        Dim truoc As String = f.ReportViewer1.ThamSo.Text
        f.Ttunam.Text = "2018"
        ' Year 2018 is refused with a message and the report parameters stay as they were.
        f.Bthuchien.PerformClick()
        Assert.Equal(truoc, f.ReportViewer1.ThamSo.Text)
        f.Ttunam.Text = "2021"
        f.Ttuthang.Text = ""
        ' An empty start month is refused by Button2 too, and thung stays hidden; each refusal
        ' adds one message.
        f.Button2.PerformClick()
        Assert.False(f.thung.Visible)
        Assert.Equal({"Xem lại kỳ thống kê!", "Xem lại kỳ thống kê!"}, k.ThongBao)
    End Sub

    <Fact>
    Public Sub TheoDonViPhanIVaRaExcel()
        Dim k = BaKy()
        Dim f = MoKhaiThac("2", "4")
        f.Button2.PerformClick()
        Dim bang = CType(f.dluoi.DataSource, DataTable)
        ' Per unit over months 2 to 4: 001 sums 100+10+20=130, while 002 and 003 each have one
        ' row.
        Dim dong = {"001|Phòng Thống kê thành phố|130", "002|Phòng Thống kê huyện Đông Anh|4", "003|Phòng Thống kê huyện Gia Lâm|5"}
        Assert.Equal(dong, bang.Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(1) & "|" & r("d1")))
        Dim tep As String = k.ThuMuc & "tonghop"
        ' The save dialog is answered by typing the path, without extension, into its first text
        ' box and pressing its accept button; XuLy stays set for the second export.
        k.XuLy = Sub(d)
                     d.Controls.OfType(Of TextBox).First().Text = tep
                     d.AcceptButton.PerformClick()
                 End Sub
        f.Button1.PerformClick()
        ' The workbook gets .xlsx added and a sheet named tonghop, with the unit name header in
        ' column 2 and the three unit rows under row 1 in grid order.
        Using so As New XLWorkbook(tep & ".xlsx")
            Dim ws = so.Worksheet("tonghop")
            Assert.Equal("Tên đơn vị", ws.Cell(1, 2).GetString())
            Assert.Equal(dong, Enumerable.Range(2, 3).Select(Function(r) ws.Cell(r, 1).GetString() & "|" & ws.Cell(r, 2).GetString() & "|" & ws.Cell(r, 3).GetString()))
        End Using
        f.Button1.PerformClick()
        ' Exporting again under the same name fails, and the message ends with the error text
        ' saying the table already exists.
        Assert.Equal({"Đã thực hiện xong!", "Tên file không hợp lệ hoặc đã tồn tại!" & vbCrLf & "Table 'tonghop' already exists."}, k.ThongBao)
    End Sub
End Class
