<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test runs on one thread, as the program does: My.Forms keeps its default instances per
''' thread, so Main, AddUser and the rest are the same forms from one test to the next.
''' </summary>
Friend Module UI
    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly Worker As Threading.Thread = StartWorker()
    Friend TrialWasClosed As Boolean
    Friend GuenineAtStart As Boolean

    ' The program's default instances (My.Forms), which other assemblies don't see by their names.
    Friend ReadOnly Property Main As Password_Form_Builder.Main
        Get
            Return Password_Form_Builder.My.MyProject.Forms.Main
        End Get
    End Property
    Friend ReadOnly Property Trial As Password_Form_Builder.Trial
        Get
            Return Password_Form_Builder.My.MyProject.Forms.Trial
        End Get
    End Property
    Friend ReadOnly Property AddUser As Password_Form_Builder.AddUser
        Get
            Return Password_Form_Builder.My.MyProject.Forms.AddUser
        End Get
    End Property
    Friend ReadOnly Property Save As Password_Form_Builder.Save
        Get
            Return Password_Form_Builder.My.MyProject.Forms.Save
        End Get
    End Property
    Friend ReadOnly Property Credits As Password_Form_Builder.Credits
        Get
            Return Password_Form_Builder.My.MyProject.Forms.Credits
        End Get
    End Property
    Friend ReadOnly Property Register As Password_Form_Builder.Register
        Get
            Return Password_Form_Builder.My.MyProject.Forms.Register
        End Get
    End Property
    Friend ReadOnly Property Updates As Password_Form_Builder.Updates
        Get
            Return Password_Form_Builder.My.MyProject.Forms.Updates
        End Get
    End Property

    Private Function StartWorker() As Threading.Thread
        Dim thread As New Threading.Thread(Sub()
                                                For Each action As Action In Work.GetConsumingEnumerable()
                                                    action()
                                                Next
                                            End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    Friend Sub OnUI(ByVal test As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim done As New Threading.ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         test()
                     Catch ex As Exception
                         failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("A dialog was left open.")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' The program's start, once: the Trial screen, then Continue; then a new project, as the
    ''' toolbar's New gives it.
    ''' </summary>
    Friend Sub Fresh()
        If Not Main.Visible Then
            Dim start As Trial = Trial
            start.Show()
            GuenineAtStart = General.Software_Guenine
            start.btnContinue.PerformClick()
            TrialWasClosed = start.IsDisposed
        End If
        Main.toolNew.PerformClick()
    End Sub

    ''' <summary>
    ''' Answers the modal dialogs that the next action opens, in order: each handler gets the
    ''' dialog once it is shown, from a timer that ticks inside the dialog's own loop. A timer
    ''' doesn't tick again inside its own handler, so each dialog gets a timer of its own.
    ''' </summary>
    Friend Function Answer(ByVal ParamArray handlers As Action(Of Form)()) As IDisposable
        Dim timers As New ComponentModel.Container()
        AnswerNext(handlers, New List(Of Form), timers)
        Return timers
    End Function

    Private Sub AnswerNext(ByVal handlers As Action(Of Form)(), ByVal handled As List(Of Form), ByVal timers As ComponentModel.Container)
        If handled.Count = handlers.Length Then Exit Sub
        Dim timer As New Timer With {.Interval = 50}
        timers.Add(timer)
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not handled.Contains(f))
                                   If dialog Is Nothing Then Exit Sub
                                   timer.Stop()
                                   handled.Add(dialog)
                                   Dim handler As Action(Of Form) = handlers(handled.Count - 1)
                                   AnswerNext(handlers, handled, timers)
                                   handler(dialog)
                               End Sub
        timer.Start()
    End Sub

    Friend Function NewFolder() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(path)
        Return path
    End Function
End Module
