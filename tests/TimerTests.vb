''' <summary>
''' Checks Form1's timed jobs on the fresh sample: alarmcall starts Alarm.exe with the record number
''' of each alarm already due, here 5 but not 6, and Timer1_Tick, with automatic backup set to the
''' current minute, copies Company1 to /VelravanBack within 20 seconds.
''' </summary>
Public Class TimerTests
    ' One alarmRec.Dy4 record as LOADDiaryFile reads it: record and diary numbers, the date
    ' (MMDDYYYY) at 21, the alarm time at 203, 460 characters in all.
    Private Shared Function Alarm(recnum As Integer, due As Date) As String
        Dim rec = recnum.ToString.PadRight(10) & "1".PadRight(10) & Format(due, "MMddyyyy") & Format(due, "HH:mm")
        ' 202 + 5 + 253 = 460 characters, so two records written together lie at 460-character
        ' steps.
        Return rec.PadRight(202) & Format(due, "HH:mm") & Space(253)
    End Function

    <Fact>
    Sub AlarmsStartAlarmExeForEachDueRecord()
        Dim menu = Started()
        File.WriteAllText("alarmRec.Dy4", Alarm(5, Now.AddMinutes(-10)) & Alarm(6, Now.AddDays(1)))
        menu.alarmcall()
        Assert.True(Logged("Alarm.exe 5"))
        Assert.DoesNotContain("Alarm.exe 6", File.ReadAllText("suite.log"))
    End Sub

    <Fact>
    Sub AutomaticBackupRunsAtItsTime()
        Dim menu = Started()
        If Directory.Exists("/VelravanBack") Then Directory.Delete("/VelravanBack", True)
        CompSetup0.BackAuto0 = "1"
        CompSetup0.BackTime0 = Format(Now, "HH:mm")
        Run(menu, "Timer1_Tick")
        Dim deadline = Now.AddSeconds(20)
        Do Until File.Exists("/VelravanBack/Company1/lhead1.fil") Or Now > deadline
            Application.DoEvents()
        Loop
        Assert.True(File.Exists("/VelravanBack/Company1/lhead1.fil"))
    End Sub
End Class
