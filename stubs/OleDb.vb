' Stand-in for System.Data.OleDb: the ACE OLE DB provider does not exist on Linux and Mono's
' System.Data.OleDb only throws "OleDb is not implemented". An .mdb file here is an SQLite file and
' the work is handed to Mono.Data.Sqlite. Only the members the program calls are here, with the
' Access SQL that its statements use: ? parameters by position, [<file>].[table],
' FROM [t] IN '<file>', first(x), True, and SELECT ... INTO [Excel 12.0 Xml;DATABASE=<file>;...].[sheet],
' whose rows are written to a new workbook with ClosedXML.
Imports System.IO
Imports System.Text.RegularExpressions
Imports ClosedXML.Excel
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable
        Friend Sqlite As SqliteConnection
        Friend Tep As String

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(FirstFunction))
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String

        ''' <summary>A Windows path as the program writes it, with / for \.</summary>
        Friend Shared Function TenTep(duongdan As String) As String
            Return duongdan.Replace("\", "/")
        End Function

        ''' <summary>Fails on a missing file as ACE does; SQLite would make an empty one.</summary>
        Friend Shared Function TepCo(duongdan As String) As String
            Dim tep As String = TenTep(duongdan)
            If Not File.Exists(tep) Then Throw New FileNotFoundException("Could not find file '" & tep & "'.", tep)
            Return tep
        End Function

        Public Sub Open()
            Tep = TepCo(Regex.Match(ConnectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value)
            Sqlite = New SqliteConnection("Data Source=" & Tep)
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ''' <summary>OLE DB matches parameters by position, so the name is not used.</summary>
        Public Sub AddWithValue(parameterName As String, value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        ''' <summary>
        ''' Runs the statement on SQLite: FROM [t] IN '&lt;file&gt;' becomes [&lt;file&gt;].[t], and each
        ''' other file named as [&lt;file&gt;] is attached under that very name for the run.
        ''' </summary>
        Friend Function Chay(Of T)(sql As String, lam As Func(Of SqliteCommand, T), Optional giuLai As Boolean = False) As T
            Dim con As SqliteConnection = Connection.Sqlite
            sql = Regex.Replace(sql, "\[([^\[\]]+)\]\s+in\s+'([^']+)'", "[$2].[$1]", RegexOptions.IgnoreCase)
            Dim tep As New List(Of String)
            For Each m As Match In Regex.Matches(sql, "\[([^\[\];]*[\\/.][^\[\];]*)\]\.\[")
                Dim ten As String = m.Groups(1).Value
                If tep.Contains(ten) OrElse DaGan(con, ten) Then Continue For
                Dim tepGan As String = OleDbConnection.TepCo(ten)
                ' The connection's own file is read as main: a second copy of it would lock the writes.
                If Path.GetFullPath(tepGan) = Path.GetFullPath(Connection.Tep) Then
                    sql = sql.Replace("[" & ten & "].", "main.")
                    Continue For
                End If
                Using gan As New SqliteCommand("ATTACH DATABASE ? AS [" & ten & "]", con)
                    gan.Parameters.Add(New SqliteParameter With {.Value = tepGan})
                    gan.ExecuteNonQuery()
                End Using
                tep.Add(ten)
            Next
            Try
                Using lenh As New SqliteCommand(sql, con)
                    For Each v As Object In Parameters.Values
                        lenh.Parameters.Add(New SqliteParameter With {.Value = v})
                    Next
                    Return lam(lenh)
                End Using
            Finally
                If Not giuLai Then
                    For Each ten As String In tep
                        Using bo As New SqliteCommand("DETACH DATABASE [" & ten & "]", con)
                            bo.ExecuteNonQuery()
                        End Using
                    Next
                End If
            End Try
        End Function

        Private Shared Function DaGan(con As SqliteConnection, ten As String) As Boolean
            Using ds As New SqliteCommand("PRAGMA database_list", con)
                Using r = ds.ExecuteReader()
                    While r.Read()
                        If r("name").ToString = ten Then Return True
                    End While
                End Using
            End Using
            Return False
        End Function

        ''' <summary>
        ''' SELECT ... INTO [Excel 12.0 Xml;DATABASE=&lt;file&gt;;HDR=Yes;].[sheet] FROM ... writes the
        ''' rows, with a header row, to a new workbook; an existing file fails as with ACE.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            Dim m As Match = Regex.Match(CommandText, "\s+INTO\s+\[Excel [^\]]*?DATABASE=([^;\]]*)[^\]]*\]\.\[([^\]]+)\]", RegexOptions.IgnoreCase)
            If Not m.Success Then Return Chay(CommandText, Function(c) c.ExecuteNonQuery())
            Dim tep As String = OleDbConnection.TenTep(m.Groups(1).Value)
            If File.Exists(tep) Then Throw New IOException("Table '" & m.Groups(2).Value & "' already exists.")
            Dim bang As New DataTable
            Chay(CommandText.Remove(m.Index, m.Length), Function(c) New SqliteDataAdapter(c).Fill(bang))
            Using so As New XLWorkbook
                so.Worksheets.Add(bang, m.Groups(2).Value)
                so.SaveAs(tep)
            End Using
            Return bang.Rows.Count
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Chay(CommandText, Function(c) c.ExecuteReader(), True))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataReader
        Implements IDisposable
        Private ReadOnly doc As SqliteDataReader

        Friend Sub New(doc As SqliteDataReader)
            Me.doc = doc
        End Sub

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return doc(name)
            End Get
        End Property

        Public ReadOnly Property HasRows As Boolean
            Get
                Return doc.HasRows
            End Get
        End Property

        Public Function Read() As Boolean
            Return doc.Read()
        End Function

        Public Sub Close()
            doc.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            doc.Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable
        Private ReadOnly lenh As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            lenh = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Return lenh.Chay(lenh.CommandText, Function(c) New SqliteDataAdapter(c).Fill(dataTable))
        End Function

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return lenh.Chay(lenh.CommandText, Function(c) New SqliteDataAdapter(c).Fill(dataSet, srcTable))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>Access's first(x): the value of the group's first row.</summary>
    <SqliteFunction(Name:="first", Arguments:=1, FuncType:=FunctionType.Aggregate)>
    Public Class FirstFunction
        Inherits SqliteFunction

        Public Overrides Sub [Step](args() As Object, stepNumber As Integer, ByRef contextData As Object)
            If stepNumber = 1 Then contextData = args(0)
        End Sub

        Public Overrides Function Final(contextData As Object) As Object
            Return contextData
        End Function
    End Class
End Namespace
