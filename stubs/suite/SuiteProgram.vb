' Stand-in for the suite's other programs (Loadfiles.exe, ledger.exe, order.exe, stock.exe and the
' rest), which are not part of this project. Copied under each program's name, it records that name
' and its arguments in suite.log in its working folder, and ends.
Module SuiteProgram
    Sub Main(ByVal args As String())
        Dim name As String = IO.Path.GetFileName(Reflection.Assembly.GetEntryAssembly().Location)
        IO.File.AppendAllText("suite.log", name & " " & String.Join(" ", args) & Environment.NewLine)
    End Sub
End Module
