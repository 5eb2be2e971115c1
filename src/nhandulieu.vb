Imports System.Data.OleDb

Public Class nhandulieu

    Private Sub Bchon_Click(sender As Object, e As EventArgs) Handles Bchon.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then Ttep.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Appends the rows of the four data tables of another file to those of the current period,
    ''' without their ids, so the current file numbers them.
    ''' </summary>
    Private Sub Bnhan_Click(sender As Object, e As EventArgs) Handles Bnhan.Click
        If Not System.IO.File.Exists(Ttep.Text) Then
            MsgBox("Không tìm thấy tệp dữ liệu!")
            Exit Sub
        End If
        Dim con As New OleDbConnection(_fdata)
        Dim cmd As OleDbCommand
        con.Open()
        For Each bang As String In {"tdata1", "hdata1", "tdata2", "hdata2"}
            Dim cot As String = "dv"
            Dim tu As Integer = If(bang.EndsWith("1"), 1, _struongp1 + 1)
            Dim den As Integer = If(bang.EndsWith("1"), _struongp1, _struongp2)
            For i As Integer = tu To den
                cot = cot & ",d" & i.ToString
            Next
            cmd = New OleDbCommand("INSERT INTO " & bang & " (" & cot & ") select " & cot & " from [" & bang & "] in '" & Ttep.Text & "'", con)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Next
        con.Close()
        MsgBox("Đã nhận xong dữ liệu!")
    End Sub

    Private Sub Bthoat_Click(sender As Object, e As EventArgs) Handles Bthoat.Click
        Me.Close()
    End Sub
End Class
