''' <summary>
''' Backs up the program's data. A folder picked with the dialog receives a data subfolder copied
''' from the data folder under _thumuc, overwriting files of the same name; a blank choice is
''' refused with a message.
''' </summary>
Public Class saoluu

    Private Sub Bchon_Click(sender As Object, e As EventArgs) Handles Bchon.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then Tthumuc.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>Copies the data folder, with every period's file, into the chosen folder.</summary>
    Private Sub Bsaoluu_Click(sender As Object, e As EventArgs) Handles Bsaoluu.Click
        If Tthumuc.Text.Trim = Nothing Then
            MsgBox("Chưa chọn thư mục sao lưu!")
            Exit Sub
        End If
        My.Computer.FileSystem.CopyDirectory(_thumuc & "data", System.IO.Path.Combine(Tthumuc.Text, "data"), True)
        MsgBox("Đã sao lưu dữ liệu!")
    End Sub

    Private Sub Bthoat_Click(sender As Object, e As EventArgs) Handles Bthoat.Click
        Me.Close()
    End Sub
End Class
