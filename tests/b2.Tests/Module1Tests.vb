''' <summary>
''' Each test uses a fresh Kho data copy to check a Module1 routine: tbaocao's column totals in
''' nen02, and cong2cap's rebuilt haicap1 rows.
''' </summary>
Public Class Module1Tests
    <Fact>
    Public Sub TbaocaoGhiTongTungCotVaoNen02()
        Dim k As New Kho
        k.Du("insert into tdata1(dv,d1,d2,d247) values('001',10,5,1),('002',7,3,2)")
        k.Chung("update nen02 set solieu=9")
        tbaocao("tdata1", 1, _struongp1)
        tbaocao("tdata2", _struongp1 + 1, _struongp2)
        ' The expected totals are 10+7=17, 5+3=8 and 1+2=3; rows with no inserted values read 0,
        ' not the 9 set above.
        Assert.Equal({"1|17", "2|8", "3|0", "247|3", "248|0", "365|0"}, k.Chung("select madong,solieu from nen02 where madong in (1,2,3,247,248,365) order by madong"))
    End Sub

    <Fact>
    Public Sub Cong2capThayHaicapBangTinhRoiHuyen()
        Dim k As New Kho
        k.Du("insert into haicap1(id,dv) values(99,'cu')")
        k.Du("insert into tdata1(dv,d1) values('001',1)")
        k.Du("insert into hdata1(dv,d1) values('003',4),('004',5)")
        cong2cap("haicap1", "tdata1", "hdata1")
        ' Row 99 'cu' is gone, so haicap1 is replaced rather than appended to.
        Assert.Equal({"1|001|1", "1|003|4", "2|004|5"}, k.Du("select id,dv,d1 from haicap1"))
    End Sub
End Class
