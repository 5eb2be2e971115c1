Public Class BatDauTests
    <Fact>
    Public Sub KyHopLeTaoTepVaDatNhan()
        Dim k As New Kho("3", "2021")
        Assert.True(File.Exists(k.ThuMuc & "data/B020321.t01"))
        Assert.Equal(_sdriver & "Data Source=" & k.ThuMuc & "data\B020321.t01", _fdata)
        Assert.Equal("Tháng 03 năm 2021", Kho.ManHinh.Lky.Text)
        Assert.Equal("Cục Thống kê tỉnh Hà Nam", Kho.ManHinh.Lcoquan.Text)
        Assert.Equal("BÁO CÁO THỐNG KÊ BIỂU 02", Kho.ManHinh.tieudebieu.Text)
        Assert.Empty(k.Du("select * from tdata1"))
    End Sub
End Class
