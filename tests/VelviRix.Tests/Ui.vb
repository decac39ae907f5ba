Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on the one thread that owns the program's frmMain default instance, which the
''' program itself starts and shows as its main form.
''' </summary>
Friend Module Ui
    Private MainForm As VelviRix.frmMain
    Private ReadOnly Shown As New ManualResetEvent(False)

    ''' <summary>
    ''' The pages of TabControl1 when the main form was first shown, before any test ran.
    ''' </summary>
    Friend TabsAtStart() As String

    ''' <summary>
    ''' The program's frmMain default instance, shown as the main form.
    ''' </summary>
    ReadOnly Property Main As VelviRix.frmMain
        Get
            Return MainForm
        End Get
    End Property

    Sub Run(ByVal action As Action)
        If MainForm Is Nothing Then
            Dim uiThread As New Thread(
                Sub()
                    MainForm = VelviRix.My.MyProject.Forms.frmMain
                    AddHandler MainForm.Shown,
                        Sub()
                            TabsAtStart = MainForm.TabControl1.TabPages.Cast(Of TabPage).Select(Function(page) page.Name).ToArray()
                            Shown.Set()
                        End Sub
                    Application.Run(MainForm)
                End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
            Shown.WaitOne()
        End If
        Dim failure As ExceptionDispatchInfo = Nothing
        MainForm.Invoke(New Action(
            Sub()
                Try
                    action()
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                End Try
            End Sub))
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Pumps the form's messages until the condition holds or ten seconds pass.
    ''' </summary>
    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Now.AddSeconds(10)
        While Not condition() AndAlso Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condition()
    End Function

    ''' <summary>
    ''' Runs the action, closing every message box it opens after a second, and returns how many
    ''' were closed, so that a test fails where the program would wait for a user.
    ''' </summary>
    Function MessageBoxesClosedDuring(ByVal action As Action) As Integer
        Dim closed As Integer
        Dim closer As New Windows.Forms.Timer With {.Interval = 1000}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot MainForm).ToArray()
                    open.Close()
                    closed += 1
                Next
            End Sub
        closer.Start()
        action()
        closer.Dispose()
        Return closed
    End Function

    ''' <summary>
    ''' Raises a control's event through its protected On... method, as Windows Forms does.
    ''' </summary>
    Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, New Type() {args.GetType()}, Nothing).Invoke(target, New Object() {args})
    End Sub
End Module
