' Shared settings and Access data helpers used across the program, all working through the ACE OLE
' DB provider. The public fields hold connection strings, the working folder, the current form
' code and table, and the list of check rules. Dsquitac fills _mqt and _slqt, which other code
' reads. htracuu looks up one text by code. tbaocao sums columns of a data table into the nen
' table, and cong2cap rebuilds a table from two sources. _fdata must be set before tbaocao or
' cong2cap run.
Imports System.Data.OleDb

Module Module1
    Public _sdriver As String = "Provider=Microsoft.ACE.OLEDB.12.0;"
    Public _thumuc As String = "C:\tkt19\"
    ''' <summary>
    ''' Built once when the module initialises, so assigning _thumuc later does not change this
    ''' string.
    ''' </summary>
    Public _fchung As String = _sdriver & "Data Source=" & _thumuc & "chung\chung.mdb"
    Public _fdata As String
    Public _bquitac As String
    Public _slqt As Integer
    ''' <summary>
    ''' Has 501 slots, indexes 0 to 500. Dsquitac fills them from 0, so a rule table with more than
    ''' 501 rows throws IndexOutOfRangeException.
    ''' </summary>
    Public _mqt(500) As String
    ''' <summary>
    ''' Becomes part of the table name nen02 in tbaocao and of the report folder b02.
    ''' </summary>
    Public _bieu As String = "02"
    Public _bang As String
    'danh muc
    Public _xgiatri As String
    Public _tgthongke As String
    Public _xdonvi As String
    Public _xtendonvi As String
    Public _xdiadanh As String
    Public _xcoquan As String
    Public _tenbieu As String
    Public _ky As String
    Public _nam As String
    Public _lapbieu As String
    Public _tlapbieu As String
    Public _lanhdao As String
    Public _tlanhdao As String
    Public _struongp1 As Integer = 247
    Public _struongp2 As Integer = 365
    Function htracuu(ByVal vma As String, ByVal duongdan As String, ByVal tenbang As String, ByVal dieukien As String) As String
        Dim cnchung As New OleDbConnection
        Dim cmdtemp As New OleDbCommand
        Dim reader1 As OleDbDataReader
        Dim ketqua As String
        cnchung.ConnectionString = duongdan
        cnchung.Open()
        ' OLE DB binds the ? marker by position, so the "@ma" name below is ignored. The table
        ' name and dieukien are pasted in as text, so dieukien must be a complete SQL condition.
        Dim xlenh As String = "SELECT ma,noidung FROM " & tenbang & " where ma=? and " & dieukien
        cmdtemp = New OleDbCommand(xlenh, cnchung)
        ' A Nothing code is sent as an empty string.
        cmdtemp.Parameters.AddWithValue("@ma", If(vma, ""))
        reader1 = cmdtemp.ExecuteReader()

        ' Only the first matching row is read. With no match, the result is an empty string.
        If reader1.Read() Then
            ketqua = reader1.Item("noidung").ToString
        Else
            ketqua = ""
        End If
        cmdtemp.Dispose()
        reader1.Dispose()
        cnchung.Close()
        Return ketqua
    End Function
    Sub Dsquitac(ByVal duongdan As String, ByVal tenbang As String)
        Dim cnchung As New OleDbConnection
        Dim cmd As New OleDbCommand
        cnchung.ConnectionString = duongdan
        cnchung.Open()
        Dim xlenh As String = "SELECT * FROM " & tenbang
        cmd = New OleDbCommand(xlenh, cnchung)
        Dim reader As OleDbDataReader = cmd.ExecuteReader()
        ' The count is reset so that a reload replaces the earlier rules instead of adding to
        ' them.
        _slqt = 0
        Do While reader.Read()
            _mqt(_slqt) = reader.Item("quitac").ToString
            _slqt = _slqt + 1
        Loop
        cmd.Dispose()
        reader.Dispose()
        cnchung.Close()
    End Sub
    Sub tbaocao(ByVal tbang As String, ByVal tf As Integer, ByVal df As Integer)
        Dim con1 As New OleDbConnection
        Dim cnchung As New OleDbConnection
        Dim cmd As New OleDbCommand
        con1.ConnectionString = _fdata
        cnchung.ConnectionString = _fchung
        '1 ket noi giao dien
        con1.Open()
        Dim scot As Integer
        Dim strSQL As String
        Dim Reader As OleDbDataReader
        Using con1
            ' The constant first column lets every sum start with a comma. For example, tf=3 and
            ' df=5 give "SELECT 1 as t,sum(d3) as d3,sum(d4) as d4,sum(d5) as d5 from tbang".
            strSQL = "SELECT 1 as t"
            For scot = tf To df
                strSQL = strSQL + ",sum(d" & scot.ToString & ") as d" & scot.ToString
            Next
            strSQL = strSQL + " from " & tbang
            cmd = New OleDbCommand(strSQL, con1)
            ' A second connection to the chung database takes the updates, because con1 stays busy
            ' with the open reader.
            cnchung.Open()
            Using cnchung
                Reader = cmd.ExecuteReader
                ' An aggregate query returns a single row, so one Read gives all the column
                ' totals.
                If Reader.Read And Reader.HasRows Then
                    For scot = tf To df
                        ' A NULL sum turns into "" through ToString, and in VB "" equals Nothing,
                        ' so an empty column writes 0.
                        If Reader("d" & scot.ToString).ToString <> Nothing Then
                            ' The total is written into the SQL as text, on the nen row whose
                            ' madong equals the column number.
                            strSQL = "update nen" & _bieu & " set solieu= " & _
                                            Reader("d" & scot.ToString).ToString & " where madong=" & scot.ToString
                        Else
                            strSQL = "update nen" & _bieu & " set solieu= 0 where madong=" & scot.ToString
                        End If
                        cmd = New OleDbCommand(strSQL, cnchung)
                        cmd.ExecuteNonQuery()
                    Next
                End If
            End Using
            cnchung.Close()
        End Using
        Reader.Dispose()
        con1.Close()
        cmd.Dispose()
        cnchung.Close()
    End Sub

    Sub cong2cap(ByVal tbang As String, ByVal phan1 As String, ByVal phan2 As String)
        Dim conkq As New OleDbConnection
        Dim cmdkq As New OleDbCommand
        conkq = New OleDbConnection(_fdata)
        conkq.Open()
        ' The target is emptied first, so the result holds only the rows from phan1 followed by
        ' those from phan2.
        Dim strSQL As String = "delete from " & tbang
        cmdkq = New OleDbCommand(strSQL, conkq)
        cmdkq.ExecuteNonQuery()
        'phan cap xa
        strSQL = "INSERT INTO " & tbang & " select * from [" & phan1 & "]"
        cmdkq = New OleDbCommand(strSQL, conkq)
        cmdkq.ExecuteNonQuery()
        cmdkq.Dispose()
        strSQL = "INSERT INTO " & tbang & " select * from [" & phan2 & "]"
        cmdkq = New OleDbCommand(strSQL, conkq)
        cmdkq.ExecuteNonQuery()
        conkq.Close()
        cmdkq.Dispose()
    End Sub
    Public Function LastDayOfMonth(sourceDate As DateTime) As DateTime
        ' Goes to the first of the month, adds a month, then steps back a day, which handles
        ' months of 28 to 31 days and leap years.
        Return New DateTime(sourceDate.Year, sourceDate.Month, 1).AddMonths(1).AddDays(-1)
    End Function

End Module
