Imports System.Data.SqlClient
Imports System.Reflection

' Test helpers: SQL on the stand-in's database, and a driver that answers the program's message boxes
' and dialogs while a test's call runs the program's own modal loop.
Module Db
    ' test.sh starts the stand-in on the port of the program's setting; TEST_SQL_PORT points the tests at another one.
    Sub New()
        Dim port As String = Environment.GetEnvironmentVariable("TEST_SQL_PORT")
        If port <> "" Then
            BankPaider.My.MySettings.Default("PaiderNewConnectionString") = BankPaider.My.MySettings.Default.PaiderNewConnectionString.Replace(",14330;", "," & port & ";")
        End If
    End Sub

    Function Exec(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using cn As New SqlConnection(BankPaider.My.MySettings.Default.PaiderNewConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Sub Clear(ByVal ParamArray tables() As String)
        For Each t As String In tables
            Exec("DELETE FROM " & t)
        Next
    End Sub
End Module

Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of Object)
    ' The modal loops answered: each ShowDialog runs one, also of a form shown again.
    Private ReadOnly handled As New HashSet(Of ApplicationContext)
    Private failure As Exception
    Private ReadOnly timers As New Stack(Of Timer)

    ' Each answer is a DialogResult for the next message box, or an Action(Of Form) for the next other dialog.
    Sub New(ByVal ParamArray answerList() As Object)
        For Each a In answerList
            answers.Enqueue(a)
        Next
        StartTimer()
    End Sub

    ' A timer's Tick does not fire again while its handler runs, so each dialog that an answer drives
    ' gets a timer of its own for the dialogs it opens in turn.
    Private Sub StartTimer()
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, AddressOf Tick
        timers.Push(t)
        t.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        Dim loopContext = ModalLoop()
        If loopContext Is Nothing OrElse loopContext.MainForm Is Nothing OrElse Not loopContext.MainForm.Modal Then Return
        Dim f = loopContext.MainForm
        If f.GetType().Name = "MessageBoxForm" Then
            If f.DialogResult <> DialogResult.None Then Return
            Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
            Dim a As Object = If(answers.Count > 0 AndAlso TypeOf answers.Peek() Is DialogResult, answers.Dequeue(), DialogResult.OK)
            f.DialogResult = CType(a, DialogResult)
        ElseIf answers.Count > 0 AndAlso TypeOf answers.Peek() Is Action(Of Form) AndAlso handled.Add(loopContext) Then
            StartTimer()
            Try
                CType(answers.Dequeue(), Action(Of Form))(f)
            Catch ex As Exception
                failure = If(failure, ex)
                f.Close()
            End Try
            timers.Pop().Dispose()
        End If
    End Sub

    ' The modal loop (Mono's Application.RunLoop) whose own GetMessage fires this tick; Nothing while messages
    ' are pumped otherwise (DoEvents, Mono's wait for a window), as a form's Load may do before its modal loop runs.
    Private Shared Function ModalLoop() As ApplicationContext
        Dim pumped As Boolean   ' past the timer's own frames
        For Each frame In New StackTrace().GetFrames()
            Dim m = frame.GetMethod()
            If m.Name = "RunLoop" AndAlso m.DeclaringType Is GetType(Application) Then
                Dim thread = GetType(Application).GetNestedType("MWFThread", BindingFlags.NonPublic)
                Return CType(thread.GetProperty("Context").GetValue(thread.GetProperty("Current").GetValue(Nothing)), ApplicationContext)
            End If
            If pumped AndAlso Not m.DeclaringType.Name.StartsWith("XplatUI") Then Return Nothing
            pumped = pumped OrElse m.Name = "FireTick"
        Next
        Return Nothing
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        While timers.Count > 0
            timers.Pop().Dispose()
        End While
        If failure IsNot Nothing Then Throw New Exception("in a dialog: " & failure.Message, failure)
    End Sub
End Class

Module Ui
    ' Raises a control's event (Validated, Leave, ...) as Windows Forms does when the focus moves on.
    Sub Raise(ByVal c As Control, ByVal eventName As String)
        GetType(Control).GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, {EventArgs.Empty})
    End Sub
End Module
