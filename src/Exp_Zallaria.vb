' Exports one pay period's employee totals to a fixed-width text file, and keeps the form's export
' settings in a definitions file. On load, the form points the shared connection-string setting at
' the main database, lists the companies and the pay period folders under the data root, and
' restores the saved settings. Export first repoints that same setting at the chosen period's
' tpData.mdb and reads its period dates. Only if that succeeds does NavigateRecords read the
' totals through the setting and write a header line, detail lines per employee and a trailer of
' summed hours. Closing writes the settings back in the fixed line order the loader reads, then
' ends the application.
Option Explicit On

Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Public Class Exp_Zallaria
    Private tpConnection As New OleDbConnection
    Private tpDataSet As New DataSet
    Private tpDataAdaptor As New OleDbDataAdapter
    Private tpSql As String
    ''' <summary>
    ''' Full path to the selected pay period folder, built as data root, then company, then pay
    ''' period. It is rebuilt whenever either combo box changes and again on Export.
    ''' </summary>
    Private tpPayPeriodFileName As String
    Private DefinitionFileName As String
    Private tpDefinitionFileName As String
    ''' <summary>
    ''' Filled through ByRef by tpGetPeriodDates from the first tblSystem row. tpCreateFileName
    ''' reads tpEndPP afterwards.
    ''' </summary>
    Private tpBeginPP As Date
    Private tpEndPP As Date
    ''' <summary>
    ''' Settings are written before End because End stops the application at once. Nothing after
    ''' this handler runs.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        'Save export settings to definitions file.
        SetZallariaDefinitions()
        End
    End Sub

    Private Sub BtnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBrowse.Click
        ' Seeds the dialog with the current folder. The dialog result is not checked, so after a
        ' cancel the box is set back to whatever SelectedPath still holds.
        FolderBrowser.SelectedPath = TxtFileLocation.Text
        FolderBrowser.ShowDialog()
        TxtFileLocation.Text = FolderBrowser.SelectedPath
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        tpPayPeriodFileName = Path.Combine(tpCommonMod.tpDataPath.Root, cboxCompany.Text)
        tpPayPeriodFileName = Path.Combine(tpPayPeriodFileName, cboxPayPeriods.Text)
        ' Export proceeds only if the period database could be opened and its dates read.
        ' NavigateRecords depends on the connection setting that tpGetPeriodDates has just
        ' changed.
        If tpGetPeriodDates(tpPayPeriodFileName, tpBeginPP, tpEndPP) Then
            NavigateRecords()
        End If
    End Sub

    Public Function tpGetPeriodDates(ByVal PPPath As String, ByRef TBegin As Date, ByRef TEnd As Date) As Boolean
        tpGetPeriodDates = False
        Try
            ' Repoints the shared connection setting at the tpData.mdb inside the pay period
            ' folder and saves it. Every adapter that later reads the setting, including those in
            ' NavigateRecords, then queries this period's database until Load resets it.
            My.Settings("TPDataConnectionString") = TPChangeDatabaseDataSource(My.Settings("TPDataConnectionString"), PPPath & "\tpData.mdb")
            My.Settings.Save()

            taExtSystem.Connection.ConnectionString = My.Settings("TPDataConnectionString")
            taExtSystem.Fill(DsExtractData.tblSystem)
            With DsExtractData.tblSystem
                ' Only the first row is used. An empty table or a non-date value throws, and the
                ' empty Catch returns False with no message. TBegin may already be overwritten if
                ' reading TEnd fails.
                TBegin = CDate(.Rows(0)("StartDatePeriod"))
                TEnd = CDate(.Rows(0)("EndDatePeriod"))
            End With
            tpGetPeriodDates = True

        Catch
        End Try
    End Function

    Private Sub NavigateRecords()

        Dim i As Object
        Dim k As String
        Dim ClockedTime As String
        Dim HolidayTotal As String

        Dim csvfile As StreamWriter
        Dim AltID2 As String
        Dim WageCodeName As String
        Dim i_OT As String
        Dim otTime As Double
        Dim ClockTotal As Double
        Dim HolTotal As Double
        Dim HolidayHours As String

        ' The export folder is created on demand. If creation fails, the method stops before any
        ' file is opened.
        If Not Directory.Exists(TxtFileLocation.Text) Then
            Try
                Directory.CreateDirectory(TxtFileLocation.Text)
            Catch
                MsgBox("Error creating export file." & vbCrLf & vbCrLf & _
                    "Check the file location and try again.", MsgBoxStyle.Exclamation)
                Exit Sub
            End Try
        End If

        Cursor.Current = Cursors.WaitCursor

        ' A blank file name is rejected only here, so the folder above may already have been
        ' created.
        If txtFileName.Text.Trim <> "" Then
            Dim taTotals As New dsExtractDataTableAdapters.tblTotalsTableAdapter
            taTotals.Connection.ConnectionString = My.Settings("TPDataConnectionString")
            Dim Totals As DataTable = taTotals.GetData

            Dim taSystem As New dsExtractDataTableAdapters.tblSystemTableAdapter
            taSystem.Connection.ConnectionString = My.Settings("TPDataConnectionString")
            ' GetEndDate reads through the same repointed setting, so the header date comes from
            ' the chosen period's database.
            Dim tpEndDateTime As Date = CDate(taSystem.GetEndDate)

            'Create a new text file once when records are opened.
            Dim PayWk = Path.Combine(TxtFileLocation.Text, txtFileName.Text)

            ' CreateText replaces any existing file with the same name.
            csvfile = File.CreateText(PayWk)
            Dim co As String = "ZalvaRex Corporation"
            ' The header is built from a fixed literal, today's date as MM/dd/yyyy, the company
            ' literal padded with spaces to 37 characters, "N", and the period end date as
            ' MM/dd/yyyy.
            k = "HPAYCOR01" & Format(Now, "MM/dd/yyyy") & co.PadRight(37, " "c) & "N" & Format(tpEndDateTime, "MM/dd/yyyy")
            'Write header record information at the top of the text file.
            csvfile.WriteLine(k)
            ' These running sums feed only the trailer line. They gather raw column values across
            ' all rows, and the trailer divides them by 60.
            ClockTotal = 0
            otTime = 0
            HolTotal = 0


            ' Each Totals row can produce one combined detail line plus separate lines for each
            ' further leave or overtime type that has a nonzero total.
            For i = 0 To Totals.Rows.Count - 1
                With Totals.Rows(CInt(i))
                    WageCodeName = ""
                    HolidayHours = ""
                    HolidayTotal = ""

                    ' A missing AltID stops the whole export. The file is closed holding the
                    ' header and the lines written so far, with no trailer, and later rows are not
                    ' exported.
                    If IsDBNull(.Item("AltID")) Then
                        MsgBox("Employee " & vbCrLf & vbCrLf & .Item("NameDisplay") & vbCrLf & _
                           vbCrLf & "has an invalid value in the Alternative ID field in the employee's profile.", MsgBoxStyle.Exclamation)
                        csvfile.Close()
                        Exit Sub
                    End If

                    AltID2 = CStr(.Item("AltID"))
                    ' Short IDs are left-padded with zeros, so "42" becomes "000042". An ID longer
                    ' than six characters is kept whole, which shifts every column after it on
                    ' that line.
                    AltID2 = AltID2.PadLeft(6, "0"c)

                    ' A combined line is written only when there is clocked or OT1 time. Of Hol,
                    ' Vac, Sick, PTO, Jury, Bereavement, OT2 and OT3, checked in that order, the
                    ' first nonzero one goes in its trailing columns, and WageCodeName records
                    ' which one was used. For example, with Vac 240 and Sick 120, the combined
                    ' line carries vacation as 240/60*10000 = "000040000" with TxtVac padded to 10
                    ' characters, and sick goes on a line of its own below.
                    If CDbl(.Item("ClockedTotal")) > 0 Or CDbl(.Item("OT1")) > 0 Then
                        ' The value is divided by 60 and scaled by 10000 into eight digits, with
                        ' Format rounding any fraction away. For example, 450 becomes 7.5, then
                        ' 75000, then "00075000". OT uses seven digits here, and the leave columns
                        ' use nine.
                        ClockedTime = Format((CDbl(.Item("ClockedTotal")) / 60) * 10000, "00000000")
                        ClockTotal = ClockTotal + CDbl(.Item("ClockedTotal"))
                        i_OT = Format((CDbl(.Item("OT1")) / 60) * 10000, "0000000")
                        otTime = otTime + CDbl(.Item("OT1"))

                        If CDbl(.Item("HolTotal")) > 0 And WageCodeName = "" Then
                            WageCodeName = "H"
                            HolidayTotal = TxtHoliday.Text.PadRight(10, " "c)
                            HolidayHours = Format((CDbl(.Item("HolTotal")) / 60) * 10000, "000000000")
                            HolTotal = HolTotal + CDbl(.Item("HolTotal"))
                        End If
                        If CDbl(.Item("VacTotal")) > 0 And WageCodeName = "" Then 'Check vacation time.
                            WageCodeName = "V"
                            HolidayTotal = TxtVac.Text.PadRight(10, " "c)
                            HolidayHours = Format((CDbl(.Item("VacTotal")) / 60) * 10000, "000000000")
                            HolTotal = HolTotal + CDbl(.Item("VacTotal"))
                        End If
                        If CDbl(.Item("SickTotal")) > 0 And WageCodeName = "" Then 'Check sick time.
                            WageCodeName = "S"
                            HolidayTotal = TxtSick.Text.PadRight(10, " "c)
                            HolidayHours = Format((CDbl(.Item("SickTotal")) / 60) * 10000, "000000000")
                            HolTotal = HolTotal + CDbl(.Item("SickTotal"))
                        End If

                        If CDbl(.Item("PTOTotal")) > 0 And WageCodeName = "" Then 'Check PTO time.
                            WageCodeName = "P"
                            HolidayTotal = txtPTO.Text.PadRight(10, " "c)
                            HolidayHours = Format((CDbl(.Item("PTOTotal")) / 60) * 10000, "000000000")
                            HolTotal = HolTotal + CDbl(.Item("PTOTotal"))
                        End If
                        If CDbl(.Item("JuryTotal")) > 0 And WageCodeName = "" Then
                            WageCodeName = "J" 'Check jury duty time.
                            HolidayTotal = txtJury.Text.PadRight(10, " "c)
                            HolidayHours = Format((CDbl(.Item("JuryTotal")) / 60) * 10000, "000000000")
                            HolTotal = HolTotal + CDbl(.Item("JuryTotal"))
                        End If
                        If CDbl(.Item("BereavementTotal")) > 0 And WageCodeName = "" Then
                            WageCodeName = "B" 'Check Bereavement time.
                            HolidayTotal = txtBereavement.Text.PadRight(10, " "c)
                            HolidayHours = Format((CDbl(.Item("BereavementTotal")) / 60) * 10000, "000000000")
                            HolTotal = HolTotal + CDbl(.Item("BereavementTotal"))
                        End If

                        If CDbl(.Item("OT2")) > 0 And WageCodeName = "" Then
                            WageCodeName = "2" 'If overtime exists, use that wage code, only one allowed per record.
                            HolidayTotal = TxtOT2.Text.PadRight(10, " "c)
                            HolidayHours = Format((CDbl(.Item("OT2")) / 60) * 10000, "000000000")
                            HolTotal = HolTotal + CDbl(.Item("OT2"))
                        End If
                        If CDbl(.Item("OT3")) > 0 And WageCodeName = "" Then
                            WageCodeName = "3" 'If overtime exists, use that wage code, only one allowed per record.
                            HolidayTotal = txtOT3.Text.PadRight(10, " "c)
                            HolidayHours = Format((CDbl(.Item("OT3")) / 60) * 10000, "000000000")
                            HolTotal = HolTotal + CDbl(.Item("OT3"))
                        End If

                        ' The line layout is "D", the six-character ID, a space, 8 clocked digits,
                        ' 7 OT digits, then 9 hour digits and a 10-character label. The last two
                        ' are empty when no leave type applied, because they are reset at the
                        ' start of each row.
                        k = "D" & AltID2 & " " & ClockedTime & i_OT & HolidayHours & HolidayTotal
                        csvfile.WriteLine(k)
                    End If

                    ' Holidays are exported on their own lines since they are not worked but just applied.
                    If CDbl(.Item("HolTotal")) > 0 And WageCodeName <> "H" Then
                        HolidayTotal = TxtHoliday.Text.PadRight(10, " "c)
                        HolidayHours = Format((CDbl(.Item("HolTotal")) / 60) * 10000, "000000000")
                        HolTotal = HolTotal + CDbl(.Item("HolTotal"))
                        ' Blank 8- and 7-character runs stand in for the clocked and OT columns,
                        ' so the hours and label land in the same positions as on a combined line.
                        ' For a row with no clocked or OT1 time, WageCodeName is still "", so
                        ' every nonzero type below gets its own line.
                        k = "D" & AltID2 & " " & Space(8) & Space(7) & HolidayHours & HolidayTotal
                        csvfile.WriteLine(k)
                    End If

                    If CDbl(.Item("VacTotal")) > 0 And WageCodeName <> "V" Then
                        HolidayTotal = TxtVac.Text.PadRight(10, " "c)
                        HolidayHours = Format((CDbl(.Item("VacTotal")) / 60) * 10000, "000000000")
                        HolTotal = HolTotal + CDbl(.Item("VacTotal"))
                        k = "D" & AltID2 & " " & Space(8) & Space(7) & HolidayHours & HolidayTotal
                        csvfile.WriteLine(k)
                    End If

                    If CDbl(.Item("SickTotal")) > 0 And WageCodeName <> "S" Then
                        HolidayTotal = TxtSick.Text.PadRight(10, " "c)
                        HolidayHours = Format((CDbl(.Item("SickTotal")) / 60) * 10000, "000000000")
                        HolTotal += CDbl(.Item("SickTotal"))
                        k = "D" & AltID2 & " " & Space(8) & Space(7) & HolidayHours & HolidayTotal
                        csvfile.WriteLine(k)
                    End If

                    If CDbl(.Item("PTOTotal")) > 0 And WageCodeName <> "P" Then
                        HolidayTotal = txtPTO.Text.PadRight(10, " "c)
                        HolidayHours = Format((CDbl(.Item("PTOTotal")) / 60) * 10000, "000000000")
                        HolTotal += CDbl(.Item("PTOTotal"))
                        k = "D" & AltID2 & " " & Space(8) & Space(7) & HolidayHours & HolidayTotal
                        csvfile.WriteLine(k)
                    End If
                    If CDbl(.Item("JuryTotal")) > 0 And WageCodeName <> "J" Then 'Check jury duty time.
                        HolidayTotal = txtJury.Text.PadRight(10, " "c)
                        HolidayHours = Format((CDbl(.Item("JuryTotal")) / 60) * 10000, "000000000")
                        HolTotal += CDbl(.Item("JuryTotal"))
                        k = "D" & AltID2 & " " & Space(8) & Space(7) & HolidayHours & HolidayTotal
                        csvfile.WriteLine(k)
                    End If
                    If CDbl(.Item("BereavementTotal")) > 0 And WageCodeName <> "B" Then 'Check Bereavement time.
                        HolidayTotal = txtBereavement.Text.PadRight(10, " "c)
                        HolidayHours = Format((CDbl(.Item("BereavementTotal")) / 60) * 10000, "000000000")
                        HolTotal += CDbl(.Item("BereavementTotal"))
                        k = "D" & AltID2 & " " & Space(8) & Space(7) & HolidayHours & HolidayTotal
                        csvfile.WriteLine(k)
                    End If

                    If CDbl(.Item("OT2")) > 0 And WageCodeName <> "2" Then
                        HolidayTotal = TxtOT2.Text.PadRight(10, " "c)
                        HolidayHours = Format((CDbl(.Item("OT2")) / 60) * 10000, "000000000")
                        HolTotal += CDbl(.Item("OT2"))
                        k = "D" & AltID2 & " " & Space(8) & Space(7) & HolidayHours & HolidayTotal
                        csvfile.WriteLine(k)
                    End If
                    If CDbl(.Item("OT3")) > 0 And WageCodeName <> "3" Then
                        HolidayTotal = txtOT3.Text.PadRight(10, " "c)
                        HolidayHours = Format((CDbl(.Item("OT3")) / 60) * 10000, "000000000")
                        HolTotal += CDbl(.Item("OT3"))
                        k = "D" & AltID2 & " " & Space(8) & Space(7) & HolidayHours & HolidayTotal
                        csvfile.WriteLine(k)
                    End If
                End With
            Next
            ' The trailer sums are divided by 60 with four decimals, so a ClockTotal of 900 gives
            ' "00000015.0000". HolTotal includes every leave and OT2/OT3 value, whether it went on
            ' a combined line or a separate one. The line ends with a fixed zero-filled literal.
            k = "T" & Format(ClockTotal / 60, "00000000.0000") & Format(otTime / 60, "00000000.0000") & Format(HolTotal / 60, "00000000.0000") & "00000000.0000000000.00"
            csvfile.WriteLine(k)
            csvfile.Close()

            MsgBox("The export was created successfully!", MsgBoxStyle.Information, "Successful Export")
        Else
            MsgBox("You must enter a name for the file to continue.", MsgBoxStyle.Information, "Export Error")
        End If

    End Sub

    Sub GetZallariaDefinitions()
        Dim dir As String
        ' Makes sure the ExportDef folder exists, which SetZallariaDefinitions needs when it writes
        ' the file.
        dir = Directory.GetParent(tpDefinitionFileName).FullName
        ' GetParent yields the folder part of the definitions path, which must already be set by
        ' Load.
        If Not Directory.Exists(dir) Then
            Directory.CreateDirectory(dir)
        End If

        ' Without a definitions file, the defaults set in Load remain.
        If File.Exists(tpDefinitionFileName) Then
            Try
                Dim strData As String = tpReadFile(tpDefinitionFileName)
                ' Splitting on CR only leaves a leading LF on every line after the first. Trim
                ' removes it along with the surrounding spaces.
                Dim Array() As String = strData.Split(CChar(vbCrLf))
                ' Indexes must match the write order in SetZallariaDefinitions. A short file throws
                ' here, and fields set before the error keep their new values.
                TxtFileLocation.Text = Array(2).Trim
                txtFileName.Text = Array(3).Trim
                TxtOT2.Text = Array(4).Trim
                txtOT3.Text = Array(5).Trim
                TxtVac.Text = Array(6).Trim
                TxtHoliday.Text = Array(7).Trim
                TxtSick.Text = Array(8).Trim
                txtPTO.Text = Array(9).Trim
                txtJury.Text = Array(10).Trim
                txtBereavement.Text = Array(11).Trim
            Catch
            End Try
        End If
    End Sub

    Sub SetZallariaDefinitions()
        Try
            ' The line order here is the read order in GetZallariaDefinitions, so change both
            ' together. Failures are silently ignored.
            Dim csvDefFile = File.CreateText(tpDefinitionFileName)
            ' GetZallariaDefinitions splits on CR, so lines end in CR LF on every platform.
            csvDefFile.NewLine = vbCrLf
            ' The version and asterisk lines fill indexes 0 and 1, which GetZallariaDefinitions
            ' skips.
            csvDefFile.WriteLine("V4.00")
            csvDefFile.WriteLine("*******************************")
            csvDefFile.WriteLine(TxtFileLocation.Text)
            csvDefFile.WriteLine(txtFileName.Text)
            csvDefFile.WriteLine(TxtOT2.Text)
            csvDefFile.WriteLine(txtOT3.Text)
            csvDefFile.WriteLine(TxtVac.Text)
            csvDefFile.WriteLine(TxtHoliday.Text)
            csvDefFile.WriteLine(TxtSick.Text)
            csvDefFile.WriteLine(txtPTO.Text)
            csvDefFile.WriteLine(txtJury.Text)
            csvDefFile.WriteLine(txtBereavement.Text)
            csvDefFile.Close()
        Catch
        End Try
    End Sub

    Function ToBoolean(ByVal S As String) As Boolean
        ' The comparison is exact and case-sensitive, so "true" or " True" both give False.
        If S = "True" Then
            ToBoolean = True
        Else
            ToBoolean = False
        End If
    End Function

    Function tpCreateFileName(ByVal FN As String, ByVal Loc As String) As String
        ' The success flag is ignored. On failure, tpEndPP keeps its previous value. Loc is joined
        ' without a separator, so it must end with one to form a path, and the date part is MMddyy
        ' with two digits each.
        tpGetPeriodDates(FN, tpBeginPP, tpEndPP)
        tpCreateFileName = Loc & Format(tpEndPP, "MMddyy") & ".csv"
    End Function

    Function GetProgramTitle() As String

        Dim AppName As String = ""
        Dim AppVersion As String = ""

        Dim oAssembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim oAssemblyName As System.Reflection.AssemblyName = _
            oAssembly.GetName()

        ' Drops the first four characters of the assembly name, e.g. "Exp_Zallaria" → "Zallaria
        ' Export". A name shorter than four characters throws.
        AppName = oAssemblyName.Name.Substring(4) & " Export    "
        ' Only Major, Minor and Build are shown. The revision number is left out.
        AppVersion = "Version: " & _
            oAssemblyName.Version.Major.ToString() & "." & _
            oAssemblyName.Version.Minor.ToString() & "." & _
            oAssemblyName.Version.Build.ToString

        GetProgramTitle = AppName & AppVersion

    End Function

    Sub UpdatePayPeriodList(ByVal FN As String)

        ' This routine updates the pay period selection combo box with the latest available data.
        Dim DirRoot As String = Path.Combine(tpCommonMod.tpDataPath.Root, cboxCompany.Text)
        Dim tpPayPeriodList(), sPath As String, sCompany As String

        If Directory.Exists(DirRoot) Then
            Dim pp As Object
            ' The folder list is reversed from the order GetDirectories returns, and its first
            ' entry is then selected.
            tpPayPeriodList = Directory.GetDirectories(DirRoot)
            Array.Reverse(tpPayPeriodList)
            If tpPayPeriodList.GetUpperBound(0) >= 0 Then
                cboxPayPeriods.Items.Clear()
                For pp = 0 To tpPayPeriodList.GetUpperBound(0)
                    cboxPayPeriods.Items.Add(Path.GetFileName(tpPayPeriodList(CInt(pp))))
                Next
                ' Changing SelectedIndex can raise cboxPayPeriods_SelectedIndexChanged, which
                ' rebuilds tpPayPeriodFileName from the new selection.
                cboxPayPeriods.SelectedIndex = 0
            Else
                cboxPayPeriods.Items.Clear()
                ' The placeholder is a real item. Exporting with it selected passes that text to
                ' tpGetPeriodDates as the folder name.
                cboxPayPeriods.Items.Add("No Extracted Pay Period")
                cboxPayPeriods.SelectedIndex = 0
            End If
        Else
            cboxPayPeriods.Items.Clear()
            cboxPayPeriods.Items.Add("No Extracted Pay Period")
            cboxPayPeriods.SelectedIndex = 0
        End If

        ' FN is read as a period folder path. Its last part selects the pay period and its parent
        ' folder's name selects the company, so root\Co1\Period1 gives company "Co1" and period
        ' "Period1".
        If FN <> "" Then
            sPath = Path.GetFileName(FN)
            sCompany = Path.GetDirectoryName(FN)
            sCompany = Path.GetFileName(sCompany)
            cboxCompany.Text = sCompany
            cboxPayPeriods.Text = sPath
            cboxCompany.SelectedText = sCompany
            cboxPayPeriods.SelectedText = sPath
        End If
    End Sub

    Private Sub cboxCompany_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboxCompany.SelectedIndexChanged
        ' The period list is refreshed first, so that the path built next uses a period of the
        ' newly chosen company.
        UpdatePayPeriodList("")
        tpPayPeriodFileName = Path.Combine(tpCommonMod.tpDataPath.Root, cboxCompany.Text)
        tpPayPeriodFileName = Path.Combine(tpPayPeriodFileName, cboxPayPeriods.Text)
    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub btnUpdates_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdates.Click
        'Launch the updater.
        tpCheckForUpdates()
    End Sub

    Function tpCheckForUpdates() As Boolean
        Dim sFilePath As String
        Dim B As Object
        Dim Pid As Integer
        Dim objProcs() As Process
        Dim myProcessStartInfo As System.Diagnostics.ProcessStartInfo
        myProcessStartInfo = New ProcessStartInfo()
        sFilePath = Application.StartupPath
        myProcessStartInfo.FileName = sFilePath & "\Payroll Export Updaters\Exp_Zallaria_Updater.exe"
        myProcessStartInfo.Arguments = "/checknow"
        ' If the updater is already running, its Id is looked up by process name and its window is
        ' activated instead of starting a second copy. Otherwise it is started from the Payroll
        ' Export Updaters subfolder with /checknow.
        If System.Diagnostics.Process.GetProcessesByName("Exp_Zallaria_Updater").Length > 0 Then

            objProcs = System.Diagnostics.Process.GetProcesses()
            For B = 0 To objProcs.GetUpperBound(0)
                If objProcs(CInt(B)).ProcessName = "Exp_Zallaria_Updater" Then
                    Pid = objProcs(CInt(B)).Id
                    Exit For
                End If
            Next B
            AppActivate(Pid)
        Else
            Try
                Process.Start(myProcessStartInfo)
            Catch ex As Exception
                ' The exception text is shown first, followed by a general install hint.
                MsgBox(ex.Message)
                MsgBox("Failed to launch Zallaria Updater." & vbCrLf & vbCrLf & _
                        "Check to make sure that Zallaria Updater is installed on this computer.", MsgBoxStyle.Exclamation)
            End Try
        End If
    End Function

    Private Sub cboxPayPeriods_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboxPayPeriods.SelectedIndexChanged
        tpPayPeriodFileName = Path.Combine(tpCommonMod.tpDataPath.Root, cboxCompany.Text)
        tpPayPeriodFileName = Path.Combine(tpPayPeriodFileName, cboxPayPeriods.Text)
    End Sub

    Private Sub btnUserGuide_Click(sender As Object, e As System.EventArgs) Handles btnUserGuide.Click
        Dim sFilePath As String
        sFilePath = Application.StartupPath
        ' The PDF opens through the shell's default handler. This handler has no error handling
        ' for a missing file or a missing viewer.
        System.Diagnostics.Process.Start(sFilePath & "\ZallariaExport.pdf")
    End Sub

    Private Sub Exp_Zallaria_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = GetProgramTitle()
        ' If TPGetDataPath fails, the user is told and the application ends before any settings or
        ' lists are loaded.
        If TPGetDataPath() Then
            ' These defaults are replaced by GetZallariaDefinitions below when a definitions file
            ' exists.
            TxtFileLocation.Text = Path.Combine(tpCommonMod.tpDataPath.Root, "Export")
            txtFileName.Text = "Export.txt"

            ' The shared setting is pointed at the main database, so the company list is read from
            ' there and not from a pay period database chosen in an earlier session.
            My.Settings("TPDataConnectionString") = TPChangeDatabaseDataSource(My.Settings("TPDataConnectionString"), tpCommonMod.tpDataPath.Database)
            My.Settings.Save()

            taCompany.Connection.ConnectionString = My.Settings("TPDataConnectionString")
            taTotals.Connection.ConnectionString = My.Settings("TPDataConnectionString")
            taExtProfile.Connection.ConnectionString = My.Settings("TPDataConnectionString")
            taExtSystem.Connection.ConnectionString = My.Settings("TPDataConnectionString")

            taCompany.Fill(DsTPData.tblCompany)

            'Populate the pay period list box from the available data in the outputpath
            tpPayPeriodFileName = ""

            ' Whatever tpGetExportFileTmp leaves in tpPayPeriodFileName is handed to
            ' UpdatePayPeriodList. When it is non-empty, that call picks the company and period
            ' from it.
            tpGetExportFileTmp(tpPayPeriodFileName)
            UpdatePayPeriodList(tpPayPeriodFileName)
            tpPayPeriodFileName = Path.Combine(tpCommonMod.tpDataPath.Root, cboxCompany.Text)
            tpPayPeriodFileName = Path.Combine(tpPayPeriodFileName, cboxPayPeriods.Text)
            ' Must be set before GetZallariaDefinitions, and before Close calls
            ' SetZallariaDefinitions.
            tpDefinitionFileName = Path.Combine(tpCommonMod.tpDataPath.Root, "ExportDef\TP_Zallaria.def")
            GetZallariaDefinitions()
            ' The dialog starts in the folder restored from the definitions file, or in the
            ' default Export folder.
            FolderBrowser.SelectedPath = TxtFileLocation.Text
        Else
            MsgBox("The data path has not been established." & vbCrLf & vbCrLf & _
                    "Run 'tpCentral' and configure you software before attempting to export time data.", _
                    MsgBoxStyle.Information)
            End
        End If


    End Sub


End Class
