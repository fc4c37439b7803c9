''' <summary>
''' Runs test code on one thread with a message loop, as the program's own UI thread is: the
''' default form instances (My.Forms) belong to that thread, and its timers tick there.
''' </summary>
Public Module Ui
    Private ReadOnly ready As New ManualResetEvent(False)
    Private host As Control

    Private Sub Start()
        If host IsNot Nothing Then Return
        Dim t As New Thread(Sub()
                                host = New Control()
                                host.CreateControl()
                                Dim unused = host.Handle
                                ready.Set()
                                ' A modal box that no test answers is closed after about 8 s, so one test
                                ' cannot hold the UI thread for the others.
                                Dim seen As New Dictionary(Of Form, Integer)
                                Dim watchdog As New Windows.Forms.Timer With {.Interval = 1000}
                                AddHandler watchdog.Tick, Sub()
                                                              For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                                  If Not f.Modal Then Continue For
                                                                  seen(f) = If(seen.ContainsKey(f), seen(f), 0) + 1
                                                                  If seen(f) >= 8 Then seen.Remove(f) : f.Close()
                                                              Next
                                                          End Sub
                                watchdog.Start()
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs the action on the UI thread and hands back what it throws.</summary>
    Public Sub Run(action As Action)
        Start()
        Dim failure As Exception = Nothing
        Dim result = host.BeginInvoke(Sub()
                                          Try
                                              action()
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                      End Sub)
        ' A modal box left open would hold the UI thread: the test fails instead of hanging.
        If Not result.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("The UI thread is held, e.g. by a modal box.")
        If failure IsNot Nothing Then Throw New Exception("On the UI thread: " & failure.ToString(), failure)
    End Sub

    Public Function [Get](Of T)(f As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = f())
        Return result
    End Function

    ''' <summary>Runs a control's protected On... method, as the control does when its event comes.</summary>
    Public Sub Raise(target As Object, name As String, e As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Holds Ctrl down or lets it go in the keyboard state that Mono's X11 driver keeps from the key
    ''' events it receives, which is what My.Computer.Keyboard.CtrlKeyDown reads.
    ''' </summary>
    Public Sub HoldCtrl(down As Boolean)
        Dim forms = GetType(Control).Assembly
        Dim keyboard = forms.GetType("System.Windows.Forms.XplatUIX11").GetField("Keyboard", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim state = DirectCast(keyboard.GetType().GetField("key_state_table", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(keyboard), Byte())
        state(Keys.ControlKey) = If(down, CByte(&H80), CByte(0))
    End Sub

    ''' <summary>Starts the action on the UI thread without waiting for it.</summary>
    Public Sub BeginRun(action As Action)
        Start()
        host.BeginInvoke(action)
    End Sub

    ''' <summary>Lets the UI thread run its timers and events for the given time.</summary>
    Public Sub Wait(milliseconds As Integer)
        Thread.Sleep(milliseconds)
        Run(Sub() Application.DoEvents())
    End Sub

    ''' <summary>Waits until the condition holds on the UI thread, or the time is up.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), milliseconds As Integer) As Boolean
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            If [Get](condition) Then Return True
            Thread.Sleep(100)
        Loop While DateTime.Now < until
        Return False
    End Function
End Module

''' <summary>
''' Catches the URLs the program hands to the browser: Mono looks a URL up on PATH as a program before
''' it turns to a browser opener, so a recording program at each expected URL's path writes it down.
''' </summary>
Public Module Browser
    Private ReadOnly bin As String = Path.Combine(Path.GetTempPath(), "dordarix-bin")
    Private ReadOnly log As String = Path.Combine(bin, "urls.log")

    ''' <summary>Records the given URLs from now on, when they are opened, and forgets earlier ones.</summary>
    Public Sub Expect(ParamArray urls As String())
        File.Delete(log)
        For Each url In urls
            Dim recorder = Path.Combine(bin, url.Replace("://", ":/"))
            Directory.CreateDirectory(Path.GetDirectoryName(recorder))
            File.WriteAllText(recorder, "#!/bin/sh" & vbLf & "echo ""$0"" >> """ & log & """" & vbLf)
            Process.Start("chmod", "+x """ & recorder & """").WaitForExit()
        Next
        If Not Environment.GetEnvironmentVariable("PATH").StartsWith(bin) Then Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>Waits until the given number of URLs has been opened, and hands back what was.</summary>
    Public Function Opened(count As Integer) As String()
        Dim urls = Function() If(File.Exists(log), File.ReadAllLines(log).Select(Function(line) line.Substring(bin.Length + 1)).ToArray(), New String() {})
        Dim until = DateTime.Now.AddSeconds(5)
        Do While urls().Length < count AndAlso DateTime.Now < until
            Thread.Sleep(100)
        Loop
        Return urls()
    End Function
End Module

''' <summary>Answers the message boxes a handler opens, as a user would, and hands back their texts.</summary>
Public Module Dialogs
    ''' <summary>Runs the action on the UI thread while each message box it opens is answered with the result, from this thread.</summary>
    Public Function Answer(action As Action, result As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New List(Of Form)
        Dim done As New ManualResetEvent(False)
        Dim failure As Exception = Nothing
        Ui.BeginRun(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        End Try
                        done.Set()
                    End Sub)
        Dim until = DateTime.Now.AddSeconds(30)
        While Not done.WaitOne(100) AndAlso DateTime.Now < until
            Ui.Run(Sub()
                       For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                           Dim text = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                           If text Is Nothing OrElse answered.Contains(box) Then Continue For
                           answered.Add(box)
                           texts.Add(CStr(text.GetValue(box)))
                           box.DialogResult = result
                       Next
                   End Sub)
        End While
        If failure IsNot Nothing Then Throw New Exception("On the UI thread: " & failure.ToString(), failure)
        Return texts
    End Function
End Module
