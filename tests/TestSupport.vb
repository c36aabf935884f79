' Shared set-up for the tests: a data path laid out with the tpCentral stand-in, the registry key
' pointing at it, the real form as the program creates it, and the answering of its messages.
Friend Module TestSupport
    Friend Const DataPathKey As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath"

    Friend ReadOnly RepoRoot As String = FindRepoRoot()

    Private Function FindRepoRoot() As String
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(folder, "stubs"))
            folder = Directory.GetParent(folder).FullName
        Loop
        Return folder
    End Function

    ''' <summary>
    ''' Runs the tpCentral stand-in on a new folder and returns that folder, ending in "/". The key
    ''' is set again through the registry API, because Mono keeps keys it has read in memory.
    ''' </summary>
    Friend Function LayOutDemo() As String
        Dim root As String = Path.Combine(Path.GetTempPath(), "zallaria-" & Guid.NewGuid().ToString("N")) & "/"
        RunTool("bash", """" & Path.Combine(RepoRoot, "stubs/tpCentral.sh") & """ """ & root & """", "")
        SetDataPath(root)
        Return root
    End Function

    Friend Sub SetDataPath(ByVal root As String)
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(DataPathKey)
            key.SetValue("0", root)
        End Using
    End Sub

    Friend Sub ClearDataPath()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(DataPathKey, False)
    End Sub

    ''' <summary>
    ''' Makes a pay-period folder whose tpData.mdb ends on endDate (yyyy-MM-dd) and holds one
    ''' tblTotals row per item: ClockedTotal, HolTotal, VacTotal, SickTotal, PTOTotal, JuryTotal,
    ''' BereavementTotal, OT1, OT2, OT3 (minutes), AltID, NameDisplay.
    ''' </summary>
    Friend Sub MakePeriod(ByVal folder As String, ByVal endDate As String, ByVal ParamArray totals() As String)
        Directory.CreateDirectory(folder)
        Dim sql As String = File.ReadAllText(Path.Combine(RepoRoot, "stubs/tpCentral/period.sql")) &
            "INSERT INTO tblSystem (idxSystem, StartDatePeriod, EndDatePeriod) VALUES (1, '2026-11-16 00:00:00', '" & endDate & " 00:00:00');" & vbLf
        For i As Integer = 0 To totals.Length - 1
            sql &= "INSERT INTO tblTotals (idxTotals, ptrProfile, ClockedTotal, HolTotal, VacTotal, SickTotal, PTOTotal, JuryTotal, BereavementTotal, OT1, OT2, OT3, AltID, NameDisplay) VALUES (" &
                (i + 1) & ", " & (i + 1) & ", " & totals(i) & ");" & vbLf
        Next
        RunTool("sqlite3", """" & Path.Combine(folder, "tpData.mdb") & """", sql)
    End Sub

    Private Sub RunTool(ByVal tool As String, ByVal arguments As String, ByVal input As String)
        Dim info As New ProcessStartInfo(tool, arguments) With {.UseShellExecute = False, .RedirectStandardInput = True}
        Using process As Process = Process.Start(info)
            process.StandardInput.Write(input)
            process.StandardInput.Close()
            process.WaitForExit()
            If process.ExitCode <> 0 Then Throw New Exception(tool & " " & arguments & " failed")
        End Using
    End Sub

    ''' <summary>Creates and shows the real form; its Load reads the data path.</summary>
    Friend Function StartForm() As Zallaria.Exp_Zallaria
        Dim form As New Zallaria.Exp_Zallaria()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>The text of a message box (Mono's MessageBoxForm), or Nothing for other forms.</summary>
    Private Function MessageText(ByVal dialog As Form) As String
        Dim text As Reflection.FieldInfo = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If text Is Nothing Then Return Nothing
        Return CStr(text.GetValue(dialog))
    End Function

    ''' <summary>
    ''' Runs action and closes every dialog it opens (message boxes, the folder dialog), returning
    ''' the message texts in order. onDialog, when given, sees each dialog before it is closed.
    ''' </summary>
    Friend Function Answer(ByVal action As Action, Optional ByVal onDialog As Action = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                        If MessageText(dialog) IsNot Nothing Then texts.Add(MessageText(dialog))
                        If onDialog IsNot Nothing Then onDialog()
                        dialog.Close()
                    Next
                End Sub
            timer.Start()
            action()
            timer.Stop()
        End Using
        Return texts
    End Function

    ''' <summary>
    ''' The child process of StartTests.StartWithoutDataPath: it starts the program as its Main
    ''' does and prints the text of each message before closing it.
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If MessageText(dialog) IsNot Nothing Then
                        Console.WriteLine(MessageText(dialog))
                        Console.Out.Flush()
                        dialog.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Zallaria.My.MyApplication.Main(args)
        Console.WriteLine("The program did not end.")
    End Sub
End Module
