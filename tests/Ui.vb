Imports System.Reflection
Imports Eyore

' The forms share one display and one settings file, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user does: shown, clicked through their tabs, with message boxes answered.
''' </summary>
Friend Module Ui
    ''' <summary>Message boxes and dialogs answered on this thread so far.</summary>
    <ThreadStatic> Friend Answered As Integer
    <ThreadStatic> Private Answerer As Timer

    ''' <summary>
    ''' Shows a new Form1 as the program makes it. Any message box or dialog it opens later is
    ''' closed by a timer that ticks inside the box's own modal loop, and counted.
    ''' </summary>
    Function NewForm() As Form1
        If Answerer Is Nothing Then
            Answerer = New Timer() With {.Interval = 100}
            AddHandler Answerer.Tick, Sub()
                                          For Each Box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                              Answered += 1
                                              Box.Close()
                                          Next
                                      End Sub
            Answerer.Start()
        End If
        Dim Main As New Form1()
        Main.Show()
        Return Main
    End Function

    ''' <summary>Selects every tab the control sits on, then clicks it.</summary>
    Sub Click(ByVal Target As Control)
        For Each Page In Ancestors(Target).OfType(Of TabPage)()
            CType(Page.Parent, TabControl).SelectedTab = Page
        Next
        If TypeOf Target Is Button Then
            CType(Target, Button).PerformClick()
        ElseIf TypeOf Target Is LinkLabel Then
            Raise(Target, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(CType(Target, LinkLabel).Links(0)))
        Else
            Raise(Target, "OnClick", EventArgs.Empty)
        End If
    End Sub

    Private Iterator Function Ancestors(ByVal Target As Control) As IEnumerable(Of Control)
        Dim Parent As Control = Target.Parent
        While Parent IsNot Nothing
            Yield Parent
            Parent = Parent.Parent
        End While
    End Function

    ''' <summary>Raises an event through the control's own protected On... method.</summary>
    Sub Raise(ByVal Target As Object, ByVal OnEvent As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod(OnEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {Args.GetType()}, Nothing).Invoke(Target, New Object() {Args})
    End Sub

    Function NewFolder() As String
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Return Folder
    End Function

    ''' <summary>
    ''' True when Action opens the file FileName in Folder: the file is a named pipe, and a shell
    ''' that writes to it ends only once a reader has opened it.
    ''' </summary>
    Function Opens(ByVal Folder As String, ByVal FileName As String, ByVal Action As Action) As Boolean
        Dim Pipe As String = IO.Path.Combine(Folder, FileName)
        Process.Start("mkfifo", Pipe).WaitForExit()
        Dim Writer As Process = Process.Start(New ProcessStartInfo("sh", "-c "": > '" & Pipe & "'""") With {.UseShellExecute = False})
        Action()
        Dim Opened As Boolean = Writer.WaitForExit(3000)
        If Not Opened Then Writer.Kill()
        IO.File.Delete(Pipe)
        Return Opened
    End Function

    Function SettingsFile() As String
        Return IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location), "Eyore.exe.config")
    End Function

    ''' <summary>The value that Eyore.exe.config beside Eyore.exe holds for Key.</summary>
    Function Saved(ByVal Key As String) As String
        Dim Config As New Xml.XmlDocument()
        Config.Load(SettingsFile())
        Return Config.SelectSingleNode("/configuration/appSettings/add[@key='" & Key & "']/@value").Value
    End Function
End Module
