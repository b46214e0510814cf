Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices

' The forms share the program's module variables, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the forms' private parts, and catches what the stand-ins write to the native
''' standard error.
''' </summary>
Module Helpers
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    Function Field(ByVal Owner As Object, ByVal Name As String) As Object
        Return Owner.GetType.GetField(Name, Flags).GetValue(Owner)
    End Function

    Function Invoke(ByVal Owner As Object, ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Return Owner.GetType.GetMethod(Name, Flags).Invoke(Owner, Args)
    End Function

    <DllImport("libc")> Private Function dup(ByVal fd As Integer) As Integer : End Function
    <DllImport("libc")> Private Function dup2(ByVal fd As Integer, ByVal fd2 As Integer) As Integer : End Function

    ''' <summary>
    ''' Runs Work with the process's standard error sent to a file, and returns what was written.
    ''' </summary>
    Function NativeStderr(ByVal Work As Action) As String
        Dim Log As String = Path.GetTempFileName()
        Dim Saved As Integer = dup(2)
        Using Sink As New FileStream(Log, FileMode.Create)
            dup2(Sink.SafeFileHandle.DangerousGetHandle().ToInt32, 2)
            Try
                Work()
            Finally
                dup2(Saved, 2)
            End Try
        End Using
        Return File.ReadAllText(Log)
    End Function

    ''' <summary>
    ''' A new folder holding the given files, as name and text pairs, and ending with "\" as
    ''' Setting makes SylaTro_Path.
    ''' </summary>
    Function Folder(ByVal ParamArray NameAndText() As String) As String
        Dim Dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Dir)
        For i As Integer = 0 To NameAndText.Length - 1 Step 2
            File.WriteAllText(Path.Combine(Dir, NameAndText(i)), NameAndText(i + 1))
        Next
        Return Dir & "\"
    End Function

    ''' <summary>
    ''' A new folder holding a copy of the example's four files, and the program's paths pointed at
    ''' it as Setting points them.
    ''' </summary>
    Function Example() As String
        Variables.SylaTro_Path = Folder()
        For Each Name As String In New String() {"sylatro.ini", "provider.ini", "regex.txt", "rules.txt"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Name), Variables.SylaTro_Path & Name)
        Next
        Variables.PathINI = Variables.SylaTro_Path & "sylatro.ini"
        Variables.PathProvider = Variables.SylaTro_Path & "provider.ini"
        Variables.PathRegex = Variables.SylaTro_Path & "regex.txt"
        Variables.PathRules = Variables.SylaTro_Path & "rules.txt"
        Return Variables.SylaTro_Path
    End Function

    ''' <summary>
    ''' Opens Dialog as the program does, with ShowDialog, runs Work once it is shown, then closes
    ''' it; a failure in Work is thrown here.
    ''' </summary>
    Sub WhileShown(ByVal Dialog As Form, ByVal Work As Action)
        Dim Failure As Exception = Nothing
        Dim Run As Action = Sub()
                                Try
                                    Work()
                                Catch ex As Exception
                                    Failure = ex
                                End Try
                                Dialog.Close()
                            End Sub
        Dim Shown As EventHandler = Sub()
                                        If Dialog.Visible Then Dialog.BeginInvoke(Run)
                                    End Sub
        AddHandler Dialog.VisibleChanged, Shown
        Try
            Dialog.ShowDialog()
        Finally
            RemoveHandler Dialog.VisibleChanged, Shown
        End Try
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>
    ''' Runs Work, answering each message box that it opens with the box's default button, and
    ''' returns the boxes' captions.
    ''' </summary>
    Function Answering(ByVal Work As Action) As List(Of String)
        Dim Captions As New List(Of String)
        Dim Clock As New Timer With {.Interval = 100}
        AddHandler Clock.Tick, Sub()
                                   For Each Box As Form In Application.OpenForms.Cast(Of Form).ToArray
                                       If Box.GetType.Assembly Is GetType(Form).Assembly Then Captions.Add(Box.Text) : Box.Close()
                                   Next
                               End Sub
        Clock.Start()
        Try
            Work()
        Finally
            Clock.Dispose()
        End Try
        Return Captions
    End Function

    ''' <summary>
    ''' The main window, shown as Main shows it at the program's start: with no SylaTro folder yet,
    ''' and with the temp file that a main window closed before has deleted made again.
    ''' </summary>
    Function ShownMain() As FrmMain
        File.WriteAllText(Variables.TempFile, "")
        Variables.SylaTro_Path = Nothing
        Dim Main As New FrmMain
        Main.Show()
        Return Main
    End Function
End Module
