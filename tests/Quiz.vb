Imports System.Reflection
Imports System.Threading

''' <summary>
''' Starts WindowsApplication1.exe as mono does, in an AppDomain of its own: there the exe is the
''' entry assembly, which names its INI file, and every start has fresh forms. The script runs on a
''' second thread of that domain and works the forms through their own controls.
''' </summary>
Public Class Quiz
    Inherits MarshalByRefObject

    Public Shared ReadOnly Repo As String = FindRepo(AppDomain.CurrentDomain.BaseDirectory)
    Private Failure As String
    Private Ended As Boolean

    Private Shared Function FindRepo(ByVal Dir As String) As String
        Do Until Directory.Exists(Path.Combine(Dir, "sample"))
            Dir = Path.GetDirectoryName(Dir.TrimEnd("/"c))
        Loop
        Return Dir
    End Function

    ''' <summary>
    ''' Copies sample/ into a new folder, lets Prepare add to it, starts the program there with
    ''' stubs/ on PATH and Script beside it, and returns once the program has ended.
    ''' </summary>
    Public Shared Sub Run(ByVal Script As Action, Optional ByVal Prepare As Action(Of String) = Nothing)
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "quiz-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Folder)
        For Each F As String In Directory.GetFiles(Path.Combine(Repo, "sample"))
            File.Copy(F, Path.Combine(Folder, Path.GetFileName(F)))
        Next
        If Prepare IsNot Nothing Then Prepare(Folder)
        Environment.CurrentDirectory = Folder
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", Path.Combine(Folder, "iexplore.log"))
        Dim Stubs As String = Path.Combine(Repo, "stubs")
        If Not Environment.GetEnvironmentVariable("PATH").StartsWith(Stubs) Then
            Environment.SetEnvironmentVariable("PATH", Stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If

        Dim Setup As New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory}
        Dim Domain As AppDomain = AppDomain.CreateDomain("quiz", Nothing, Setup)
        Dim Driver As Quiz = Domain.CreateInstanceAndUnwrap(GetType(Quiz).Assembly.FullName, GetType(Quiz).FullName)
        Driver.Start(Script)
        Dim Crash As String = Nothing
        Dim Program As New Thread(Sub()
                                      Try
                                          Domain.ExecuteAssembly(Path.Combine(Setup.ApplicationBase, "WindowsApplication1.exe"))
                                      Catch ex As Exception
                                          Crash = ex.ToString
                                      End Try
                                  End Sub)
        Program.SetApartmentState(ApartmentState.STA)
        Program.Start()
        ' After a failure the program gets 30 s to end, else 120 s in all.
        Dim Deadline As Date = Now.AddSeconds(120)
        Do Until Program.Join(200)
            If Driver.Failure IsNot Nothing AndAlso Deadline > Now.AddSeconds(30) Then Deadline = Now.AddSeconds(30)
            If Now > Deadline Then
                Dim Said As String = Driver.Failure
                Try
                    AppDomain.Unload(Domain)
                Catch ex As Exception
                End Try
                Throw New TimeoutException("the program did not end. " & Said)
            End If
        Loop
        Driver.Ended = True
        Dim Result As String = If(Driver.Failure, Crash)
        If Result IsNot Nothing Then Throw New Xunit.Sdk.XunitException(Result)
    End Sub

    Private Sub Start(ByVal Script As Action)
        Dim T As New Thread(Sub()
                                Try
                                    Script()
                                Catch ex As Exception
                                    Failure = ex.ToString
                                End Try
                                ' Closing a dialog may open a message box, so Exit is said again until the program has ended.
                                Dim Deadline As Date = Now.AddSeconds(30)
                                Do Until Ended OrElse Now > Deadline
                                    For Each F As Form In Forms().Where(Function(O) O.Visible)
                                        Try
                                            Act(F, Sub() Application.Exit())
                                        Catch ex As Exception
                                        End Try
                                    Next
                                    Thread.Sleep(300)
                                Loop
                            End Sub)
        T.IsBackground = True
        T.Start()
    End Sub

    Private Shared Function Forms() As Form()
        Do
            Try
                Return Application.OpenForms.Cast(Of Form).ToArray
            Catch ex As InvalidOperationException
            End Try
        Loop
    End Function

    ''' <summary>Waits until Test holds, up to 30 s.</summary>
    Public Shared Sub WaitUntil(ByVal Test As Func(Of Boolean), ByVal What As String)
        Dim Deadline As Date = Now.AddSeconds(30)
        Do Until Test()
            If Now > Deadline Then Throw New TimeoutException("waited in vain for " & What)
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>The shown form of type T that passes Test, once it is shown.</summary>
    Public Shared Function WaitFor(Of T As Form)(Optional ByVal Test As Func(Of T, Boolean) = Nothing) As T
        Dim Found As T = Nothing
        WaitUntil(Function()
                      Found = Forms.OfType(Of T).FirstOrDefault(Function(F) F.Visible AndAlso F.IsHandleCreated AndAlso (Test Is Nothing OrElse Test(F)))
                      Return Found IsNot Nothing
                  End Function, GetType(T).Name)
        Return Found
    End Function

    ''' <summary>The text of the message box now shown, after a press on its button Answer.</summary>
    Public Shared Function Answer(ByVal Button As String) As String
        Dim Box As Form = Nothing
        WaitUntil(Function()
                      Box = Forms.FirstOrDefault(Function(F) F.GetType.Name = "MessageBoxForm" AndAlso F.Visible)
                      Return Box IsNot Nothing
                  End Function, "a message box")
        Dim Text As String = Box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)
        Dim Target As Button = Nothing
        WaitUntil(Function()
                      Target = Read(Box, Function() Box.Controls.OfType(Of Button).FirstOrDefault(Function(B) B.Text = Button))
                      Return Target IsNot Nothing
                  End Function, "the button " & Button)
        Act(Box, Sub() Target.PerformClick())
        WaitUntil(Function() Not Box.Visible, "the message box to close")
        Return Text
    End Function

    ''' <summary>Runs Action on the form's thread without waiting: it may open a modal dialog.</summary>
    Public Shared Sub Act(ByVal F As Control, ByVal Action As Action)
        F.BeginInvoke(Action)
    End Sub

    ''' <summary>
    ''' Runs Fn on the form's thread. Under Mono that can happen while a dialog is still being
    ''' shown and a text box's document is half built; such a read is tried again.
    ''' </summary>
    Public Shared Function Read(Of R)(ByVal F As Control, ByVal Fn As Func(Of R)) As R
        Dim Attempt As Integer = 0
        Do
            Try
                Return F.Invoke(Fn)
            Catch ex As TargetInvocationException When TypeOf ex.InnerException Is NullReferenceException AndAlso Attempt < 20
                Attempt += 1
                Thread.Sleep(100)
            End Try
        Loop
    End Function

    ''' <summary>Raises a protected On... event method, as a user's click on the control does.</summary>
    Public Shared Sub Raise(ByVal C As Control, ByVal Method As String, ByVal e As EventArgs)
        Act(C, Sub() C.GetType.GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, New Object() {e}))
    End Sub

    ''' <summary>The lines that stubs/iexplore logged, once there are Count.</summary>
    Public Shared Function Opened(ByVal Count As Integer) As String()
        Dim Log As String = Environment.GetEnvironmentVariable("IEXPLORE_LOG")
        WaitUntil(Function() File.Exists(Log) AndAlso File.ReadAllLines(Log).Length >= Count, Count & " lines from iexplore")
        Return File.ReadAllLines(Log)
    End Function

    ''' <summary>Selects FileName in the question picker, if given, and presses OK.</summary>
    Public Shared Sub Pick(ByVal FileName As String)
        Dim Picker As frmMyOpenFileDialog = WaitFor(Of frmMyOpenFileDialog)()
        If FileName IsNot Nothing Then WaitUntil(Function() Read(Picker, Function() Picker.lvDirFiles.FindItemWithText(FileName)) IsNot Nothing, FileName)
        Act(Picker, Sub()
                        If FileName IsNot Nothing Then Picker.lvDirFiles.FindItemWithText(FileName).Selected = True
                        Picker.btnOK.PerformClick()
                    End Sub)
        WaitUntil(Function() Not Picker.Visible, "the picker to close")
    End Sub

    ''' <summary>Chooses FileName in the picker; returns the main form once it shows the first question.</summary>
    Public Shared Function Choose(ByVal FileName As String) As frmMainMDI
        Pick(FileName)
        Dim Main As frmMainMDI = WaitFor(Of frmMainMDI)()
        WaitUntil(Function() Read(Main, Function() Main.ToolStripStatusLabel3.Text).StartsWith("Celkem: 0 z"), "the first question")
        Return Main
    End Function

    ''' <summary>Checks answer Index (0 for a) and presses OK; returns the answer dialog once it shows the question's Doplnek.</summary>
    Public Shared Function Reply(ByVal Main As frmMainMDI, ByVal Index As Integer) As frmMyMsgBox
        Act(Main, Sub()
                      Dim Buttons As RadioButton() = {Main.RBtn1, Main.RBtn2, Main.RBtn3, Main.RBtn4, Main.Rbtn5}
                      Buttons(Index).Checked = True
                      Main.btnOK.PerformClick()
                  End Sub)
        Dim Box As frmMyMsgBox = WaitFor(Of frmMyMsgBox)()
        WaitUntil(Function() Read(Box, Function() Box.tbAnswer.Text = Main.Doplnek), "the answer's text")
        Return Box
    End Function

    ''' <summary>Presses the OK button of a dialog and waits until it is closed.</summary>
    Public Shared Sub Close(ByVal Dialog As Form)
        Act(Dialog, Sub() CType(Dialog.Controls.Find("btnOK", True)(0), Button).PerformClick())
        WaitUntil(Function() Not Dialog.Visible, Dialog.Name & " to close")
    End Sub

    ''' <summary>Writes a plain question file: the program decodes only .bq files.</summary>
    Public Shared Sub Questions(ByVal Folder As String, ByVal FileName As String, ByVal ParamArray Lines As String())
        File.WriteAllLines(Path.Combine(Folder, FileName), Lines)
    End Sub
End Class
