''' <summary>
''' Main window: it sets the title, shows a start dialog, then sends menu choices to modal dialogs.
''' Before each dialog opens, it writes the shared fields _bang (the table in use) and _bquitac (a
''' rule name built from _bieu plus "p1" or "p2"). The opened forms read these fields. Report
''' actions build their data with tbaocao, and sometimes with cong2cap first, before showing the
''' report form.
''' </summary>
Public Class Chinh

    Private Sub Chinh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "Hệ thống phần mềm thống kê 2019"
        ' The start dialog is modal, so the main window's load waits until it closes.
        batdau.ShowDialog()
    End Sub

    Private Sub ThoátToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ThoátToolStripMenuItem.Click
        ' End stops the whole process at once and skips any further form events.
        Me.Close()
        End
        Application.Exit()
    End Sub

    Private Sub CậpNhậtDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CậpNhậtDữLiệuToolStripMenuItem.Click
        ' Set _bang before ShowDialog, because the input form reads it while it is open.
        _bang = "tdata1"
        nhap.ShowDialog()

    End Sub

    Private Sub KiểmTraDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KiểmTraDữLiệuToolStripMenuItem.Click
        _bang = "tdata1"
        ' The rule name comes from the current _bieu and the part suffix. For example, if _bieu is
        ' "5", the name is "quitac5p1".
        _bquitac = "quitac" & _bieu & "p1"
        kiemtra.ShowDialog()
    End Sub

    Private Sub tieudebieu_Click(sender As Object, e As EventArgs) Handles tieudebieu.Click

    End Sub

    Private Sub TổngHợpBáoCáoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TổngHợpBáoCáoToolStripMenuItem.Click
        Lthongbao.Text = "Đang tính toán...."
        ' Refresh repaints the label at once, so the status text shows before the blocking
        ' calculation runs.
        Refresh()
        _bang = "tdata1"

        tbaocao("tdata1", 1, _struongp1)
        ' The second call starts one past the first call's end. For example, if _struongp1 is 40
        ' and _struongp2 is 75, the arguments are 1–40 and then 41–75.
        tbaocao("tdata2", _struongp1 + 1, _struongp2)
        Lthongbao.Text = ""
        baocao.ShowDialog()
    End Sub

    Private Sub CậpNhậtDữLiệuToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CậpNhậtDữLiệuToolStripMenuItem1.Click
        _bang = "hdata1"
        nhap.ShowDialog()
    End Sub

    Private Sub KiểmTraDữLiệuToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KiểmTraDữLiệuToolStripMenuItem1.Click
        _bang = "hdata1"
        _bquitac = "quitac" & _bieu & "p1"
        kiemtra.ShowDialog()
    End Sub

    Private Sub TổngHợpBáoCáoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TổngHợpBáoCáoToolStripMenuItem1.Click
        ' Here _bang is "hdata", with no part digit, while the report dialog is open.
        _bang = "hdata"
        Lthongbao.Text = "Đang tính toán...."
        Refresh()

        tbaocao("hdata1", 1, _struongp1)
        tbaocao("hdata2", _struongp1 + 1, _struongp2)
        baocao.ShowDialog()
        ' This status label is cleared only after the report dialog closes.
        Lthongbao.Text = ""
    End Sub

    Private Sub InBáoCáoTổngHợpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InBáoCáoTổngHợpToolStripMenuItem.Click
        Lthongbao.Text = "Đang tính toán...."
        Refresh()

        ' Each part's t and h tables are merged into a haicap table, and tbaocao then reads that
        ' table.
        cong2cap("haicap1", "tdata1", "hdata1")
        cong2cap("haicap2", "tdata2", "hdata2")

        tbaocao("haicap1", 1, _struongp1)
        tbaocao("haicap2", _struongp1 + 1, _struongp2)
        ' _bang is set to "haicap" only after both tbaocao calls have finished.
        _bang = "haicap"
        Lthongbao.Text = ""

        baocao.ShowDialog()


    End Sub

    Private Sub InDanhSáchĐơnVịCóBáoCáoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InDanhSáchĐơnVịCóBáoCáoToolStripMenuItem.Click
        Lthongbao.Text = "Đang tính toán...."
        Refresh()

        ' The merged tables are rebuilt here before the unit list opens, just as the combined
        ' report does.
        cong2cap("haicap1", "tdata1", "hdata1")
        cong2cap("haicap2", "tdata2", "hdata2")

        Lthongbao.Text = ""

        donvibc.ShowDialog()
    End Sub

    Private Sub NhậnDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NhậnDữLiệuToolStripMenuItem.Click
        nhandulieu.ShowDialog()
    End Sub

    Private Sub KhaiThácDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KhaiThácDữLiệuToolStripMenuItem.Click
        khaithac.ShowDialog()

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        _bang = "tdata2"

        ' Part-2 tables are entered through fnhap2 rather than nhap.
        fnhap2.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        _bang = "tdata2"
        ' Part-2 checks use the "p2" rule name together with the part-2 table.
        _bquitac = "quitac" & _bieu & "p2"
        kiemtra.ShowDialog()

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        _bang = "hdata2"

        fnhap2.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        _bang = "hdata2"
        _bquitac = "quitac" & _bieu & "p2"
        kiemtra.ShowDialog()
    End Sub

    Private Sub SaoLưuDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaoLưuDữLiệuToolStripMenuItem.Click
        saoluu.ShowDialog()
    End Sub
End Class
