Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the program's code on one message-loop thread (its default form instances live there),
''' pumps messages while waiting, and answers the modal dialogs it opens.
''' </summary>
Public Module UI

    Private Context As SynchronizationContext
    Private Stuck As Boolean
    Private ReadOnly DialogHandlers As New Queue(Of Action(Of Form))
    Private ReadOnly Handled As New HashSet(Of Form)
    ''' <summary>The text of every message box that has been answered.</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub Run(ByVal Action As Action)
        If Context Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim loopThread As New Thread(Sub()
                                             Context = New WindowsFormsSynchronizationContext()
                                             SynchronizationContext.SetSynchronizationContext(Context)
                                             Dim watcher As New System.Windows.Forms.Timer With {.Interval = 50}
                                             AddHandler watcher.Tick, AddressOf AnswerDialogs
                                             watcher.Start()
                                             ready.Set()
                                             Application.Run()
                                         End Sub)
            loopThread.SetApartmentState(ApartmentState.STA)
            loopThread.IsBackground = True
            loopThread.Start()
            ready.WaitOne()
        End If
        If Stuck Then Throw New TimeoutException("An earlier test left the program's thread busy")
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        Context.Post(Sub(state)
                         Try
                             Action()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub, Nothing)
        If Not done.WaitOne(TimeSpan.FromMinutes(4)) Then
            Stuck = True
            Throw New TimeoutException("The test did not finish within four minutes")
        End If
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Public Sub Pump(ByVal Milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(Milliseconds)
        While Now < until
            Application.DoEvents()
            Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>Pumps messages until Condition holds; False if it did not within the time.</summary>
    Public Function WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Milliseconds As Integer = 8000) As Boolean
        Dim until As Date = Now.AddMilliseconds(Milliseconds)
        While Now < until
            If Condition() Then Return True
            Application.DoEvents()
            Thread.Sleep(5)
        End While
        Return Condition()
    End Function

    ''' <summary>The next modal dialog gets Handler; a dialog with none queued is answered with its first button.</summary>
    Public Sub WhenDialog(ByVal Handler As Action(Of Form))
        DialogHandlers.Enqueue(Handler)
    End Sub

    ''' <summary>The next message box is answered with the button of this text (OK, Yes, No, Cancel).</summary>
    Public Sub Answer(ByVal ButtonText As String)
        WhenDialog(Sub(box) Click(box, ButtonText))
    End Sub

    Public Sub Click(ByVal Parent As Control, ByVal ButtonText As String)
        For Each b As Button In Parent.Controls.OfType(Of Button)()
            If b.Text.Replace("&", "") = ButtonText Then b.PerformClick() : Return
        Next
        Throw New InvalidOperationException("No button " & ButtonText)
    End Sub

    ''' <summary>Raises a control's protected On... event method, as the user's action would.</summary>
    Public Sub Raise(ByVal Target As Object, ByVal Method As String, ByVal Args As EventArgs)
        Dim t As Type = Target.GetType()
        Dim m As MethodInfo = Nothing
        While m Is Nothing
            m = t.GetMethod(Method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.DeclaredOnly)
            t = t.BaseType
        End While
        m.Invoke(Target, {Args})
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal OrElse Handled.Contains(f) Then Continue For
            Handled.Add(f)
            ' A dialog shown again is answered again, even when no tick came in between.
            Dim hidden As EventHandler = Nothing
            hidden = Sub(s, ev)
                         If f.Visible Then Return
                         Handled.Remove(f)
                         RemoveHandler f.VisibleChanged, hidden
                     End Sub
            AddHandler f.VisibleChanged, hidden
            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(f)))
            ' Answered from a posted message, not from inside this tick, so that a dialog the
            ' answer opens is seen by the next tick.
            Dim handler As Action(Of Form) = If(DialogHandlers.Count > 0, DialogHandlers.Dequeue(), Sub(d) d.Controls.OfType(Of Button)().First().PerformClick())
            f.BeginInvoke(handler, f)
        Next
    End Sub

End Module
