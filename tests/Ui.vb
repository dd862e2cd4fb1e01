Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' The tests share the program's default instances and the cable, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' window code on one thread, as the program runs on its own UI thread: the
''' forms' default instances belong to the thread that makes them.
''' </summary>
Friend Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly answers As New List(Of System.Windows.Forms.Timer)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each item In work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Runs the action on the UI thread and hands back what it throws. Answers it left unused
    ''' are dropped.
    ''' </summary>
    Public Sub Run(ByVal action As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         action()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     Finally
                         For Each poll In answers
                             poll.Dispose()
                         Next
                         answers.Clear()
                         done.Set()
                     End Try
                 End Sub)
        ' A dialog that no answer closes would hold the UI thread: the test fails instead.
        If Not done.Wait(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("The UI thread is held, by a dialog nobody answered?")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' The main window, Form1's default instance, shown. Its timers are stopped: the tests
    ''' raise their ticks.
    ''' </summary>
    Public ReadOnly Property Main As Form1
        Get
            Dim window = Global.DalveLin.My.MyProject.Forms.Form1
            window.Timer1.Enabled = False
            window.Timer2.Enabled = False
            If Not window.Visible Then
                window.Show()
                ' Lets the X server map and paint the new window, as a person would wait for it.
                Dim shown = Stopwatch.StartNew()
                While shown.ElapsedMilliseconds < 500
                    Application.DoEvents()
                    Thread.Sleep(10)
                End While
            End If
            Return window
        End Get
    End Property

    Public ReadOnly Property About As FormAbout
        Get
            Return Global.DalveLin.My.MyProject.Forms.FormAbout
        End Get
    End Property

    Public ReadOnly Property Description As FormDescription
        Get
            Return Global.DalveLin.My.MyProject.Forms.FormDescription
        End Get
    End Property

    ''' <summary>Calls a handler that only a timer or the designer's wiring reaches.</summary>
    Public Sub Raise(ByVal window As Form, ByVal handler As String)
        window.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(window, {window, EventArgs.Empty})
    End Sub

    ''' <summary>A private field of the window, or a WithEvents one.</summary>
    Public Function Field(ByVal window As Form, ByVal name As String) As Object
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        Dim declared = window.GetType().GetProperty(name, flags)
        If declared IsNot Nothing Then Return declared.GetValue(window)
        Return window.GetType().GetField(name, flags).GetValue(window)
    End Function

    ''' <summary>
    ''' Answers the next window with this title that a handler opens modally: a timer ticks in
    ''' that window's own message loop, finds it and hands it to reply.
    ''' </summary>
    Public Sub Answer(ByVal title As String, ByVal reply As Action(Of Form))
        Dim poll As New System.Windows.Forms.Timer() With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  For Each window In Application.OpenForms.Cast(Of Form).ToList()
                                      If window.Visible AndAlso window.Text = title Then
                                          poll.Stop()
                                          reply(window)
                                          Exit For
                                      End If
                                  Next
                              End Sub
        answers.Add(poll)
        poll.Start()
    End Sub

    ''' <summary>Answers the next message box with OK and hands back its text.</summary>
    Public Function AnswerMessage(ByVal title As String) As Func(Of String)
        Dim said As String = Nothing
        Answer(title, Sub(box)
                          said = CStr(Field(box, "msgbox_text"))
                          Click(box, "OK")
                      End Sub)
        Return Function() said
    End Function

    ''' <summary>Answers the next file dialog with this title with the path.</summary>
    Public Sub AnswerFile(ByVal title As String, ByVal path As String, ByVal button As String)
        Answer(title, Sub(dialog)
                          Controls(Of ComboBox)(dialog).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                          Click(dialog, button)
                      End Sub)
    End Sub

    Public Sub Click(ByVal window As Control, ByVal text As String)
        Controls(Of Button)(window).First(Function(b) b.Text = text).PerformClick()
    End Sub

    Public Iterator Function Controls(Of T As Control)(ByVal parent As Control) As IEnumerable(Of T)
        For Each child As Control In parent.Controls
            If TypeOf child Is T Then Yield CType(child, T)
            For Each inner In Controls(Of T)(child)
                Yield inner
            Next
        Next
    End Function
End Module
