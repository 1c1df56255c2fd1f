Imports System.Collections.Generic
Imports System.IO
Imports System.Linq

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a temporary data folder laid as run.sh lays it, and answers for the message boxes
''' and dialogs that the program shows modally while a test drives it.
''' </summary>
Public Module 画面操作
    Private ReadOnly 予定 As New Queue(Of Object)
    Public ReadOnly 表示された文 As New List(Of String)
    Private ReadOnly 答えた As New List(Of Form)
    Private 見えた As New List(Of Form)
    Private WithEvents 監視 As Timer

    ''' <summary>
    ''' Makes a new working folder holding C:/Program Files/BMS_1/data_source with every .mdb made
    ''' from the checkout's data_source/*.sql, and makes it the current folder. Returns the data
    ''' folder.
    ''' </summary>
    Public Function データフォルダ() As String
        Dim work As String = Path.Combine(Path.GetTempPath(), "bms" & Guid.NewGuid().ToString("N"))
        Dim data As String = Path.Combine(work, "C:/Program Files/BMS_1/data_source")
        Directory.CreateDirectory(Path.Combine(data, "simulation"))
        Dim src As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../data_source"))
        For Each sql As String In Directory.GetFiles(src, "*.sql")
            実行(Path.Combine(data, Path.GetFileNameWithoutExtension(sql) & ".mdb"), File.ReadAllText(sql))
        Next
        Environment.CurrentDirectory = work
        Return data
    End Function

    ''' <summary>
    ''' Puts a new 修繕政策選定 in fr選定. The one instance keeps what an earlier test left started, and
    ''' Mono runs its Load again once 親Tests has given it a new 親, which leaves 開始 and 解除 unusable.
    ''' </summary>
    Public Sub 新しい選定画面()
        fr選定.Hide()
        fr選定 = New 修繕政策選定
    End Sub

    ''' <summary>Runs SQL on one .mdb of the data folder (a name such as "MICHI.mdb", or a full path).</summary>
    Public Sub 実行(ByVal mdb As String, ByVal sql As String)
        If Not Path.IsPathRooted(mdb) Then mdb = Path.Combine(Environment.CurrentDirectory, "C:/Program Files/BMS_1/data_source", mdb)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & mdb)
            cn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Reads one value from one .mdb of the data folder.</summary>
    Public Function 値(ByVal mdb As String, ByVal sql As String) As Object
        mdb = Path.Combine(Environment.CurrentDirectory, "C:/Program Files/BMS_1/data_source", mdb)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & mdb)
            cn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, cn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Queues what happens to the next modal windows, in order: a DialogResult answers a message box
    ''' (one with nothing queued gets OK) and its text is kept in 表示された文; an Action(Of Form) runs on
    ''' a dialog of the program (it must close it).
    ''' </summary>
    Public Sub 予約(ByVal ParamArray 応答() As Object)
        For Each a As Object In 応答
            予定.Enqueue(a)
        Next
        ' A timer ticks on the thread that started it, so it is made anew on the test's thread.
        If 監視 IsNot Nothing Then 監視.Stop()
        監視 = New Timer With {.Interval = 50}
        監視.Start()
        表示された文.Clear()
    End Sub

    Public ReadOnly Property 残り() As Integer
        Get
            Return 予定.Count
        End Get
    End Property

    Private Sub 監視_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles 監視.Tick
        ' The last opened first, so that a dialog or message box shown from a dialog is the one answered.
        ' A window answered may still show for a while as it closes; it is answered again only once it
        ' has been hidden (a file dialog is shown again by the same form). A window is answered from the
        ' tick after it first shows, when its buttons can be pressed.
        答えた.RemoveAll(Function(w) Not w.Visible)
        Dim 前 As List(Of Form) = 見えた
        見えた = Application.OpenForms.Cast(Of Form)().Where(Function(w) w.Visible).ToList()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            If Not f.Visible OrElse Not f.Modal OrElse 答えた.Contains(f) Then Continue For
            If Not 前.Contains(f) Then Exit For
            If f.GetType().Name = "MessageBoxForm" Then
                答えた.Add(f)
                表示された文.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                Dim answer As DialogResult = If(予定.Count > 0 AndAlso TypeOf 予定.Peek() Is DialogResult, CType(予定.Dequeue(), DialogResult), DialogResult.OK)
                f.DialogResult = answer
                f.Close()
            ElseIf 予定.Count > 0 AndAlso TypeOf 予定.Peek() Is Action(Of Form) Then
                答えた.Add(f)
                CType(予定.Dequeue(), Action(Of Form))(f)
            End If
            Exit For
        Next
    End Sub
End Module
