''' <summary>
''' Runs the program's forms on one thread of their own with a message loop, as the program does
''' (its default form instances belong to the thread that made them), and answers the modal
''' windows they open: a message box is recorded and answered, any other modal form is handed to
''' OnDialog, or closed when there is none; a failure in OnDialog closes the form and Run rethrows it.
''' </summary>
Public Module UI
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Text of the message-box button to press; Nothing closes the box.</summary>
    Public Answer As String
    Public OnDialog As Action(Of Form)
    Public ReadOnly RegistryFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "calcam-tests-registry-" & Process.GetCurrentProcess().Id)
    Private context As SynchronizationContext
    Private dialogFailure As Exception
    Private ReadOnly handling As New HashSet(Of Form)

    Sub New()
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", RegistryFolder)
        ' The program finds its data beside the entry assembly; make that the test assembly.
        AppDomain.CurrentDomain.ExecuteAssembly(GetType(UI).Assembly.Location)
        ' The forms' thread touches none of this module's fields before this constructor ends.
        Dim ready As New ManualResetEvent(False)
        Dim formsContext As SynchronizationContext = Nothing
        Dim thread As New Thread(
            Sub()
                formsContext = New WindowsFormsSynchronizationContext()
                SynchronizationContext.SetSynchronizationContext(formsContext)
                Dim timer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler timer.Tick, Sub(s, e) AnswerDialogs()
                timer.Start()
                ready.Set()
                Application.Run()
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
        context = formsContext
    End Sub

    Private Sub AnswerDialogs()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Not f.Modal Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                Dim button As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = Answer)
                If button IsNot Nothing Then button.PerformClick() Else f.Close()
            ElseIf handling.Add(f) Then
                ' Answered after this tick returns, so that a window it opens in turn is answered too.
                f.BeginInvoke(Sub()
                                  Try
                                      If OnDialog IsNot Nothing Then OnDialog(f) Else f.Close()
                                  Catch ex As Exception
                                      dialogFailure = ex
                                      f.Close()
                                  Finally
                                      handling.Remove(f)
                                  End Try
                              End Sub)
            End If
        Next
    End Sub

    ''' <summary>Runs the action on the forms' thread, lets pending events run, and rethrows its failure here.</summary>
    Public Sub Run(ByVal action As Action)
        Dim failure As Exception = Nothing
        context.Send(Sub(s)
                         Try
                             action()
                             Application.DoEvents()
                         Catch ex As Exception
                             failure = ex
                         End Try
                     End Sub, Nothing)
        If failure Is Nothing Then failure = dialogFailure
        dialogFailure = Nothing
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Function Run(Of T)(ByVal f As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = f())
        Return result
    End Function

    ''' <summary>The program's own default form instances (My.Forms).</summary>
    Friend ReadOnly Property Forms As CalCamGarnotra.My.MyProject.MyForms
        Get
            Return CalCamGarnotra.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Types the text into the box and leaves it, as a person does before moving on.</summary>
    Public Sub Type(ByVal box As Control, ByVal text As String)
        box.Text = text
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Sets or removes the installation's serial in the test's own registry.</summary>
    Public Sub SetSerial(ByVal serial As String)
        Dim key = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\CalCamGarnotra")
        If serial Is Nothing Then key.DeleteValue("serial", False) Else key.SetValue("serial", serial)
        key.Close()
    End Sub

    Public Function Serial() As Object
        Dim key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\CalCamGarnotra")
        Return If(key Is Nothing, Nothing, key.GetValue("serial"))
    End Function

    ''' <summary>Closes the running Main, if any, and starts the program's main form afresh, as the program's start does.</summary>
    Public Function Start(ByVal serial As String) As CalCamGarnotra.Main
        SetSerial(serial)
        Messages.Clear()
        Return Run(Function()
                       If Forms.m_Main IsNot Nothing Then Forms.Main.Close()
                       Dim main = Forms.Main
                       main.Show()
                       Return main
                   End Function)
    End Function
End Module

Module Program
    Sub Main()
    End Sub
End Module
