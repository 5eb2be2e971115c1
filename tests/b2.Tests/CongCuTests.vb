''' <summary>
''' Covers three tool forms of the program against a fresh Kho: the list of units that reported,
''' receiving rows from another period's data file, and backing up the data folder. Each test
''' presses buttons as a user would and checks the rows, messages or files that result, with
''' messages read from Kho.ThongBao in the order shown.
''' </summary>
Public Class CongCuTests
    <Fact>
    Public Sub DonVibcLietKeMoiDonViMotLan()
        Dim k As New Kho
        k.Du("insert into tdata1(dv) values('002'),('001')")
        k.Du("insert into hdata1(dv) values('002')")
        k.Du("insert into hdata2(dv) values('003'),('999')")
        Dim bang As DataTable = Nothing
        k.XuLy = Sub(d)
                     Dim f = CType(d, donvibc)
                     f.Button5.PerformClick()
                     bang = CType(f.ReportViewer1.Grid.DataSource, DataTable)
                     ' Goi returns only once this modal form has closed, so the grid is read
                     ' before the last button is pressed.
                     f.Button2.PerformClick()
                 End Sub
        Kho.Goi(Kho.ManHinh, "InDanhSáchĐơnVịCóBáoCáoToolStripMenuItem_Click")
        ' Each unit appears once in dv order although 002 is in two tables, and 999, a code with
        ' no known name, still appears with an empty name.
        Assert.Equal({"001|Phòng Thống kê thành phố", "002|Phòng Thống kê huyện Đông Anh", "003|Phòng Thống kê huyện Gia Lâm", "999|"}, bang.Rows.Cast(Of DataRow).Select(Function(r) r("dv") & "|" & r("noidung")))
    End Sub

    <Fact>
    Public Sub NhanDuLieuThemDongCuaTepKhac()
        Dim k As New Kho("4", "2021")
        For Each bang As String In {"tdata1", "hdata1", "tdata2", "hdata2"}
            k.Du("insert into " & bang & "(dv) values('001')")
        Next
        k.Du("insert into hdata2(dv,d365) values('004',8)")
        ' Path of the period-4 file; after Chon switches to period 3, the form reads rows from
        ' this file into the current one.
        Dim khac As String = k.TepDuLieu
        k.Chon("3", "2021")
        k.Du("insert into hdata2(dv) values('001')")
        Dim f As New nhandulieu
        f.Show()
        f.Ttep.Text = khac & "x"
        f.Bnhan.PerformClick()
        f.Ttep.Text = khac
        f.Bnhan.PerformClick()
        Assert.Equal({"Không tìm thấy tệp dữ liệu!", "Đã nhận xong dữ liệu!"}, k.ThongBao)
        Assert.Equal({"1|001"}, k.Du("select id,dv from tdata1"))
        Assert.Equal({"1|001"}, k.Du("select id,dv from hdata1"))
        Assert.Equal({"1|001"}, k.Du("select id,dv from tdata2"))
        ' Received rows are appended after the row already in hdata2, with ids 2 and 3, even
        ' though 001 was already there; a null d365 shows as an empty field.
        Assert.Equal({"1|001|", "2|001|", "3|004|8"}, k.Du("select id,dv,d365 from hdata2"))
    End Sub

    <Fact>
    Public Sub SaoLuuChepThuMucData()
        Dim k As New Kho
        k.Chon("4", "2021")
        Dim dich As String = k.ThuMuc & "saoluu"
        Dim f As New saoluu
        f.Show()
        f.Bsaoluu.PerformClick()
        f.Tthumuc.Text = dich
        f.Bsaoluu.PerformClick()
        Assert.Equal({"Chưa chọn thư mục sao lưu!", "Đã sao lưu dữ liệu!"}, k.ThongBao)
        ' The data files of both chosen periods are copied into a data folder under the chosen
        ' folder.
        Assert.Equal({"B020321.t01", "B020421.t01"}, Directory.GetFiles(Path.Combine(dich, "data")).Select(Function(x) Path.GetFileName(x)).OrderBy(Function(x) x))
    End Sub
End Class
