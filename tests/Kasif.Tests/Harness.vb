' Shared test helpers: a fresh database for each test, the program's default form instances, and an answerer for the
' modal message boxes and dialogs that the forms open.
Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Harness
    ''' <summary>The program's default form instances (My.Forms), as the forms themselves reach each other.</summary>
    Public ReadOnly Property Forms As Kasif.My.MyProject.MyForms
        Get
            Return Kasif.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Makes an empty database from data\peryod.sql in a new folder and points the program at it.</summary>
    Public Function FreshDatabase() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "kasif-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "data"))
        Dim here = AppDomain.CurrentDomain.BaseDirectory
        File.Copy(Path.Combine(here, "data", "peryod.sql"), Path.Combine(dir, "data", "peryod.sql"))
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Environment.CurrentDirectory = dir
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Return dir
    End Function

    ''' <summary>The first value that the query gives on the test's database, read directly, not through the program.</summary>
    Public Function Sql(dir As String, text As String) As Object
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(dir, "data", "peryod.mdb"))
            c.Open()
            Using k As New Mono.Data.Sqlite.SqliteCommand(text, c)
                Return k.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Raises the control's Click as the user's click would (a label has no PerformClick).</summary>
    Public Sub ClickOn(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Calls the form's event handler of the given name with the event's arguments (a double-click on a
    ''' grid cell, say).</summary>
    Public Sub Raise(f As Form, handler As String, ParamArray args As Object())
        f.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, args)
    End Sub

    Public Texts As New List(Of String)
    Public Answers As New Queue(Of DialogResult)
    ''' <summary>What to do in a modal dialog of the given form name when it opens (the user's part), before it is closed.</summary>
    Public InDialog As New Dictionary(Of String, Action(Of Form))
    Private WithEvents Answerer As Timer
    Private ReadOnly Busy As New HashSet(Of Form)

    ''' <summary>Answers each message box that opens from now on with the next of the given buttons (OK once they are
    ''' used up) and records its text; closes any other modal dialog with Cancel.</summary>
    Public Sub AnswerDialogs(ParamArray buttons As DialogResult())
        Texts.Clear()
        InDialog.Clear()
        Answers = New Queue(Of DialogResult)(buttons)
        If Answerer IsNot Nothing Then Answerer.Dispose()
        Answerer = New Timer With {.Interval = 50}
        Answerer.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Texts.Add(CStr(text.GetValue(f)))
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            ElseIf InDialog.ContainsKey(f.Name) Then
                Dim act = InDialog(f.Name)
                InDialog.Remove(f.Name)
                Dim dialog = f
                ' Run from the dialog's own message loop, not inside this tick, so that the message boxes the action
                ' opens are answered too.
                Busy.Add(dialog)
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    act(dialog)
                                                    Busy.Remove(dialog)
                                                End Sub))
            ElseIf Not Busy.Contains(f) Then
                Texts.Add(f.Name)
                f.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub
End Module
