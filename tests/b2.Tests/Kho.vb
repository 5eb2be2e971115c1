Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A temporary copy of tkt19/ with its .mdb files made, the period chosen through batdau as the
''' program starts, and the messages and dialogs that the forms open answered from the test.
''' </summary>
Public Class Kho
    Public Shared ReadOnly Goc As String = TimGoc()
    Public ReadOnly ThuMuc As String
    ''' <summary>The texts of the messages that were shown, in order.</summary>
    Public ReadOnly ThongBao As New List(Of String)
    ''' <summary>What the test does with a dialog that a form opens.</summary>
    Public XuLy As Action(Of Form)
    Private WithEvents Dem As New Timer With {.Interval = 50}
    Private Shared Nay As Kho

    Private Shared Function TimGoc() As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        While Not Directory.Exists(Path.Combine(d, "tkt19"))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        End While
        Return d
    End Function

    Public Sub New(Optional ky As String = "3", Optional nam As String = "2021")
        ThuMuc = Path.Combine(Path.GetTempPath(), "tkt19-" & Guid.NewGuid().ToString("N")) & "/"
        For Each f As String In Directory.GetFiles(Path.Combine(Goc, "tkt19"), "*.*", SearchOption.AllDirectories).Where(Function(x) x.EndsWith(".sql") Or x.EndsWith(".rdlc"))
            Dim dich As String = ThuMuc & f.Substring(Goc.Length + 7)
            Directory.CreateDirectory(Path.GetDirectoryName(dich))
            File.Copy(f, dich)
        Next
        Process.Start("sh", Path.Combine(Goc, "stubs/taodulieu.sh") & " " & ThuMuc).WaitForExit()
        _thumuc = ThuMuc
        _fchung = _sdriver & "Data Source=" & _thumuc & "chung\chung.mdb"
        _fdata = Nothing
        If Nay IsNot Nothing Then Nay.Dem.Stop()
        Nay = Me
        Dem.Start()
        If ky IsNot Nothing Then Chon(ky, nam)
    End Sub

    ''' <summary>Enters the period in batdau and presses Đồng ý, as at start.</summary>
    Public Sub Chon(ky As String, nam As String)
        Dim f As New batdau
        f.Show()
        f.Tky.Text = ky
        f.Tnam.Text = nam
        f.Bdongy.PerformClick()
        f.Dispose()
    End Sub

    ''' <summary>Chinh's default instance, the one that the forms of b2 reach as Chinh.</summary>
    Public Shared ReadOnly Property ManHinh As Chinh
        Get
            Return Global.b2.My.MyProject.Forms.Chinh
        End Get
    End Property

    Public ReadOnly Property TepDuLieu As String
        Get
            Return _fdata.Substring(_fdata.IndexOf("Data Source=") + 12).Replace("\", "/")
        End Get
    End Property

    ''' <summary>Runs SQL on an .mdb file; returns each row's values joined by "|".</summary>
    Public Shared Function Sql(tep As String, lenh As String) As List(Of String)
        Dim kq As New List(Of String)
        Using con As New SqliteConnection("Data Source=" & tep)
            con.Open()
            Using cmd As New SqliteCommand(lenh, con), r = cmd.ExecuteReader()
                While r.Read()
                    kq.Add(String.Join("|", Enumerable.Range(0, r.FieldCount).Select(Function(i) r(i).ToString)))
                End While
            End Using
        End Using
        Return kq
    End Function

    Public Function Du(lenh As String) As List(Of String)
        Return Sql(TepDuLieu, lenh)
    End Function

    Public Function Chung(lenh As String) As List(Of String)
        Return Sql(ThuMuc & "chung/chung.mdb", lenh)
    End Function

    ''' <summary>Answers an open message box by closing it, and hands other dialogs to XuLy.</summary>
    Private Sub Dem_Tick(sender As Object, e As EventArgs) Handles Dem.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                ThongBao.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f).ToString)
                f.Close()
            ElseIf f.Modal AndAlso XuLy IsNot Nothing Then
                XuLy(f)
            End If
        Next
    End Sub

    ''' <summary>Calls a form's private event handler, as its control would.</summary>
    Public Shared Sub Goi(f As Object, ten As String, Optional e As EventArgs = Nothing)
        f.GetType().GetMethod(ten, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).Invoke(f, {f, If(e, EventArgs.Empty)})
    End Sub
End Class
