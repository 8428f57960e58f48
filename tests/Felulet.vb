Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs test code on one thread, the program's UI thread, where the My.Forms default instances
''' live, and closes the message boxes that the program shows on the way.
''' </summary>
Module Felulet
    Private ReadOnly sor As New BlockingCollection(Of Action)
    Private szal As Thread

    ''' <summary>
    ''' The default form instances of the program, as its own code reaches them.
    ''' </summary>
    ReadOnly Property Urlapok As Math_2021.My.MyProject.MyForms
        Get
            Return Math_2021.My.MyProject.Forms
        End Get
    End Property

    Sub Futtat(munka As Action)
        SyncLock sor
            If szal Is Nothing Then
                Dim mappa = IO.Path.Combine(IO.Path.GetTempPath(), "math2021_teszt_" & Guid.NewGuid().ToString("N"))
                IO.Directory.CreateDirectory(mappa)
                Environment.CurrentDirectory = mappa
                szal = New Thread(Sub()
                                      For Each a In sor.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
                szal.IsBackground = True
                szal.SetApartmentState(ApartmentState.STA)
                szal.Start()
            End If
        End SyncLock
        Dim hiba As Exception = Nothing
        Dim kesz As New ManualResetEventSlim
        sor.Add(Sub()
                    Try
                        If Not Urlapok.Form1.Visible Then Urlapok.Form1.Show()
                        munka()
                        Application.DoEvents()
                    Catch ex As Exception
                        hiba = ex
                    Finally
                        kesz.Set()
                    End Try
                End Sub)
        If Not kesz.Wait(TimeSpan.FromSeconds(120)) Then Throw New TimeoutException()
        If hiba IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(hiba).Throw()
    End Sub

    ''' <summary>
    ''' Runs the action and closes each message box it opens; returns "caption: text" of each.
    ''' </summary>
    Function Uzenetek(munka As Action) As List(Of String)
        Dim lista As New List(Of String)
        Dim ora As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler ora.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                     If f.GetType().Name = "MessageBoxForm" Then
                                         Dim mezo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                         lista.Add(f.Text & ": " & Convert.ToString(mezo.GetValue(f)))
                                         f.Close()
                                     End If
                                 Next
                             End Sub
        ora.Start()
        Try
            munka()
        Finally
            ora.Stop()
            ora.Dispose()
        End Try
        Return lista
    End Function

    ''' <summary>
    ''' A mouse click on a control that has no PerformClick (a picture, a hidden button).
    ''' </summary>
    Sub Kattint(vezerlo As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vezerlo, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Lets the message loop run for the given time, so that timers tick.
    ''' </summary>
    Sub Var(ezredmasodperc As Integer)
        Dim stopper = Diagnostics.Stopwatch.StartNew()
        While stopper.ElapsedMilliseconds < ezredmasodperc
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub
End Module
