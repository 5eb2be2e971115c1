Imports System.Data.OleDb

Public Class tracuu

    Private Sub tracuu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title follows the first two letters of _bang, as on the entry form; other prefixes
        ' keep the designer's title.
        If Mid(_bang, 1, 2) = "hd" Then Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Text = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "ha" Then Text = "Thống kê cấp tỉnh + huyện"
        ' The whole dv table of chung.mdb, code and name, fills the grid sorted by code.
        Dim con As New OleDbConnection(_fchung)
        Dim table As New DataTable
        con.Open()
        Dim da As New OleDbDataAdapter("select ma,noidung from dv order by ma", con)
        da.Fill(table)
        da.Dispose()
        con.Close()
        dluoi.DataSource = table
    End Sub

    ''' <summary>Hands the chosen unit's code back through _xgiatri.</summary>
    Private Sub Bchon_Click(sender As Object, e As EventArgs) Handles Bchon.Click, dluoi.CellDoubleClick
        ' With no current row, _xgiatri is left as the caller set it, so a blank code comes back.
        If dluoi.CurrentRow IsNot Nothing Then _xgiatri = dluoi.CurrentRow.Cells("ma").Value.ToString
        Me.Close()
    End Sub

    Private Sub Bthoat_Click(sender As Object, e As EventArgs) Handles Bthoat.Click
        Me.Close()
    End Sub
End Class
