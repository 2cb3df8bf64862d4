Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Lays a fresh run folder as the start script does (Program\ with Util.fil, the sound files and the
' suite stand-in, Company1\ beside it), starts in Program\ and gives the program's own forms afresh.
Module Sample
    Public Root As String
    Public Company As String
    Private ReadOnly Answerers As New List(Of Process)

    Public Sub Lay()
        For Each answerer In Answerers
            If Not answerer.HasExited Then answerer.Kill()
        Next
        Answerers.Clear()
        Root = Path.Combine(Path.GetTempPath(), "mainmenu-" & Guid.NewGuid().ToString("N"))
        Dim here = AppDomain.CurrentDomain.BaseDirectory
        Company = Path.Combine(Root, "Company1")
        Directory.CreateDirectory(Path.Combine(Root, "Program"))
        Directory.CreateDirectory(Company)
        File.Copy(Path.Combine(here, "sample", "Util.fil"), Path.Combine(Root, "Program", "Util.fil"))
        For Each f In Directory.GetFiles(Path.Combine(here, "sample", "Company1"))
            File.Copy(f, Path.Combine(Company, Path.GetFileName(f)))
        Next
        For Each f In Directory.GetFiles(Path.Combine(here, "sounds"))
            File.Copy(f, Path.Combine(Root, "Program", Path.GetFileName(f)))
        Next
        For Each name In {"Loadfiles", "ledger", "point", "Import", "Alarm", "PdaSync"}
            File.Copy(Path.Combine(here, "suite.exe"), Path.Combine(Root, "Program", name & ".exe"))
        Next
        ChDir(Path.Combine(Root, "Program"))
        Process.Start("bash", "-c 'chmod +x *.exe'").WaitForExit()
        With Global.mainmenu.My.MyProject.Forms
            .Form1 = Nothing : .Form2 = Nothing : .Form3 = Nothing : .BackForm = Nothing
            .docmanform = Nothing : .EmailForm = Nothing : .PasswordForm = Nothing : .unlockForm = Nothing
        End With
        loadheadfile = 0 : loadpro = 0 : NetPath = "" : d = Nothing
    End Sub

    ' Lays the sample and runs Form1's Load as the program does when the menu opens.
    Public Function Started() As Form1
        Lay()
        Dim menu = Global.mainmenu.My.MyProject.Forms.Form1
        Run(menu, "Form1_Load")
        Return menu
    End Function

    ' Calls a form's own handler, as its event would (from sender, else the form itself).
    Public Sub Run(target As Object, handler As String, Optional e As EventArgs = Nothing, Optional sender As Object = Nothing)
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {If(sender, target), If(e, EventArgs.Empty)})
    End Sub

    ' Whether the suite stand-in logged this (one line per start: its name and arguments) within 20 seconds.
    Public Function Logged(program As String) As Boolean
        Dim log = Path.Combine(Root, "Program", "suite.log")
        Dim deadline = Now.AddSeconds(20)
        Do While Now < deadline
            If File.Exists(log) AndAlso File.ReadAllText(log).Contains(program) Then Return True
            Threading.Thread.Sleep(200)
        Loop
        Return False
    End Function

    ' Answers the next message box (the program's own are titled mainmenu) with key, as a user would.
    Public Sub Answer(Optional title As String = "^mainmenu$", Optional key As String = "Return")
        Application.DoEvents()
        Answerers.Add(Process.Start("bash", "-c 'for i in $(seq 300); do w=$(xdotool search --onlyvisible --name """ & title & """ | tail -1); " &
            "[ -n ""$w"" ] && sleep 0.3 && xdotool windowfocus --sync $w key " & key & " && exit; sleep 0.2; done'"))
    End Sub
End Module
