Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' Runs the tests' steps on one thread, where the program's forms, timers and dialogs live, and
' answers the program's message boxes and file dialogs as a user would.
Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly loopThread As Thread = StartLoop()

    Private Function StartLoop() As Thread
        Dim t As New Thread(Sub()
                                For Each steps In work.GetConsumingEnumerable()
                                    steps()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(ByVal steps As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             steps()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            If Not done.Wait(120000) Then Throw New TimeoutException("the steps did not finish")
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Lets the program's timers and events run for a while.
    Sub Pump(ByVal milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ' Raises an event of a control or timer through its own On... method, as Windows Forms does.
    Sub Raise(ByVal target As Object, ByVal onEvent As String, ByVal e As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, New Object() {e})
    End Sub

    ' Runs the steps, answering each message box or file dialog they raise with the next of the
    ' answers ("button", or "button|text for the file name box"), and gives back what each said.
    Function Answering(ByVal steps As Action, ParamArray answers() As String) As List(Of String)
        Dim said As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim watch As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler watch.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If Not box.Visible OrElse Not box.Modal Then Continue For
                                       Dim text = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                       said.Add(If(text Is Nothing, box.Text, CStr(text.GetValue(box))))
                                       Console.WriteLine(said.Last())
                                       Dim answer = If(pending.Count > 0, pending.Dequeue(), "OK").Split("|"c)
                                       If answer.Length > 1 Then box.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = answer(1)
                                       Dim gate = ThumbnailLock(box)
                                       Try
                                           box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = answer(0)).PerformClick()
                                       Finally
                                           If gate IsNot Nothing Then Monitor.Exit(gate)
                                       End Try
                                   Next
                               End Sub
        watch.Start()
        Try
            steps()
        Finally
            watch.Dispose()
        End Try
        Return said
    End Function

    ' Mono's file dialog makes its pictures' thumbnails on a thread that holds a lock while it
    ' waits for this one, and Open or Save waits for that lock: a click in between never ends.
    ' Takes the lock once that thread lets it go, so the click can only come after.
    Private Function ThumbnailLock(ByVal box As Form) As Object
        Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        Dim view = box.Controls.Cast(Of Control)().FirstOrDefault(Function(c) c.GetType().Name = "MWFFileView")
        If view Is Nothing Then Return Nothing
        Do
            Application.DoEvents()
            Dim creator = view.GetType().GetField("thumbCreator", hidden).GetValue(view)
            If creator Is Nothing Then Return Nothing
            Dim gate = creator.GetType().GetField("lockobject", hidden).GetValue(creator)
            If Monitor.TryEnter(gate) Then Return gate
        Loop
    End Function
End Module
