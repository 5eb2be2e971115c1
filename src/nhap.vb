Imports System.Data.OleDb
Imports System.ComponentModel

''' <summary>
''' Keeps the rows of the table named by _bang in ds and shows one at a time in dv, Tid and TextBox1
''' to TextBox&lt;N&gt;, N being _struongp1. Each save or delete goes to the file at once and ds is
''' then filled again. A grid panel (thung, dluoi) gives a second view with its own save and delete.
''' </summary>
Public Class nhap
    Dim ds As DataSet
    Dim CurrentRow As Integer
    ''' <summary>
    ''' Built once in the load and reused for every refill, so columns always come as dv, d1..dN,
    ''' id; the grid code reads id as column N+1.
    ''' </summary>
    Dim msql As String
    Private con As OleDbConnection

    Private Sub nhap_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim da As New OleDbDataAdapter
        If Mid(_bang, 1, 2) = "hd" Then Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Text = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "ha" Then Text = "Thống kê cấp tỉnh + huyện"

        dv.Text = ""
        ' A Label<i> and TextBox<i> must sit directly on the form for each i up to N, or the
        ' lookup gives Nothing and .Text throws. Name lookup ignores case, so "textbox1" finds
        ' TextBox1.
        For i As Integer = 1 To _struongp1
            Controls("label" & i.ToString).Text = "D" & i
            Controls("textbox" & i.ToString).Text = ""
        Next
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is TextBox Then
                ' Only boxes whose names start with TextBox get the digit filter; dv, Tid and ldv
                ' take any text.
                If Mid(ctrl.Name, 1, 7) = "TextBox" Then
                    AddHandler ctrl.KeyPress, AddressOf txt_KeyPress
                End If
            End If
        Next
        ds = New DataSet
        con = New OleDbConnection
        con.ConnectionString = _fdata
        CurrentRow = 0
        con.Open()
        msql = "select dv"
        For i As Integer = 1 To _struongp1
            msql = msql & ",d" & i.ToString & " as d" & i.ToString
        Next
        ' With N = 3 this gives "select dv,d1 as d1,d2 as d2,d3 as d3,id from " followed by _bang.
        msql = msql & ",id from " & _bang
        da = New OleDbDataAdapter(msql, con)
        da.Fill(ds, _bang)
        da.Dispose()
        ShowData(CurrentRow)
        con.Close()
    End Sub
    ''' <summary>
    ''' Copies row vitri of ds into the fields, or blanks them on an empty table; an index past the
    ''' rows raises an error that is caught and only shown, leaving the fields as they were.
    ''' </summary>
    Private Sub ShowData(ByVal vitri As Integer)

        If ds.Tables(_bang).Rows.Count > 0 Then
            Try
                dv.Text = ds.Tables(_bang).Rows(vitri).Item("dv").ToString
                Tid.Text = ds.Tables(_bang).Rows(vitri).Item("id").ToString
                For i As Integer = 1 To _struongp1
                    Controls("textbox" & i.ToString).Text = ds.Tables(_bang).Rows(vitri).Item("d" & i.ToString).ToString
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            dv.Text = Nothing
            Tid.Text = Nothing
            For i As Integer = 1 To _struongp1
                Controls("textbox" & i.ToString).Text = Nothing
            Next
        End If
    End Sub

    Private Sub ExitNow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitNow.Click

        ' A blank Tid means the fields hold a record never saved, so closing tries to save it
        ' first; Bghi does nothing while dv is blank.
        If Tid.Text = Nothing Then Bghi_Click(sender, e)
        ds.Dispose()
        ds.Clear()
        con.Close()
        Me.Close()
    End Sub

    Private Sub First_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles first.Click
        CurrentRow = 0
        ShowData(CurrentRow)
    End Sub
    Private Sub Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Previous.Click
        If CurrentRow <> 0 Then
            CurrentRow -= 1
            ShowData(CurrentRow)
        Else
            MsgBox("Bản ghi đầu!")
        End If
    End Sub
    Private Sub Forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Forward.Click
        If CurrentRow = ds.Tables(_bang).Rows.Count - 1 Then
            MsgBox("Bản ghi cuối!")
        Else
            CurrentRow += 1
            ShowData(CurrentRow)
        End If
    End Sub
    Private Sub Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last.Click
        ' On an empty table this sets -1, which ShowData handles by blanking the fields.
        CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub nhap_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter and Down move to the next control and Up to the previous one by sending Tab or
        ' Shift+Tab; suppressing the key keeps it from reaching the focused box.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Or e.KeyData = Keys.Up Then
            e.SuppressKeyPress = True
            If e.KeyData = Keys.Up Then
                SendKeys.Send("+{TAB}")
            Else
                SendKeys.Send("{TAB}")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Attached in the load rather than by Handles. Only digits and Backspace get through, so no
    ''' minus sign or decimal point can be typed.
    ''' </summary>
    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ControlChars.Back Then Exit Sub
        If Char.IsNumber(e.KeyChar) Then Exit Sub
        e.Handled = True
    End Sub

    Private Sub Bghi_Click(sender As Object, e As EventArgs) Handles Bghi.Click
        Dim co As New OleDbCommand
        Dim da As New OleDbDataAdapter
        ' In VB a string compared with Nothing is compared with "", so a blank unit code saves
        ' nothing.
        If dv.Text <> Nothing Then
            Dim xuat As String

            ' A blank Tid marks a new record, so it is inserted; otherwise the row with that id is
            ' updated.
            If Tid.Text = Nothing Then
                xuat = "insert into " & _bang & " (dv"
                For i As Integer = 1 To _struongp1
                    xuat = xuat & ",d" & i.ToString
                Next
                ' Values bind to the ? marks by position, not by the @ names, so they must be
                ' added in column order: dv, then d1 to dN.
                xuat = xuat & ") values(?"
                For i As Integer = 1 To _struongp1
                    ' Blank boxes are set to "0" before the values are read, so each box shows
                    ' what gets stored.
                    If String.IsNullOrEmpty(Controls("textbox" & i.ToString).Text) Then Controls("textbox" & i.ToString).Text = "0"
                    xuat = xuat & ",?"
                Next
                xuat = xuat & ")"
                con.Open()
                Try
                    co = New OleDbCommand(xuat, con)
                    co.Parameters.AddWithValue("@dv", dv.Text)
                    For i As Integer = 1 To _struongp1
                        co.Parameters.AddWithValue("@d" & i.ToString, Controls("textbox" & i.ToString).Text)
                    Next
                    co.ExecuteNonQuery()
                    co.Dispose()
                    ds.Dispose()
                    da.Dispose()
                    ds.Clear()
                    da = New OleDbDataAdapter(msql, con)
                    da.Fill(ds, _bang)
                    da.Dispose()
                Finally
                    con.Close()
                End Try
                CurrentRow = ds.Tables(_bang).Rows.Count - 1
                ShowData(CurrentRow)
            Else
                xuat = "update " & _bang & " set dv=?"
                For i As Integer = 1 To _struongp1
                    If Controls("textbox" & i.ToString).Text = Nothing Then Controls("textbox" & i.ToString).Text = "0"
                    xuat = xuat & ",d" & i.ToString & "=?"
                Next
                ' The id is joined into the text as Tid holds it, taken by ShowData from the id
                ' column.
                xuat = xuat & " where id=" & Tid.Text
                con.Open()
                Try
                    co = New OleDbCommand(xuat, con)
                    co.Parameters.AddWithValue("@dv", dv.Text)
                    For i As Integer = 1 To _struongp1
                        co.Parameters.AddWithValue("@d" & i.ToString, Controls("textbox" & i.ToString).Text)
                    Next
                    co.ExecuteNonQuery()
                    co.Dispose()
                    ds.Dispose()
                    da.Dispose()
                    ds.Clear()
                    da = New OleDbDataAdapter(msql, con)
                    da.Fill(ds, _bang)
                    da.Dispose()
                Finally
                    con.Close()
                End Try
                ShowData(CurrentRow)
            End If
        End If
    End Sub

    Private Sub dv_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dv.TextChanged
        Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "1=1").Trim
    End Sub

    Private Sub dv_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dv.Validating
        Dim n As Integer
        ' A blank code opens tracuu as a dialog; _xgiatri is emptied first so that closing the
        ' picker without a choice leaves dv blank.
        If dv.Text.Trim = Nothing Then
            _xgiatri = ""
            tracuu.ShowDialog()
            dv.Text = _xgiatri
        Else
            Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "1=1").Trim
            ' An empty lookup result means an unknown code; cancelling keeps the focus in dv.
            If Ltendv.Text = Nothing Then
                MsgBox("Nhập không đúng đơn vị!")
                e.Cancel = True
            End If
            n = ds.Tables(_bang).Rows.Count
            ' Stored codes are right-trimmed before comparing, and the record's own id is skipped.
            ' A match only warns and does not cancel, so the duplicate can still be saved.
            For j As Integer = 0 To n - 1
                If RTrim(ds.Tables(_bang).Rows(j).Item("dv").ToString) = dv.Text And ds.Tables(_bang).Rows(j).Item("id").ToString <> Tid.Text Then
                    MsgBox("Đơn vị này đã nhập rồi!")
                End If
            Next
        End If
    End Sub

    Private Sub Bshowdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bshowdata.Click
        ' The grid opens only when rows exist and the shown record has been saved.
        If ds.Tables(_bang).Rows.Count > 0 And Tid.Text <> Nothing Then
            dluoi.DataSource = ds.Tables(_bang)
            ' Column 0 is dv and column N+1 is id, so id is locked and dv stays in view while
            ' scrolling sideways.
            dluoi.Columns(_struongp1 + 1).ReadOnly = True
            dluoi.Columns(0).Frozen = True
            dluoi.Columns(0).DefaultCellStyle.BackColor = Color.AntiqueWhite
            dluoi.Columns(_struongp1 + 1).DefaultCellStyle.BackColor = Color.AntiqueWhite
            dluoi.ColumnHeadersDefaultCellStyle.BackColor = Color.AntiqueWhite
            thung.Visible = True
            dluoi.Focus()
        End If

    End Sub


    Private Sub Bthem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bthem.Click
        ' A pending unsaved record is saved before the fields are cleared for the next one.
        If Tid.Text = Nothing Then Bghi_Click(sender, e)
        dv.Clear()
        Tid.Clear()
        For i As Integer = 1 To _struongp1
            Controls("textbox" & i.ToString).Text = ""
        Next
        dv.Select()
        Tid.Text = Nothing
    End Sub

    Private Sub Bxoa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bxoa.Click
        Dim co As New OleDbCommand
        Dim da As New OleDbDataAdapter
        ' Deletes the shown record by its id; a blank Tid, as for an unsaved new record, deletes
        ' nothing.
        If Tid.Text <> Nothing Then
            Dim xoa As String
            xoa = "delete from " & _bang & " where id=" & Tid.Text
            con.Open()
            co = New OleDbCommand(xoa, con)
            co.ExecuteNonQuery()
            co.Dispose()
            ds.Dispose()
            da.Dispose()
            ds.Clear()
            MsgBox("Một bản ghi đã bị xoá!")
            da = New OleDbDataAdapter(msql, con)
            da.Fill(ds, _bang)
            da.Dispose()
            con.Close()
            CurrentRow = 0
            ShowData(CurrentRow)
        End If

    End Sub

    Private Sub bthungt_Click_1(sender As Object, e As System.EventArgs) Handles bthungt.Click

        ' Finds the ds row whose id matches the grid's current row, so the right record is shown
        ' even when the grid was filtered or sorted; with no current row the old position is kept.
        If dluoi.CurrentRow IsNot Nothing Then
            Dim row As DataGridViewRow = dluoi.Rows.Item(dluoi.CurrentRow.Index)
            Dim id As String = row.Cells(_struongp1 + 1).Value.ToString
            Dim n As Integer = ds.Tables(_bang).Rows.Count

            For i As Integer = 0 To n - 1
                If ds.Tables(_bang).Rows(i).Item("id").ToString = id Then CurrentRow = i
            Next
        End If
        ShowData(CurrentRow)
        thung.Visible = False
        dluoi.DataSource = Nothing
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim s As String = " true "

        ' " true " lets every row through. A code filters on dv, with quotes doubled so that a '
        ' in it stays inside the literal.
        If ldv.Text <> Nothing Then s = " dv=" & "'" & ldv.Text.Replace("'", "''") & "'"
        ds.Tables(_bang).DefaultView.RowFilter = s
        dluoi.Refresh()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Deletes the grid's current row by the id in column N+1, then reloads ds and rebinds the
        ' grid.
        Dim row As DataGridViewRow = dluoi.Rows.Item(dluoi.CurrentRow.Index)
        Dim id As String = row.Cells(_struongp1 + 1).Value.ToString
        If id <> Nothing Then
            Dim com As New OleDbCommand
            Dim da As New OleDbDataAdapter
            con = New OleDbConnection(_fdata)
            con.Open()
            Dim xoa As String
            xoa = "delete from " & _bang & " where id=" & id
            Try
                com = New OleDbCommand(xoa, con)
                com.ExecuteNonQuery()
                MsgBox("Một bản ghi đã xóa!")
            Catch ex As Exception
                MsgBox("Dữ liệu chưa hợp lệ!")
            End Try
            ' The grid is unbound before ds is cleared and filled; Bshowdata binds it again only
            ' if rows remain and Tid is not blank.
            dluoi.DataSource = Nothing
            Me.ds.Clear()
            da = New OleDbDataAdapter(msql, con)
            da.Fill(Me.ds, _bang)
            Bshowdata_Click(sender, e)
            da.Dispose()
            con.Close()
            com.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Saves the grid's current row: with an id it updates that row, without one it inserts a new
    ''' row.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim com As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim row As DataGridViewRow = dluoi.Rows.Item(dluoi.CurrentRow.Index)
        con = New OleDbConnection(_fdata)
        con.Open()

        Dim sql As String
        Dim vals As New System.Collections.Generic.List(Of Object)
        ' An id cell that gives empty text sends the row to the insert branch.
        Dim id As String = row.Cells(_struongp1 + 1).Value.ToString
        If id <> Nothing Then
            sql = "update " & _bang & " set dv=?"
            For i As Integer = 1 To _struongp1
                sql = sql & ",D" & i.ToString & "=?"
                vals.Add(row.Cells(i).Value)
            Next
            sql = sql & " where id=?"
            ' vals holds d1..dN and then id, the order of the ? marks after dv; for N = 2 the
            ' update binds dv, d1, d2, id.
            vals.Add(row.Cells(_struongp1 + 1).Value)
        Else
            sql = "insert into " & _bang & "(dv"
            For i As Integer = 1 To _struongp1
                sql = sql & ",D" & i.ToString
            Next
            sql = sql & ") values (?"
            For i As Integer = 1 To _struongp1
                ' Only inserts turn empty cells into 0; updates send the cell values as they are.
                If row.Cells(i).Value.ToString = Nothing Then
                    vals.Add(0)
                Else
                    vals.Add(row.Cells(i).Value)
                End If
                sql = sql & ",?"
            Next
            sql = sql & ")"
        End If
        Try
            com = New OleDbCommand(sql, con)
            com.Parameters.AddWithValue("@dv", row.Cells(0).Value.ToString)
            For k As Integer = 0 To vals.Count - 1
                com.Parameters.AddWithValue("@p" & k.ToString, vals(k))
            Next
            com.ExecuteNonQuery()
            MsgBox("Một bản ghi đã được cập nhật!")
        Catch ex As Exception
            MsgBox("Dữ liệu chưa hợp lệ!")
        End Try
        dluoi.DataSource = Nothing
        ds.Clear()
        da = New OleDbDataAdapter(msql, con)
        da.Fill(Me.ds, _bang)
        Bshowdata_Click(sender, e)
        con.Close()
        com.Dispose()
    End Sub

End Class
