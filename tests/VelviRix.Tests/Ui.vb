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

    Sub Run(ByVal action As Action)
        If MainForm Is Nothing Then
            Dim uiThread As New Thread(
                Sub()
                    MainForm = VelviRix.My.MyProject.Forms.frmMain
                    AddHandler MainForm.Shown, Sub() Shown.Set()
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
End Module
