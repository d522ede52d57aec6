Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on one UI thread with a message loop, so the program's My.Forms default
''' instances (one set per thread) are the same for every test, as they are for a user.
''' </summary>
Public Module Ui
    Private ReadOnly started As New ManualResetEventSlim(False)
    Private host As Control
    ''' <summary>
    ''' What a timer or event of the program threw on the UI thread outside the test body's own
    ''' call: the running test fails with it.
    ''' </summary>
    Private uiError As Exception

    Private Sub Start()
        SyncLock started
            If host IsNot Nothing Then Return
            Dim t As New Thread(Sub()
                                    Dim c As New Control()
                                    c.CreateControl()
                                    Dim h As IntPtr = c.Handle
                                    host = c
                                    Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                                    AddHandler Application.ThreadException, Sub(sender, e) uiError = e.Exception
                                    started.Set()
                                    Application.Run()
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            started.Wait()
        End SyncLock
    End Sub

    ''' <summary>Runs body on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(ByVal body As Action)
        Start()
        Dim err As Exception = Nothing
        host.Invoke(New MethodInvoker(Sub()
                                          Try
                                              body()
                                          Catch ex As Exception
                                              err = ex
                                          End Try
                                      End Sub))
        If err Is Nothing Then err = uiError
        uiError = Nothing
        If err IsNot Nothing Then Throw New Exception(err.GetType().Name & ": " & err.Message, err)
    End Sub

    ''' <summary>
    ''' Lets the program's timers and events run, as while a user waits, until the condition holds
    ''' or the time is up.
    ''' </summary>
    Public Sub Pump(ByVal until As Func(Of Boolean), Optional ByVal ms As Integer = 10000)
        Dim t0 As Integer = Environment.TickCount
        While Environment.TickCount - t0 < ms
            Application.DoEvents()
            If until() Then Return
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' The program's main form as the program starts it: its default instance, loaded.
    ''' </summary>
    Public Function Main() As LansaZo.fMain
        Dim f As LansaZo.fMain = LansaZo.My.MyProject.Forms.fMain
        If Not f.Visible Then f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Once a visible open form matches, handler runs on it (once). Used for the program's modal
    ''' dialogs and message boxes, which open inside the code under test.
    ''' </summary>
    Public Sub OnForm(ByVal match As Func(Of Form, Boolean), ByVal handler As Action(Of Form))
        Dim tm As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                    If f.Visible AndAlso match(f) Then
                                        tm.Stop()
                                        tm.Dispose()
                                        handler(f)
                                        Return
                                    End If
                                Next
                            End Sub
        tm.Start()
    End Sub

    ''' <summary>Closes the next message box that opens and hands back its text.</summary>
    Public Function CloseNextMessageBox() As Func(Of String)
        Dim text As String = Nothing
        OnForm(Function(f) f.GetType().Name = "MessageBoxForm",
               Sub(f)
                   Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   text = If(fi Is Nothing, f.Text, CStr(fi.GetValue(f)))
                   f.Close()
               End Sub)
        Return Function() text
    End Function
End Module
