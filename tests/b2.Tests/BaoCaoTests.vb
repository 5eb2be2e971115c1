''' <summary>
''' Drives the data-check form and the summary report menus of Chinh against a fresh Kho, then reads
''' back what they wrote into the data file, chung.mdb, a text file and the ReportViewer stub. The
''' check test sets the globals _bang and _bquitac itself before opening kiemtra. The report test
''' goes through BaoCao, which hands the modal baocao form to Kho.XuLy so that the menu call can
''' return.
''' </summary>
Public Class KiemTraTests
    <Fact>
    Public Sub ThloiLietKeBaLoaiLoiVaGhiTepNotepad()
        Dim k As New Kho
        ' Each row trips one check: 001 has d2 10 above d1 5, 999 is not a known unit, and 002
        ' appears twice; the duplicate yields a single error line.
        k.Du("insert into hdata1(dv,d1,d2) values('001',5,10),('999',1,1),('002',1,1),('002',2,2)")
        _bang = "hdata1"
        _bquitac = "quitac" & _bieu & "p1"
        ' Puts the stubs folder first on PATH, so a program the form starts by name is looked up
        ' there first.
        Environment.SetEnvironmentVariable("PATH", Path.Combine(Kho.Goc, "stubs") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim f As New kiemtra
        f.Show()
        f.Button5.PerformClick()
        Dim loi = {"001|d2>d1", "002|Trùng đơn vị", "999|Sai mã đơn vị"}
        ' inloi holds one row per error, read here in dv order; the report grid must show the same
        ' three rows in the same order.
        Assert.Equal(loi, k.Du("select dv,loi from inloi order by dv"))
        Dim bang = CType(f.ReportViewer1.Grid.DataSource, DataTable)
        Assert.Equal(loi, bang.Rows.Cast(Of DataRow).Select(Function(r) r("dv") & "|" & r("loi")))
        Assert.Contains("capbaocao: Thống kê cấp huyện", f.ReportViewer1.ThamSo.Text)
        f.Button1.PerformClick()
        ' Button1 writes test.txt into the Kho folder: a title, the form and period line for
        ' period 3 of 2021, then one line per error.
        Assert.Equal({"KẾT QUẢ KIỂM TRA DỮ LIỆU", "Biểu số 02; Kỳ Tháng 03 năm 2021", "Đơn vị: 001  ----   d2>d1", "Đơn vị: 002  ----   Trùng đơn vị", "Đơn vị: 999  ----   Sai mã đơn vị"}, File.ReadAllLines(k.ThuMuc & "test.txt"))
    End Sub
End Class

Public Class BaoCaoTests
    ''' <summary>Runs a menu item of Chinh; presses Tổng hợp in the report form it opens.</summary>
    Private Shared Function BaoCao(k As Kho, menu As String) As String
        Dim thamso As String = Nothing
        ' Runs on Kho's timer while the menu handler waits on the modal form; thamso stays Nothing
        ' if no dialog came up, and Goi returns only once the form closes, which is why bthoat is
        ' pressed.
        k.XuLy = Sub(d)
                     Dim b = CType(d, baocao)
                     b.btonghop.PerformClick()
                     thamso = b.ReportViewer1.ThamSo.Text
                     b.bthoat.PerformClick()
                 End Sub
        Kho.Goi(Kho.ManHinh, menu)
        Return thamso
    End Function

    <Fact>
    Public Sub TongHopCapHuyenVaHaiCap()
        Dim k As New Kho
        k.Du("insert into tdata1(dv,d1) values('001',10)")
        k.Du("insert into hdata1(dv,d1) values('002',4),('003',5)")
        k.Du("insert into hdata2(dv,d365) values('002',7)")
        Dim thamso = BaoCao(k, "TổngHợpBáoCáoToolStripMenuItem1_Click")
        Assert.Equal({"1|9", "365|7"}, k.Chung("select madong,solieu from nen02 where madong in (1,365)"))
        Assert.Contains("capbaocao: Thống kê cấp huyện", thamso)
        Assert.Contains("coquan: Cục Thống kê tỉnh Hà Nam", thamso)
        Assert.Contains("ngayky: Phủ Lý, ngày ", thamso)
        thamso = BaoCao(k, "InBáoCáoTổngHợpToolStripMenuItem_Click")
        Assert.Equal({"1|19", "365|7"}, k.Chung("select madong,solieu from nen02 where madong in (1,365)"))
        Assert.Contains("capbaocao: Thống kê cấp tỉnh + huyện", thamso)
    End Sub
End Class
