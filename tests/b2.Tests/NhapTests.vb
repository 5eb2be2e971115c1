Imports System.ComponentModel

Public Class BatDauTests
    <Fact>
    Public Sub KyHopLeTaoTepVaDatNhan()
        Dim k As New Kho("3", "2021")
        ' Period 3 of 2021 gives the file data/B020321.t01, and _fdata keeps its path with a
        ' backslash before the file name.
        Assert.True(File.Exists(k.ThuMuc & "data/B020321.t01"))
        Assert.Equal(_sdriver & "Data Source=" & k.ThuMuc & "data\B020321.t01", _fdata)
        Assert.Equal("Tháng 03 năm 2021", Kho.ManHinh.Lky.Text)
        Assert.Equal("Cục Thống kê tỉnh Hà Nam", Kho.ManHinh.Lcoquan.Text)
        Assert.Equal("BÁO CÁO THỐNG KÊ BIỂU 02", Kho.ManHinh.tieudebieu.Text)
        Assert.Empty(k.Du("select * from tdata1"))
    End Sub

    <Fact>
    Public Sub KySaiHoacNamTruoc2019BiTuChoi()
        ' Nothing as the period skips the choice in Kho, so _fdata stays Nothing until a period is
        ' accepted.
        Dim k As New Kho(Nothing)
        k.Chon("15", "2021")
        k.Chon("3", "2018")
        k.Chon("", "")
        ' Month 15, a year before 2019 and empty fields are each refused with one message, no data
        ' folder is made and _fdata stays unset.
        Assert.Null(_fdata)
        Assert.False(Directory.Exists(k.ThuMuc & "data"))
        Assert.Equal({"Xem lại kỳ thống kê!", "Xem lại kỳ thống kê!", "Xem lại kỳ thống kê!"}, k.ThongBao)
    End Sub
End Class

Public Class NhapTests
    ''' <summary>
    ''' Saves, edits and deletes one row through an entry form; the caller builds the form before
    ''' Kho exists, and it is shown only after _bang names its table.
    ''' </summary>
    Private Shared Sub GhiSuaXoa(f As Form, bang As String, cot1 As String)
        Dim k = New Kho
        _bang = bang
        f.Show()
        f.Controls("dv").Text = "002"
        f.Controls("TextBox1").Text = "10"
        f.Controls("TextBox2").Text = "5"
        CType(f.Controls("Bghi"), Button).PerformClick()
        Dim doc As String = "select id,dv," & cot1 & " from " & bang
        ' The third column was never typed and is stored as 0.
        Assert.Equal({"1|002|10|5|0"}, k.Du(doc))
        f.Controls("TextBox2").Text = "6"
        CType(f.Controls("Bghi"), Button).PerformClick()
        ' Saving again for the same unit updates row 1 instead of adding a second row.
        Assert.Equal({"1|002|10|6|0"}, k.Du(doc))
        CType(f.Controls("Bxoa"), Button).PerformClick()
        Assert.Empty(k.Du(doc))
        ' Only the delete shows a message; neither save adds one.
        Assert.Equal({"Một bản ghi đã bị xoá!"}, k.ThongBao)
    End Sub

    <Fact>
    Public Sub PhanIGhiSuaXoa()
        GhiSuaXoa(New nhap, "hdata1", "d1,d2,d3")
    End Sub

    <Fact>
    Public Sub PhanIIGhiSuaXoa()
        GhiSuaXoa(New fnhap2, "tdata2", "d248,d249,d250")
    End Sub

    ''' <summary>
    ''' Opens an entry form on a table that already holds unit 001; checking dv should complain only
    ''' once Bthem has started a new row.
    ''' </summary>
    Private Shared Sub DonViDaNhap(k As Kho, f As Form, bang As String)
        _bang = bang
        f.Show()
        Kho.Goi(f, "dv_Validating", New CancelEventArgs)
        ' Validating the form's initial dv gives no message.
        Assert.Empty(k.ThongBao)
        CType(f.Controls("Bthem"), Button).PerformClick()
        f.Controls("dv").Text = "001"
        Kho.Goi(f, "dv_Validating", New CancelEventArgs)
        Assert.Equal({"Đơn vị này đã nhập rồi!"}, k.ThongBao)
        ' Cleared so the next form's call starts with no messages.
        k.ThongBao.Clear()
    End Sub

    <Fact>
    Public Sub DonViDaNhapChiBaoChoDongMoi()
        Dim k As New Kho
        k.Du("insert into tdata1(dv) values('001'); insert into hdata2(dv) values('001')")
        DonViDaNhap(k, New nhap, "tdata1")
        DonViDaNhap(k, New fnhap2, "hdata2")
    End Sub

    <Fact>
    Public Sub MaDonViSaiBiBao()
        Dim k As New Kho
        _bang = "tdata2"
        Dim f As New fnhap2
        f.Show()
        f.dv.Text = "999"
        Dim e As New CancelEventArgs
        Kho.Goi(f, "dv_Validating", e)
        ' Unknown code 999 cancels the Validating event, keeping focus in dv, and shows one
        ' message.
        Assert.True(e.Cancel)
        Assert.Equal({"Nhập không đúng đơn vị!"}, k.ThongBao)
    End Sub

    <Fact>
    Public Sub MaTrongMoTracuuVaNhanMaChon()
        Dim k As New Kho
        _bang = "hdata2"
        Dim f As New fnhap2
        f.Show()
        ' An empty dv opens tracuu as a modal dialog; choosing its third grid row returns unit 003
        ' with its name.
        k.XuLy = Sub(d)
                     Dim t = CType(d, tracuu)
                     t.dluoi.CurrentCell = t.dluoi.Rows(2).Cells(0)
                     t.Bchon.PerformClick()
                 End Sub
        Kho.Goi(f, "dv_Validating", New CancelEventArgs)
        Assert.Equal("003", f.dv.Text)
        Assert.Equal("Phòng Thống kê huyện Gia Lâm", f.Ltendv.Text)
        ' The dialog is tracuu's default instance, titled with the level for hdata2.
        Assert.Equal("Thống kê cấp huyện", Global.b2.My.MyProject.Forms.tracuu.Text)
    End Sub

    Private Shared Sub LuoiGhiVaXoa(k As Kho, f As Form, bang As String, cot As String)
        _bang = bang
        ' Two rows with the second value column null, so it reads back as an empty field.
        k.Du("insert into " & bang & "(dv," & cot & ") values('001',1,null),('002',2,null)")
        Dim doc As String = "select dv," & cot & " from " & bang
        Dim bam = Sub(ten As String) CType(f.Controls.Find(ten, True)(0), Button).PerformClick()
        Dim dluoi = CType(f.Controls.Find("dluoi", True)(0), DataGridView)
        ' Grid rows as dv|first|second, skipping the empty new-row line; a DBNull cell gives an
        ' empty string.
        Dim luoi = Function() dluoi.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value.ToString & "|" & r.Cells(1).Value.ToString & "|" & r.Cells(2).Value.ToString)
        f.Show()
        ' Button2 writes the edited cell back for the current row, 002; Button3 deletes that row.
        ' Each round reloads the grid with Bshowdata first, so Button3 acts on the row Button2 has
        ' just saved.
        Dim sau As New Dictionary(Of String, String()) From {{"Button2", {"001|1|", "002|2|9"}}, {"Button3", {"001|1|"}}}
        For Each nut As String In sau.Keys
            bam("Bshowdata")
            dluoi.Rows(1).Cells(2).Value = 9
            dluoi.CurrentCell = dluoi.Rows(1).Cells(2)
            bam(nut)
            Assert.Equal(sau(nut), k.Du(doc))
            Assert.Equal(sau(nut), luoi())
            bam("bthungt")
            ' dv shows 001 after each round, and becomes empty once no rows are left.
            Assert.Equal("001", f.Controls("dv").Text)
        Next
        f.Controls("TextBox2").Text = "7"
        ' Bghi saves TextBox2 into the second column of unit 001, the unit dv shows, turning
        ' 001|1| into 001|1|7.
        bam("Bghi")
        bam("Bshowdata")
        Assert.Equal({"001|1|7"}, luoi())
        dluoi.CurrentCell = dluoi.Rows(0).Cells(0)
        ' Deleting the last row leaves the table empty and dv blank.
        bam("Button3")
        bam("bthungt")
        Assert.Empty(k.Du(doc))
        Assert.Equal("", f.Controls("dv").Text)
        ' Two deletes give two messages and the single grid update one; the Bghi save adds none.
        Assert.Equal({"Một bản ghi đã được cập nhật!", "Một bản ghi đã xóa!", "Một bản ghi đã xóa!"}, k.ThongBao)
        k.ThongBao.Clear()
    End Sub

    <Fact>
    Public Sub LuoiGhiVaXoaDong()
        Dim k As New Kho
        LuoiGhiVaXoa(k, New nhap, "tdata1", "d1,d2")
        ' Both forms run on the same Kho and data file; each call fills and empties its own table.
        LuoiGhiVaXoa(k, New fnhap2, "hdata2", "d248,d249")
    End Sub
End Class
