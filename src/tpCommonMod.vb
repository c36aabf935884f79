' Shared definitions and helpers for a time-and-attendance program. It defines the codes and
' record layouts for punches, employees, stations and settings, and the global state: data paths,
' the loaded shift tables, and the on-time, snap-to and rounding settings. Punch processing runs
' in steps: tpCheckTrans validates a record, tpResolveOnTime and tpResolveSnapTo find the employee
' and compare the punch with the shift arrays, and tpRound rounds the time using tpSys.
' TPGetDataPath must run first, because tpResolveOnTime builds the shift file path from
' tpDataPath.Root. tpResolveSnapTo reads the shift arrays without loading them, so they must
' already be filled. The rest covers registry paths, the version string, a single-instance check
' and string trimming.
Imports System.IO
Imports Microsoft.Win32
Module tpCommonMod
    ''' <summary>
    ''' Registry path of the Windows Run key, whose values name programs that Windows starts at
    ''' logon.
    ''' </summary>
    Public Const Reg_Startup_Path As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    ''' <summary>
    ''' Transaction type codes are two-digit strings, so they pass the IsNumeric check that
    ''' tpCheckTrans applies to the Type field.
    ''' </summary>
    Public Const TP_USER_KEY_TRANS As String = "01"
    Public Const TP_USER_BUTTON_TRANS As String = "02"
    Public Const TP_USER_PC_TRANS As String = "03"
    Public Const TP_INSERTED_TRANS As String = "04"
    Public Const TP_MODIFIED_TRANS As String = "05"
    Public Const TP_LUNCH_AUTO_TRANS As String = "06"
    Public Const TP_LUNCH_MANUAL_TRANS As String = "07"
    Public Const TP_VAC_AUTO_TRANS As String = "08"
    Public Const TP_VAC_MAN_TRANS As String = "09"
    Public Const TP_SICK_MAN_TRANS As String = "10"
    Public Const TP_SICK_AUTO_TRANS As String = "11"
    Public Const TP_HOL_MAN_TRANS As String = "12"
    Public Const TP_HOL_AUTO_TRANS As String = "13"
    Public Const TP_COMP_MAN_TRANS As String = "14"
    Public Const TP_COMP_AUTO_TRANS As String = "15"
    Public Const TP_UNEXCUSED_TRANS As String = "16"
    Public Const TP_OTHER_TRANS As String = "17"
    Public Const TP_NOTES_TRANS As String = "20"
    Public Const TP_PAY_TRANS As String = "21"
    Public Const TP_TIME_TRANS As String = "22"
    Public Const TP_TIME_BONUS As String = "23"
    Public Const TP_PAY_BONUS As String = "24"
    ''' <summary>
    ''' On-time result codes. tpGetOnTimeINStatus and tpGetOnTimeOUTStatus return them, and
    ''' tpResolveOnTime stores them in tpTransaction_Rec.OnTime. TP_UNKNOWN means the shift day
    ''' checked was disabled or the punch was outside that day's range, so the caller tries another
    ''' date.
    ''' </summary>
    Public Const TP_ONTIME As Integer = 0
    Public Const TP_InEARLY As Integer = 1
    Public Const TP_InLATE As Integer = 2
    Public Const TP_OutEARLY As Integer = 3
    Public Const TP_OutLATE As Integer = 4
    Public Const TP_UnSCHEDULED As Integer = 5
    Public Const TP_APPROVED As Integer = 6
    Public Const TP_UNKNOWN As Integer = 9
    ''' <summary>
    ''' Same order as the TP_SNAP_ constants below, so each enum member has the same value (0 to 8)
    ''' as its matching constant.
    ''' </summary>
    Public Enum TP_SNAPTO
        NoSnap
        InBefore
        InAfter
        OutBefore
        OutAfter
        InLunchBefore
        InLunchAfter
        OutLunchBefore
        OutLunchAfter
    End Enum

    ''' <summary>
    ''' tpResolveSnapTo uses these Integer constants, not the enum, and stores them in the String
    ''' field Snap_To as their digits.
    ''' </summary>
    Public Const TP_SNAP_NoSnap As Integer = 0
    Public Const TP_SNAP_InBefore As Integer = 1
    Public Const TP_SNAP_InAfter As Integer = 2
    Public Const TP_SNAP_OutBefore As Integer = 3
    Public Const TP_SNAP_OutAfter As Integer = 4
    Public Const TP_SNAP_InLunchBefore As Integer = 5
    Public Const TP_SNAP_InLunchAfter As Integer = 6
    Public Const TP_SNAP_OutLunchBefore As Integer = 7
    Public Const TP_SNAP_OutLunchAfter As Integer = 8

    Public tpPassFail_F As Boolean
    Public tpComputerName As String

    ''' <summary>
    ''' ANSI entry point that returns the network name a local drive letter is mapped to. It fills
    ''' the caller's pre-sized string buffer, and cbRemoteName passes the buffer length by
    ''' reference.
    ''' </summary>
    Public Declare Function WNetGetConnection Lib "mpr.dll" Alias _
  "WNetGetConnectionA" (ByVal lpszLocalName As String, _
        ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As _
    Integer

    ''' <summary>
    ''' Filled by TPGetDataPath. Root comes from registry value "0" and Root1 to Root9 from "1" to
    ''' "9". Drive is the root of Root with backslashes removed, UNC is the mapped network name of
    ''' that drive, and Database is Root with "tpData.mdb" appended.
    ''' </summary>
    Public Structure TPDataPath_Rec
        Dim Drive As String
        Dim Root As String
        Dim UNC As String
        Dim Database As String
        Dim Root1 As String
        Dim Root2 As String
        Dim Root3 As String
        Dim Root4 As String
        Dim Root5 As String
        Dim Root6 As String
        Dim Root7 As String
        Dim Root8 As String
        Dim Root9 As String
        Dim currentPayPeriod As Boolean
    End Structure
    ''' <summary>
    ''' Global data path. tpResolveOnTime builds the shift file path from Root, so TPGetDataPath
    ''' must have run before it.
    ''' </summary>
    Public tpDataPath As TPDataPath_Rec
    Public tpAppVersion As String
    Public tpCommValue As Integer
    Public tpCommStatus As String

    Public Structure Acc_Mins_Rec
        Dim [Date1] As String
        Dim Time As String
        Dim Acc_Mins As Short
        Dim Exceptions As String
        Dim In_Out As String    '  "I" = in, "O" = out
    End Structure

    ''' <summary>
    ''' Employee record returned by tpGetEmpRecByID. Of its fields, tpResolveSnapTo reads Snap_To,
    ''' and no snap is computed when it is False.
    ''' </summary>
    Public Structure tpEmployee_Rec
        Dim ID As String
        '  The following values are the Employees.
        Dim Status As String      ' T = Terminated, L = Leave, A = Active, S = Suspended, $ = delinquent pay terminated
        '  This allow reports to show only the status we want.
        Dim Name As String
        Dim LCD2 As String
        Dim Acc_Hrs As String
        Dim Button_No As String
        Dim PIN_No As String
        Dim Active As Boolean
        Dim Shift As String       ' Shift number (0 = nothing)
        Dim Company As String
        Dim Dept As String
        Dim PayType As String
        Dim Holiday As String
        Dim AutoLunch As Boolean
        Dim Forced As Boolean
        Dim WCC As String
        Dim Location As String
        Dim Snap_To As Boolean
        Dim Bonus1 As String
        Dim Bonus2 As String
        Dim Junk As String        ' this was added 20120824
        Dim CR As String          ' had some file validation problems
        Dim LF As String
    End Structure

    ''' <summary>
    ''' Per-station options. tpStnOpt is declared with upper bound 16, so it holds 17 entries,
    ''' indexes 0 to 16.
    ''' </summary>
    Public Structure tpStnOptions
        Dim KeyPad As Boolean
        Dim PIN As Boolean
        Dim InOut As Boolean
        Dim OnSiteOffSite As Boolean
        Dim Messaging As Boolean
        Dim Hours As Boolean
        Dim LogicalName As String
        Dim Language As String
    End Structure
    Public tpStnOpt(16) As tpStnOptions

    ''' <summary>
    ''' System settings. tpRound reads Round_Value to choose a rounding mode and Round_Minutes as
    ''' the step size in minutes.
    ''' </summary>
    Public Structure tpSystem
        Dim AmPm As Boolean
        Dim AutoLunchHours As Double
        Dim ExcessMinutes As Integer
        Dim Forced_Before As Integer
        Dim Forced_After As Integer
        Dim Ignore_Enable As Boolean
        Dim Ignore_Time As Integer
        Dim Round_Value As Integer
        Dim Round_Minutes As Integer
    End Structure
    Public tpSys As tpSystem

    ''' <summary>
    ''' tpCheckTrans accepts only eight Status characters: "&gt;", " ", "&lt;", "*", "$", "±", "/"
    ''' and "\". Shift is read as one digit character. OnTime and Snap_To hold numeric codes as
    ''' text.
    ''' </summary>
    Public Structure tpTransaction_Rec
        Dim ID As String
        '  The following values are the Transactions.
        Dim Status As String    '  >=In,<= Out, * = Lunch in, $ = Lunch Out
        '  This allow reports to show only the status we want.
        Dim Name As String
        Dim DateStr As String   '  Date of the trandaction.
        Dim Time As String      '  Time of the transaction.
        Dim Type As String      '  0 RC, S, 2 = PC, 3 reserved, 4 = inserted, 5 = modified.
        Dim OnTime As String        '  InEarly, InLate, OutEarly, OutLate, UnScheduled.
        Dim Dept As String
        Dim Shift As String
        Dim Company As String
        Dim Snap_To As String
    End Structure
    ''' <summary>
    ''' Declared before their structure types, which VB allows. These two globals supply the enable
    ''' flags and tolerance minutes read by the on-time and snap-to routines.
    ''' </summary>
    Public tpOnTime As tpOnTime_Rec
    Public tpSnapTo As tpSnapTo_Rec

    ''' <summary>
    ''' Each flag turns on one kind of check, and the matching Time field is its tolerance in
    ''' minutes. The IN fields apply to both the shift start and the lunch-in time; the OUT fields
    ''' apply to both the shift end and the lunch-out time.
    ''' </summary>
    Public Structure tpOnTime_Rec
        Dim InEarly As Boolean
        Dim InEarlyTime As Integer
        Dim InLate As Boolean
        Dim InLateTime As Integer
        Dim OutEarly As Boolean
        Dim OutEarlyTime As Integer
        Dim OutLate As Boolean
        Dim OutLateTime As Integer
    End Structure

    ''' <summary>
    ''' Snap-to windows. A Before window covers the given number of minutes ending just before the
    ''' scheduled time; an After window covers the minutes just after it.
    ''' </summary>
    Public Structure tpSnapTo_Rec
        Dim InBefore As Boolean
        Dim InBeforeTime As Integer
        Dim InAfter As Boolean
        Dim InAfterTime As Integer
        Dim OutBefore As Boolean
        Dim OutBeforeTime As Integer
        Dim OutAfter As Boolean
        Dim OutAfterTime As Integer
        Dim LunchInBefore As Boolean
        Dim LunchInBeforeTime As Integer
        Dim LunchInAfter As Boolean
        Dim LunchInAfterTime As Integer
        Dim LunchOutBefore As Boolean
        Dim LunchOutBeforeTime As Integer
        Dim LunchOutAfter As Boolean
        Dim LunchOutAfterTime As Integer
    End Structure


    Public tpDebug As Boolean

    Public hEvent As Integer
    Public res As Long
    Public RxBytes As Integer
    Public RxBuf As String
    Public RxFail As Integer
    Public Done_F As Boolean

    ''' <summary>
    ''' Turns each character into a bracketed two-digit hex code, for example "A" becomes "[41]" and
    ''' character 9 becomes "[09]". An empty input returns "".
    ''' </summary>
    Public Function HexString(ByVal S1 As String) As String
        Dim S2 As String
        HexString = ""
        ' The loop count is fixed from the starting length, and each pass removes the first
        ' character of S1, so Left(S1, 1) always reads the next unread character.
        For X As Object = 0 To Len(S1) - 1
            HexString = HexString & "["
            S2 = Hex(Asc(Left(S1, 1)))
            If Len(S2) < 2 Then
                S2 = "0" & S2
            End If
            HexString = HexString & S2 & "]"
            S1 = Mid(S1, 2)
        Next

    End Function

    ''' <summary>
    ''' The per-day shift arrays are indexed as shift * 7 + weekday, with weekday 0 (Monday) to 6
    ''' (Sunday) from tpGetWeekDayValue. For example, shift 2 on Wednesday is 2 * 7 + 2 = 16. The
    ''' highest index, 700, fits shifts 0 to 99 in full. The times are clock strings that callers
    ''' join to a date.
    ''' </summary>
    Public ShiftName(100) As String, ShiftDayEnable(700) As Boolean, ShiftIN(700) As String, ShiftOUT(700) As String, ShiftLunchIN(700) As String, ShiftLunchOUT(700) As String
    ''' <summary>
    ''' Gets a time from the file system at Location by creating an empty file named after
    ''' ComputerName there and reading back its last-write time. The file stays in place afterwards.
    ''' If the folder is missing or any step throws, it returns 1 Jan 1900 as a sentinel.
    ''' </summary>
    Public Function GetRemoteTime(ByRef Location As String, ByRef ComputerName As String) As DateTime
        Dim FileNamePath As String = Path.Combine(Location, ComputerName & ".tmp")
        Try
            If Not Directory.Exists(Location) Then
                Return "Jan 1, 1900"
            End If
            ' Any old copy is deleted first, so the timestamp read comes from this creation.
            If File.Exists(FileNamePath) Then
                File.Delete(FileNamePath)
            End If
            Dim FI As FileInfo
            Dim FS As New FileStream(FileNamePath, FileMode.Create)
            FS.Close()
            FI = New FileInfo(FileNamePath)
            FI.Refresh()
            ' The round trip through ToString and CDate drops the fractional seconds of the
            ' timestamp.
            Return CDate(FI.LastWriteTime.ToString)
        Catch
            Return "Jan 1, 1900"
        End Try
    End Function

    ''' <summary>
    ''' Rounds down to a multiple of Round_Minutes and drops the seconds, for example 08:07 with a
    ''' 15-minute step gives 08:00. Round_Minutes must not be zero, because the integer division by
    ''' it would throw.
    ''' </summary>
    Public Function tpRoundBack(ByVal TValue As Date) As Date
        Dim TempHr As Object
        Dim TempMin As Object
        Dim Mins As Object = Val(Format(TValue, "mm"))
        Dim HR2
        TempMin = (Mins \ Val(tpSys.Round_Minutes)) * Val(tpSys.Round_Minutes)
        TempHr = Format(TValue, "HH")
        HR2 = TempHr
        If TempMin >= 60 Then
            TempMin = 0
            TempHr = TempHr + 1
        End If
        Dim tDate As Object
        tDate = Format(TValue, "MM/dd/yyyy ")
        ' HR2 holds the hour from before the carry. The date moves to the next day only when an
        ' hour-23 value has carried past midnight.
        If TempHr >= 24 Then
            TempHr = 0
            If HR2 = 23 Then
                tDate = Format(DateAdd("d", 1, tDate), "MM/dd/yyyy ")
            End If
        End If
        tpRoundBack = CDate(tDate & TempHr.ToString.PadLeft(2, "0") & ":" & TempMin.ToString.PadLeft(2, "0"))
    End Function

    ''' <summary>
    ''' Rounds up to the next multiple of Round_Minutes, for example 08:07 with step 15 gives 08:15.
    ''' An exact multiple such as 08:15 stays as it is, because its remainder is 0.
    ''' </summary>
    Public Function tpRoundForward(ByVal TValue As Date) As Date
        Dim TempHr As Object
        Dim TempMin As Object
        Dim Mins As Object = Val(Format(TValue, "mm"))
        Dim HR2
        TempMin = (Mins \ Val(tpSys.Round_Minutes)) * Val(tpSys.Round_Minutes)
        If Mins Mod tpSys.Round_Minutes > 0 Then
            TempMin = TempMin + tpSys.Round_Minutes
        End If
        TempHr = Format(TValue, "HH")
        HR2 = TempHr
        ' Carry when rounding up reaches the next hour. For example, 23:50 with step 15 gives 45 +
        ' 15 = 60, so the minute becomes 0, the hour becomes 24 and then 0, and the date moves
        ' forward one day.
        If TempMin >= 60 Then
            TempMin = 0
            TempHr = TempHr + 1
        End If
        Dim tDate As Object
        tDate = Format(TValue, "MM/dd/yyyy ")
        If TempHr >= 24 Then
            TempHr = 0
            If HR2 = 23 Then
                tDate = Format(DateAdd("d", 1, tDate), "MM/dd/yyyy ")
            End If
        End If

        tpRoundForward = CDate(tDate & TempHr.ToString.PadLeft(2, "0") & ":" & TempMin.ToString.PadLeft(2, "0"))
    End Function


    ''' <summary>
    ''' Returns its argument unchanged.
    ''' </summary>
    Public Function tpRoundAfter(ByVal x As Integer) As Integer
        tpRoundAfter = x + 0
    End Function

    ''' <summary>
    ''' Rounds a punch time to whole minutes and then applies the rounding mode chosen by
    ''' tpSys.Round_Value. The year is first rebuilt from its last two digits: below 90 becomes 20yy
    ''' and otherwise 19yy. So 2089 stays 2089, but 2095 becomes 1995.
    ''' </summary>
    Public Function tpRound(ByVal TValue As Date, ByVal InOut As String) As Date
        Dim Year As Object = Format(TValue, "yy")
        If Year < 90 Then
            TValue = CDate(Format(TValue, "MM/dd") & "/20" & Year & " " & Format(TValue, "HH:mm"))
        Else
            TValue = CDate(Format(TValue, "MM/dd") & "/19" & Year & " " & Format(TValue, "HH:mm"))
        End If


        ' The default result is the time cut to the minute. Modes 0, 2 and 3, and any value not
        ' listed, return it as it is.
        tpRound = CDate(Format(TValue, "MM/dd/yyyy HH:mm"))

        Dim Mins As Object, tHour, tMin As Integer

        Select Case tpSys.Round_Value
            Case 0                  ' Do not round
            ' Rounds to the nearest step. A remainder greater than half the step (step \ 2) rounds
            ' up, and exactly half rounds down. With step 15, 08:07 gives 08:00 and 08:08 gives
            ' 08:15; with step 10, 08:05 gives 08:00.
            Case 1

                Mins = Val(Format(TValue, "mm"))
                tMin = (Mins \ Val(tpSys.Round_Minutes)) * Val(tpSys.Round_Minutes)
                If Mins Mod Val(tpSys.Round_Minutes) > (Val(tpSys.Round_Minutes) \ 2) Then
                    tMin = tMin + Val(tpSys.Round_Minutes)
                End If

                tHour = Format(TValue, "HH")
                Dim HR2 As Object = tHour
                ' Same carry rule as tpRoundForward. For example, 23:53 with step 15 rounds to 60
                ' minutes, which becomes 00:00 on the next date.
                If tMin >= 60 Then
                    tMin = 0
                    tHour = tHour + 1
                End If
                Dim tDate As Object = Format(TValue, "MM/dd/yyyy ")
                If tHour >= 24 Then
                    tHour = 0
                    If HR2 = 23 Then
                        tDate = Format(DateAdd("d", 1, tDate), "MM/dd/yyyy ")
                    End If
                End If

                tpRound = CDate(tDate & tHour.ToString.PadLeft(2, "0") & ":" & tMin.ToString.PadLeft(2, "0"))


            Case 2
            Case 3
            ' In punches (">") round up and every other status rounds down.
            Case 4
                If InOut = ">" Then
                    tpRound = tpRoundForward(TValue)
                Else
                    tpRound = tpRoundBack(TValue)
                End If
            Case 5
                tpRound = tpRoundForward(TValue)
            Case 6
                tpRound = tpRoundBack(TValue)
        End Select
    End Function

    ''' <summary>
    ''' Returns False at the first rule that fails. DateStr must parse as a date. Time must parse
    ''' unless Status is "*", "$" or "±". ID must be numeric. Status must be one of the eight
    ''' accepted characters. Type must be numeric.
    ''' </summary>
    Public Function tpCheckTrans(ByVal Trans As tpTransaction_Rec) As Boolean
        tpCheckTrans = True
        If Not IsDate(Trans.DateStr) Then
            tpCheckTrans = False
        ElseIf Trans.Status <> "*" And Trans.Status <> "$" And Trans.Status <> "±" AndAlso Not IsDate(Trans.Time) Then
            tpCheckTrans = False
        ElseIf Not IsNumeric(Trans.ID) Then
            tpCheckTrans = False
        ElseIf Trans.Status <> ">" And Trans.Status <> " " And Trans.Status <> "<" And Trans.Status <> "*" And Trans.Status <> "$" And Trans.Status <> "±" And Trans.Status <> "/" And Trans.Status <> "\" Then
            tpCheckTrans = False
        ElseIf Not IsNumeric(Trans.Type) Then
            tpCheckTrans = False
        End If
    End Function

    ''' <summary>
    ''' Sets Trans.OnTime for the employee in FileName. tpGetEmpRecByID reports a match through
    ''' EmpNum greater than 0; with no match Trans is left unchanged. The shift file is reloaded
    ''' from the data path on every call before the punch is classified.
    ''' </summary>
    Public Sub tpResolveOnTime(ByRef Trans As tpTransaction_Rec, ByVal FileName As String)

        Dim Employee As tpEmployee_Rec, EmpNum As Integer, DateStr, Shft As Object
        Employee = tpGetEmpRecByID(FileName, Trans.ID, EmpNum)


        If EmpNum > 0 Then
            Dim WeekDay As Object = tpGetWeekDayValue(Trans.dateStr)
            ' Neighbouring dates let a punch match a shift listed on another day. For example, an
            ' in punch at 23:55 Monday can match a shift that starts at 00:00 Tuesday.
            Dim Date2 As Object = DateAdd("d", 1, Trans.dateStr)
            Dim WeekDay2 As Object = tpGetWeekDayValue(Date2)
            Dim Date0 As Object = DateAdd("d", -1, Trans.dateStr)
            Dim WeekDay0 As Object = tpGetWeekDayValue(Date0)
            ' Converts the shift character to its digit value, for example "3" gives 51 - 48 = 3.
            ' Trans.Shift must not be empty, because Asc of an empty string throws.
            Shft = Asc(Trans.Shift) - 48
            DateStr = Trans.dateStr & " " & Trans.Time
            tpReadShifts(tpDataPath.Root & "\Shift.int")
            ' Only ">" uses the IN rules; every other status is classified with the OUT rules.
            If Trans.Status = ">" Then
                ' The dates are tried in order: the transaction date, then the next day, then the
                ' previous day. The first result that is not TP_UNKNOWN is kept, and if all three
                ' are unknown the punch is marked TP_UnSCHEDULED.
                Trans.OnTime = tpGetOnTimeINStatus(Shft, DateStr, Trans.dateStr)
                If Trans.OnTime = TP_UNKNOWN Then
                    Trans.OnTime = tpGetOnTimeINStatus(Shft, DateStr, Date2)
                    If Trans.OnTime = TP_UNKNOWN Then
                        Trans.OnTime = tpGetOnTimeINStatus(Shft, DateStr, Date0)
                        If Trans.OnTime = TP_UNKNOWN Then
                            Trans.OnTime = TP_UnScheduled
                        End If
                    End If
                End If
            Else
                Trans.OnTime = tpGetOnTimeOUTStatus(Shft, DateStr, Trans.dateStr)
                If Trans.OnTime = TP_UNKNOWN Then
                    Trans.OnTime = tpGetOnTimeOUTStatus(Shft, DateStr, Date2)
                    If Trans.OnTime = TP_UNKNOWN Then
                        Trans.OnTime = tpGetOnTimeOUTStatus(Shft, DateStr, Date0)
                        If Trans.OnTime = TP_UNKNOWN Then
                            Trans.OnTime = TP_UnScheduled
                        End If
                    End If
                End If

            End If
        End If


    End Sub
    ''' <summary>
    ''' Results do not stop at the first match. Each enabled rule may overwrite Trans.Snap_To, so
    ''' among matching windows the one checked last wins.
    ''' </summary>
    Public Sub tpResolveSnapTo(ByRef Trans As tpTransaction_Rec, ByVal FileName As String)
        '=====================================================================
        '  This procedure search the employee defined shift file and check to
        '   see what the snap to value for this transaction is.
        '=====================================================================
        Dim Employee As tpEmployee_Rec, EmpNum, DateStr, Shft As Object
        Dim Date1 As Object
        Employee = tpGetEmpRecByID(FileName, Trans.ID, EmpNum)
        ' Snap_To is cleared to NoSnap only for a known employee. It keeps that value unless the
        ' employee's Snap_To flag is set and a window matches.
        If EmpNum > 0 Then
            Trans.Snap_To = TP_SNAP_NoSnap

            If Employee.Snap_To = True Then
                Dim WeekDay As Object = tpGetWeekDayValue(Trans.dateStr)

                Dim Date2 As Object = DateAdd("d", 1, Trans.dateStr)
                Dim WeekDay2 As Object = tpGetWeekDayValue(Date2)
                Dim Date0 As Object = DateAdd("d", -1, Trans.dateStr)
                Dim WeekDay0 As Object = tpGetWeekDayValue(Date0)
                Shft = Asc(Trans.Shift) - 48
                DateStr = Trans.dateStr & " " & Trans.Time
                Dim ToleranceTime, TransTime As Object
                ' Before windows are checked on the transaction date and the next day, and After
                ' windows on the transaction date and the previous day. This lets punches near
                ' midnight match a shift time on the adjoining date.
                If Trans.Status = ">" Then      '   This is a in punch.
                    If tpSnapTo.InBefore Then
                        TransTime = Trans.dateStr & " " & ShiftIN(Shft * 7 + WeekDay)
                        If ShiftDayEnable(Shft * 7 + WeekDay) = True Then
                            ToleranceTime = DateAdd("n", -Val(tpSnapTo.InBeforeTime), Trans.dateStr & " " & ShiftIN(Shft * 7 + WeekDay))
                            ' Matches when the punch is strictly before the shift start and no
                            ' more than InBeforeTime minutes earlier. For example, with start
                            ' 08:00 and tolerance 10, punches from 07:50 to 07:59 match, and 08:00
                            ' does not.
                            If DateDiff("n", DateStr, TransTime) > 0 And DateDiff("n", ToleranceTime, DateStr) >= 0 Then
                                Trans.Snap_To = TP_SNAP_InBefore
                            End If
                        End If

                        TransTime = Date2 & " " & ShiftIN(Shft * 7 + WeekDay2)
                        If ShiftDayEnable(Shft * 7 + WeekDay2) = True Then
                            ToleranceTime = DateAdd("n", -Val(tpSnapTo.InBeforeTime), Date2 & " " & ShiftIN(Shft * 7 + WeekDay2))
                            If DateDiff("n", DateStr, TransTime) > 0 And DateDiff("n", ToleranceTime, DateStr) >= 0 Then
                                Trans.Snap_To = TP_SNAP_InBefore
                            End If
                        End If
                    End If
                    If tpSnapTo.InAfter Then
                        Date1 = WeekDay
                        TransTime = Trans.dateStr & " " & ShiftIN(Shft * 7 + WeekDay)
                        If ShiftDayEnable(Shft * 7 + WeekDay) = True Then
                            ToleranceTime = DateAdd("n", Val(tpSnapTo.InAfterTime), Trans.dateStr & " " & ShiftIN(Shft * 7 + WeekDay))
                            ' Matches when the punch is strictly after the shift start and at most
                            ' InAfterTime minutes later. For example, with start 08:00 and
                            ' tolerance 5, punches from 08:01 to 08:05 match.
                            If DateDiff("n", TransTime, DateStr) > 0 And DateDiff("n", DateStr, ToleranceTime) >= 0 Then
                                Trans.Snap_To = TP_SNAP_InAfter
                            End If
                        End If

                        Date1 = WeekDay0
                        TransTime = Date0 & " " & ShiftIN(Shft * 7 + WeekDay0)
                        If ShiftDayEnable(Shft * 7 + WeekDay0) = True Then
                            ToleranceTime = DateAdd("n", Val(tpSnapTo.InAfterTime), Date0 & " " & ShiftIN(Shft * 7 + WeekDay0))
                            If DateDiff("n", TransTime, DateStr) > 0 And DateDiff("n", DateStr, ToleranceTime) >= 0 Then
                                Trans.Snap_To = TP_SNAP_InAfter
                            End If
                        End If
                    End If
                    ' The lunch-in windows use the same shape around ShiftLunchIN, and each check
                    ' pairs the date with that same date's lunch time.
                    If tpSnapTo.LunchInBefore Then
                        Date1 = WeekDay
                        TransTime = Trans.dateStr & " " & ShiftLunchIN(Shft * 7 + WeekDay)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay), ShiftLunchOUT(Shft * 7 + WeekDay)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay) = True Then
                            ToleranceTime = DateAdd("n", -Val(tpSnapTo.LunchInBeforeTime), TransTime)
                            If DateDiff("n", DateStr, TransTime) > 0 And DateDiff("n", ToleranceTime, DateStr) >= 0 Then
                                Trans.Snap_To = TP_SNAP_InLunchBefore
                            End If
                        End If

                        Date1 = WeekDay2
                        TransTime = Date2 & " " & ShiftLunchIN(Shft * 7 + WeekDay2)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay2), ShiftLunchIN(Shft * 7 + WeekDay2)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        Date1 = WeekDay2
                        TransTime = Date2 & " " & ShiftLunchIN(Shft * 7 + WeekDay2)
                        If ShiftDayEnable(Shft * 7 + WeekDay2) = True Then
                            ToleranceTime = DateAdd("n", -Val(tpSnapTo.LunchInBeforeTime), TransTime)
                            If DateDiff("n", DateStr, TransTime) > 0 And DateDiff("n", ToleranceTime, DateStr) >= 0 Then
                                Trans.Snap_To = TP_SNAP_InLunchBefore
                            End If
                        End If
                    End If
                    If tpSnapTo.LunchInAfter Then
                        Date1 = WeekDay
                        TransTime = Trans.dateStr & " " & ShiftLunchIN(Shft * 7 + WeekDay)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay), ShiftLunchIN(Shft * 7 + WeekDay)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay) = True Then
                            ToleranceTime = DateAdd("n", Val(tpSnapTo.LunchInAfterTime), TransTime)
                            If DateDiff("n", TransTime, DateStr) > 0 And DateDiff("n", DateStr, ToleranceTime) >= 0 Then
                                Trans.Snap_To = TP_SNAP_InLunchAfter
                            End If
                        End If

                        Date1 = WeekDay0
                        TransTime = Date0 & " " & ShiftLunchIN(Shft * 7 + WeekDay0)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay0), ShiftLunchIN(Shft * 7 + WeekDay0)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay0) = True Then
                            ToleranceTime = DateAdd("n", Val(tpSnapTo.LunchInAfterTime), TransTime)
                            If DateDiff("n", TransTime, DateStr) > 0 And DateDiff("n", DateStr, ToleranceTime) >= 0 Then
                                Trans.Snap_To = TP_SNAP_InLunchAfter
                            End If
                        End If
                    End If
                Else                            '   This is a out punch.
                    ' This branch covers every status other than ">", including lunch and blank
                    ' statuses. It compares the punch with ShiftOUT and ShiftLunchOUT.
                    If tpSnapTo.OutBefore Then
                        Date1 = WeekDay
                        TransTime = Trans.dateStr & " " & ShiftOUT(Shft * 7 + WeekDay)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay), ShiftOUT(Shft * 7 + WeekDay)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay) = True Then
                            ToleranceTime = DateAdd("n", -Val(tpSnapTo.OutBeforeTime), TransTime)
                            If DateDiff("n", DateStr, TransTime) > 0 And DateDiff("n", ToleranceTime, DateStr) >= 0 Then
                                Trans.Snap_To = TP_SNAP_OutBefore
                            End If
                        End If

                        Date1 = WeekDay2
                        TransTime = Date2 & " " & ShiftOUT(Shft * 7 + WeekDay2)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay2), ShiftOUT(Shft * 7 + WeekDay2)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay2) = True Then
                            ToleranceTime = DateAdd("n", -Val(tpSnapTo.OutBeforeTime), TransTime)
                            If DateDiff("n", DateStr, TransTime) > 0 And DateDiff("n", ToleranceTime, DateStr) >= 0 Then
                                Trans.Snap_To = TP_SNAP_OutBefore
                            End If
                        End If
                    End If
                    ' The check against the previous day catches late punches after an evening
                    ' shift end. For example, with out 23:30 Sunday and tolerance 60, a punch at
                    ' 00:05 Monday is 35 minutes after, so it becomes OutAfter.
                    If tpSnapTo.OutAfter Then
                        Date1 = WeekDay
                        TransTime = Trans.dateStr & " " & ShiftOUT(Shft * 7 + WeekDay)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay), ShiftOUT(Shft * 7 + WeekDay)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay) = True Then
                            ToleranceTime = DateAdd("n", Val(tpSnapTo.OutAfterTime), TransTime)
                            If DateDiff("n", TransTime, DateStr) > 0 And DateDiff("n", DateStr, ToleranceTime) >= 0 Then
                                Trans.Snap_To = TP_SNAP_OutAfter
                            End If
                        End If

                        Date1 = WeekDay0
                        TransTime = Date0 & " " & ShiftOUT(Shft * 7 + WeekDay0)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay0), ShiftOUT(Shft * 7 + WeekDay0)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay0) = True Then
                            ToleranceTime = DateAdd("n", Val(tpSnapTo.OutAfterTime), TransTime)
                            If DateDiff("n", TransTime, DateStr) > 0 And DateDiff("n", DateStr, ToleranceTime) >= 0 Then
                                Trans.Snap_To = TP_SNAP_OutAfter
                            End If
                        End If

                    End If
                    ' Lunch-out windows, in the same Before and After shape around ShiftLunchOUT.
                    ' They run last, so a match here replaces any earlier OutBefore or OutAfter
                    ' result.
                    If tpSnapTo.LunchOutBefore Then
                        Date1 = WeekDay
                        TransTime = Trans.dateStr & " " & ShiftLunchOUT(Shft * 7 + WeekDay)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay), ShiftLunchOUT(Shft * 7 + WeekDay)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay) = True Then
                            ToleranceTime = DateAdd("n", -Val(tpSnapTo.LunchOutBeforeTime), TransTime)
                            If DateDiff("n", DateStr, TransTime) > 0 And DateDiff("n", ToleranceTime, DateStr) >= 0 Then
                                Trans.Snap_To = TP_SNAP_OutLunchBefore
                            End If
                        End If

                        Date1 = WeekDay2
                        TransTime = Date2 & " " & ShiftLunchOUT(Shft * 7 + WeekDay2)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay2), ShiftLunchOUT(Shft * 7 + WeekDay2)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay2) = True Then
                            ToleranceTime = DateAdd("n", -Val(tpSnapTo.LunchOutBeforeTime), TransTime)
                            If DateDiff("n", DateStr, TransTime) > 0 And DateDiff("n", ToleranceTime, DateStr) >= 0 Then
                                Trans.Snap_To = TP_SNAP_OutLunchBefore
                            End If
                        End If
                    End If
                    If tpSnapTo.LunchOutAfter Then
                        Date1 = WeekDay
                        TransTime = Trans.dateStr & " " & ShiftLunchOUT(Shft * 7 + WeekDay)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay), ShiftLunchOUT(Shft * 7 + WeekDay)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay) = True Then
                            ToleranceTime = DateAdd("n", Val(tpSnapTo.LunchOutAfterTime), TransTime)
                            If DateDiff("n", TransTime, DateStr) > 0 And DateDiff("n", DateStr, ToleranceTime) >= 0 Then
                                Trans.Snap_To = TP_SNAP_OutLunchAfter
                            End If
                        End If

                        Date1 = WeekDay0
                        TransTime = Date0 & " " & ShiftLunchOUT(Shft * 7 + WeekDay0)
                        If DateDiff("n", ShiftIN(Shft * 7 + WeekDay0), ShiftLunchOUT(Shft * 7 + WeekDay0)) < 0 Then
                            Date1 = Date1 + 1
                            If Date1 = 7 Then
                                Date1 = 0
                            End If
                        End If
                        If ShiftDayEnable(Shft * 7 + WeekDay0) = True Then
                            ToleranceTime = DateAdd("n", Val(tpSnapTo.LunchOutAfterTime), TransTime)
                            If DateDiff("n", TransTime, DateStr) > 0 And DateDiff("n", DateStr, ToleranceTime) >= 0 Then
                                Trans.Snap_To = TP_SNAP_OutLunchAfter
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Classifies an in punch against one date's shift start and lunch-in time. It returns
    ''' TP_UNKNOWN when that shift day is disabled or the punch lies outside the range from start −
    ''' HalfWay up to lunch-in + HalfWay. Example: start 08:00, lunch-in 12:00, both tolerances 5,
    ''' so HalfWay is 120. 07:55 to 08:04 is on time, 07:30 is InEarly, 08:30 is InLate, 11:50 is
    ''' InEarly and 12:20 is InLate.
    ''' </summary>
    Public Function tpGetOnTimeINStatus(ByVal Shft As Integer, ByVal TransT As Date, ByVal DateStr As Date) As Integer
        Dim DayDateStr As Object
        Dim TIn, LuIN, LuOut, InTol, OutTol, InTolFL, OutTolFL, TAT, TInDS, TLuIn As Object
        Dim HalfWay As Object
        Dim WeekDay As Object
        WeekDay = tpGetWeekDayValue(DateStr)
        ' The date is written as MM/dd/yy and joined to the shift clock times. DateDiff and
        ' DateAdd convert the result back to a date.
        DayDateStr = Format(DateStr, "MM/dd/yy")
        tpGetOnTimeINStatus = TP_UNKNOWN
        If ShiftDayEnable(Shft * 7 + WeekDay) = True Then
            TIn = DayDateStr & " " & ShiftIN(Shft * 7 + WeekDay)
            TInDS = DayDateStr
            ' If lunch-in is earlier on the clock than the start, the shift crosses midnight, so
            ' lunch-in is placed on the next date.
            If DateDiff("n", ShiftIN(Shft * 7 + WeekDay), ShiftLunchIN(Shft * 7 + WeekDay)) < 0 Then
                TInDS = DateAdd("d", 1, TInDS)
            End If
            TLuIn = TInDS & " " & ShiftLunchIN(Shft * 7 + WeekDay)

            ' This early return comes after the enabled-day check, so a disabled day still returns
            ' TP_UNKNOWN.
            If tpOnTime.InEarly = False And tpOnTime.InLate = False Then
                tpGetOnTimeINStatus = TP_ONTIME
                Exit Function
            End If

            ' Half the minutes from start to lunch-in. TAT is the midpoint between them: before
            ' it, a punch is judged against the start, and from it onward against lunch-in.
            HalfWay = DateDiff("n", TIn, TLuIn) / 2
            TAT = DateAdd("n", HalfWay, TIn)                      'Time After Time
            LuOut = DateAdd("n", -HalfWay, TIn)                   'Time Before Time
            InTol = DateAdd("n", -Val(tpOnTime.InEarlyTime), TIn)
            InTolFL = DateAdd("n", Val(tpOnTime.InLateTime), TIn)

            LuIN = DateAdd("n", HalfWay, TLuIn)                     'Time After Time
            OutTol = DateAdd("n", -Val(tpOnTime.InEarlyTime), TLuIn)
            OutTolFL = DateAdd("n", Val(tpOnTime.InLateTime), TLuIn)
            If DateDiff("n", InTol, TransT) >= 0 And DateDiff("n", TransT, InTolFL) > 0 Then
                tpGetOnTimeINStatus = TP_ONTIME
            ElseIf DateDiff("n", OutTol, TransT) >= 0 And DateDiff("n", TransT, OutTolFL) > 0 Then
                tpGetOnTimeINStatus = TP_ONTIME
            ElseIf DateDiff("n", LuOut, TransT) >= 0 And DateDiff("n", TransT, LuIN) > 0 Then
                ' Inside the range, early checks run before late checks. A punch that matches
                ' neither, or whose category is disabled, falls through to TP_ONTIME.
                If tpOnTime.InEarly = True Then
                    If DateDiff("n", LuOut, TransT) >= 0 And DateDiff("n", TransT, InTol) > 0 Then
                        tpGetOnTimeINStatus = TP_InEARLY
                        Exit Function
                    End If
                    If DateDiff("n", TAT, TransT) >= 0 And DateDiff("n", TransT, OutTol) > 0 Then
                        tpGetOnTimeINStatus = TP_InEARLY
                        Exit Function
                    End If
                End If

                If tpOnTime.InLate = True Then
                    If DateDiff("n", InTolFL, TransT) > 0 And DateDiff("n", TransT, TAT) > 0 Then
                        tpGetOnTimeINStatus = TP_InLATE
                        Exit Function
                    End If
                    If DateDiff("n", OutTolFL, TransT) > 0 And DateDiff("n", TransT, LuIN) > 0 Then
                        tpGetOnTimeINStatus = TP_InLATE
                        Exit Function
                    End If
                End If
                tpGetOnTimeINStatus = TP_ONTIME
            End If
        End If
    End Function
    ''' <summary>
    ''' Mirror of tpGetOnTimeINStatus for out punches. TIn holds the shift end and TLuIn the
    ''' lunch-out time. Example: lunch-out 12:00, out 17:00, both tolerances 5. 16:55 to 17:04 and
    ''' 11:55 to 12:05 are on time, 11:00 and 16:00 are OutEarly, and 13:00 and 18:00 are OutLate.
    ''' </summary>
    Public Function tpGetOnTimeOUTStatus(ByVal Shft As Integer, ByVal TransT As Date, ByVal DateStr As Date) As Integer
        Dim DayDateStr As Object
        Dim TIn, LuIN, LuOut, InTol, OutTol, InTolFL, OutTolFL, TAT, TInDS, TLuIn As Object
        Dim HalfWay As Object
        Dim WeekDay As Object
        WeekDay = tpGetWeekDayValue(DateStr)
        DayDateStr = Format(DateStr, "MM/dd/yy")
        tpGetOnTimeOUTStatus = TP_UNKNOWN
        If ShiftDayEnable(Shft * 7 + WeekDay) = True Then
            TIn = DayDateStr & " " & ShiftOUT(Shft * 7 + WeekDay)
            TInDS = DayDateStr
            ' When shift out is earlier on the clock than lunch out, lunch out is placed on the
            ' preceding date.
            If DateDiff("n", ShiftLunchOUT(Shft * 7 + WeekDay), ShiftOUT(Shft * 7 + WeekDay)) < 0 Then
                TInDS = DateAdd("d", -1, TInDS)
            End If
            TLuIn = TInDS & " " & ShiftLunchOUT(Shft * 7 + WeekDay)

            If tpOnTime.OutEarly = False And tpOnTime.OutLate = False Then
                tpGetOnTimeOUTStatus = TP_ONTIME
                Exit Function
            End If

            ' Lunch-out comes before the shift end, so HalfWay is negative: −150 in the example.
            ' That puts LuIN at 09:30, TAT at 14:30 and LuOut at 19:30, so the range checked runs
            ' from LuIN up to LuOut.
            HalfWay = DateDiff("n", TIn, TLuIn) / 2
            TAT = DateAdd("n", HalfWay, TIn)                      'Time After Time
            LuOut = DateAdd("n", -HalfWay, TIn)                   'Time Before Time
            InTol = DateAdd("n", -Val(tpOnTime.OutEarlyTime), TIn)
            InTolFL = DateAdd("n", Val(tpOnTime.OutLateTime), TIn)

            LuIN = DateAdd("n", HalfWay, TLuIn)                     'Time After Time
            OutTol = DateAdd("n", -Val(tpOnTime.OutEarlyTime), TLuIn)
            OutTolFL = DateAdd("n", Val(tpOnTime.OutLateTime), TLuIn)
            If DateDiff("n", InTol, TransT) >= 0 And DateDiff("n", TransT, InTolFL) > 0 Then
                tpGetOnTimeOUTStatus = TP_ONTIME
            ElseIf DateDiff("n", OutTol, TransT) >= 0 And DateDiff("n", TransT, OutTolFL) >= 0 Then  ' Change from > to >=
                tpGetOnTimeOUTStatus = TP_ONTIME
            ElseIf DateDiff("n", LuIN, TransT) >= 0 And DateDiff("n", TransT, LuOut) > 0 Then
                If tpOnTime.OutEarly = True Then
                    If DateDiff("n", LuIN, TransT) >= 0 And DateDiff("n", TransT, OutTol) > 0 Then
                        tpGetOnTimeOUTStatus = TP_OutEARLY
                        Exit Function
                    End If
                    If DateDiff("n", TAT, TransT) >= 0 And DateDiff("n", TransT, InTol) > 0 Then
                        tpGetOnTimeOUTStatus = TP_OutEARLY
                        Exit Function
                    End If
                End If

                If tpOnTime.OutLate = True Then
                    If DateDiff("n", OutTolFL, TransT) > 0 And DateDiff("n", TransT, TAT) > 0 Then
                        tpGetOnTimeOUTStatus = TP_OutLATE
                        Exit Function
                    End If
                    If DateDiff("n", InTolFL, TransT) > 0 And DateDiff("n", TransT, LuOut) > 0 Then
                        tpGetOnTimeOUTStatus = TP_OutLATE
                        Exit Function
                    End If
                End If
                tpGetOnTimeOUTStatus = TP_ONTIME
            End If
        End If
    End Function
    ''' <summary>
    ''' Maps dates to 0 for Monday through 6 for Sunday, using Weekday's default Sunday-first
    ''' numbering. Monday gives 2 − 2 = 0, and Sunday gives 1 − 2 = −1, which wraps to 6. The string
    ''' must parse with CDate.
    ''' </summary>
    Public Function tpGetWeekDayValue(ByVal DateStr As String) As Integer
        tpGetWeekDayValue = Weekday(CDate(DateStr)) - 2
        If tpGetWeekDayValue < 0 Then
            tpGetWeekDayValue = tpGetWeekDayValue + 7
        End If
    End Function

    ''' <summary>
    ''' Loads tpDataPath from the current user's registry. It returns False only when the key is
    ''' missing. An empty Root clears the other path fields and returns True without a network
    ''' lookup.
    ''' </summary>
    Public Function TPGetDataPath() As Boolean
        Dim UNCstring As String
        Dim lenStr As Integer


        Dim regkeyPath As String = "Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\"
        Dim regKey As RegistryKey = Registry.CurrentUser.OpenSubKey(regkeyPath, True)
        If regKey Is Nothing Then Return False
        tpDataPath.Root = regKey.GetValue("0", "")
        tpDataPath.Root1 = regKey.GetValue("1", "")
        tpDataPath.Root2 = regKey.GetValue("2", "")
        tpDataPath.Root3 = regKey.GetValue("3", "")
        tpDataPath.Root4 = regKey.GetValue("4", "")
        tpDataPath.Root5 = regKey.GetValue("5", "")
        tpDataPath.Root6 = regKey.GetValue("6", "")
        tpDataPath.Root7 = regKey.GetValue("7", "")
        tpDataPath.Root8 = regKey.GetValue("8", "")
        tpDataPath.Root9 = regKey.GetValue("9", "")

        If tpDataPath.Root = "" Then
            tpDataPath.Database = ""
            tpDataPath.Drive = ""
            tpDataPath.Root = ""
            tpDataPath.UNC = ""
            regKey.Close()
            Return True
        End If
        regKey.Close()

        UNCstring = New String(" "c, 260)
        lenStr = 260
        ' Takes the drive part of Root without its backslash, for example "X:\Data\" gives "X:",
        ' in the form the network call expects.
        tpDataPath.Drive = Path.GetPathRoot(tpDataPath.Root).Replace("\", "")
        ' The 260-space buffer receives the network name. If the drive is not mapped the buffer
        ' may stay blank, and trimming leaves UNC as "". The return code is not checked.
        Dim res As Integer = WNetGetConnection(tpDataPath.Drive, UNCstring, lenStr)    'get UNC path
        UNCstring = Trim(UNCstring)
        ' Cuts the network name at the first null character the call wrote.
        UNCstring = TrimNull(UNCstring)
        tpDataPath.UNC = UNCstring
        ' "tpData.mdb" is appended with no separator, so Root is expected to end with a backslash.
        tpDataPath.Database = tpDataPath.Root & "tpData.mdb"
        Return True
    End Function


    '=======================================================================
    '      TPTrimNull - Trims the string and removes the carriage return
    '                and line feed characters.
    '========================================================================================

    Public Function TPTrimNull(ByVal inStr As String) As String
        ' Trims spaces first and then removes CR and LF anywhere in the string, so spaces exposed
        ' by that removal stay. For example, "a " & vbCrLf gives "a ". Null characters are not
        ' removed here; TrimNull handles those.
        inStr = Trim(inStr)
        inStr = inStr.Replace(vbCrLf, "")
        inStr = inStr.Replace(vbCr, "")
        inStr = inStr.Replace(vbLf, "")
        TPTrimNull = inStr
    End Function
    ''' <summary>
    ''' Returns a Jet OLE DB 4.0 connection string whose Data Source is newdatapath.
    ''' </summary>
    Public Function TPChangeDatabaseDataSource(ByVal constring As String, ByVal newdatapath As String) As String

        Dim newConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & newdatapath & ";Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"

        Return newConnectionString
    End Function

    ''' <summary>
    ''' Writes "Data Path" under a local-machine key, not the current-user key that TPGetDataPath
    ''' reads. If the key is missing it shows an error and End stops the whole application at once.
    ''' </summary>
    Public Function tpSetDataPath(ByVal newDataPath As String) As Boolean
        Dim regkeyPath As String = "Software\ZalvaRex Corporation\Time and Attendance\"
        Dim regKey As RegistryKey = Registry.LocalMachine.OpenSubKey(regkeyPath, True)
        If Not (regKey Is Nothing) Then
            regKey.SetValue("Data Path", newDataPath)
            tpSetDataPath = True
        Else
            MessageBox.Show("Error retrieving the data path.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            tpSetDataPath = False
            End
        End If
        regKey.Close()
    End Function

    '    GetApplicationVersion
    '       Retrieves the application version number
    Public Function GetApplicationVersion() As String
        Dim myAssembly As Reflection.Assembly
        myAssembly = Reflection.Assembly.GetExecutingAssembly()
        Dim myAssmeblyName As Reflection.AssemblyName = myAssembly.GetName

        Return (myAssmeblyName.Version.Major & "." & myAssmeblyName.Version.Minor & "." & myAssmeblyName.Version.Revision)

    End Function

    '    CheckForExistingInstance
    '       Prevents multiple instances of the application from loading
    Public Sub CheckForExistingInstance()
        ' A count above 1 means another process with the same executable name is running.
        ' Application.Exit returns normally, so the caller keeps running after this Sub returns.
        If Diagnostics.Process.GetProcessesByName(Diagnostics.Process.GetCurrentProcess.ProcessName).Length > 1 Then
            MessageBox.Show("This application is already running.", "Multiple Instances are not allowed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Application.Exit()
        End If
    End Sub


    '------------------------------------------------------------------------------------------------------------
    '   TrimNull
    '------------------------------------------------------------------------------------------------------------
    Public Function TrimNull(ByVal StrIn As String) As String
        ' Cuts the string at its first null character. For example, "abc" & vbNullChar & "xyz"
        ' gives "abc", and a null in the first position gives "". Only when there is no null is
        ' the whole string trimmed of spaces.
        Dim pos As Long, StrOut As String

        pos = InStr(StrIn, vbNullChar)
        Select Case pos
            Case Is > 1
                StrOut = Left(StrIn, pos - 1)
            Case 1
                StrOut = ""
            Case 0
                StrOut = Trim(StrIn)
        End Select

        Return StrOut
    End Function

End Module
