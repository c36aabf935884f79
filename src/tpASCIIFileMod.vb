' Reads and writes the employee, transaction, accumulated-hours, shift and setup files. Employee
' and transaction records are fixed-width text, one per CRLF-terminated line. Text files are read
' whole through tpReadFile, split on CRLF, and addressed by zero-based line index; the searches
' start at the third line and stop before the empty element that follows the final CRLF. Writers
' replace one element and rewrite the whole file, leaving out that empty tail element so the file
' still ends in CRLF. The width tables used to slice records must match the field order and widths
' that tpCreateEmpIntRec and tpPutTrans concatenate; tpReadShifts and tpReadSetupFile fill shared
' state instead of returning a value.
Option Strict Off
Option Explicit On
Module tpASCIIFileMod
    ''' <summary>
    ''' Widths of the 21 employee fields in record order, 78 characters in all. tpFillEmpRec slices
    ''' with every entry, tpGetEmpRecByID uses the first width for the ID key, and tpGetEmpReciBtn
    ''' sums the first five widths to find the button field.
    ''' </summary>
    Private tpEmpFieldLengths() As Integer = {4, 1, 15, 16, 3, 12, 4, 1, 1, 1, 1, 1, 1, 1, 1, 4, 2, 1, 1, 1, 6}
    ''' <summary>
    ''' Reads the whole file on every call and returns the record at split index RN. An RN past the
    ''' end throws. An RN that points at the empty element after the last CRLF yields a default
    ''' record, because tpFillEmpRec skips empty input.
    ''' </summary>
    Public Function tpGetEmpRec(ByVal FileName As String, ByVal RN As Integer) As tpEmployee_Rec
        Dim Contents As String
        Dim Fields() As String
        Contents = tpReadFile(FileName)
        Fields = Split(Contents, vbCrLf)
        Dim IRec As String
        IRec = Fields(RN)
        tpGetEmpRec = tpFillEmpRec(IRec)
    End Function
    ''' <summary>
    ''' Replaces line RN with the serialized record and rewrites the file through tpWriteFile. RN
    ''' must be below the last split element, because tpWriteFile does not write that element. The
    ''' Boolean result is not assigned here.
    ''' </summary>
    Public Function tpPutEmpRec(ByVal FileName As String, ByVal RN As Integer, ByVal ER As tpEmployee_Rec) As Boolean
        Dim Contents As String
        Dim Fields() As String
        Contents = tpReadFile(FileName)
        Fields = Split(Contents, vbCrLf)
        Fields(RN) = tpCreateEmpIntRec(ER)
        tpWriteFile(FileName, Fields)
    End Function
    Public Function tpGetEmpRecByID(ByVal FileName As String, ByVal KeyPadID As Integer, ByRef RN As Integer) As tpEmployee_Rec
        Dim Contents As String
        Dim Fields() As String
        Dim IRec As String
        Dim RID As Integer
        Contents = tpReadFile(FileName)
        Fields = Split(Contents, vbCrLf)
        ' Scans from the third line up to, but not including, the last split element, which is the
        ' empty text after the trailing CRLF. The Object loop variable relies on Option Strict Off
        ' for indexing and for the assignment to RN.
        For loopIndex As Object = 2 To Fields.GetUpperBound(0) - 1
            IRec = Fields(loopIndex)
            Dim RIDStr As String
            ' The first 4 characters hold the ID. They are converted to Integer before comparing,
            ' so a zero-padded key such as "0007" matches KeyPadID 7.
            RIDStr = IRec.Substring(0, tpEmpFieldLengths(0))
            If IsNumeric(RIDStr) Then
                RID = CInt(RIDStr)
            End If
            If RID = KeyPadID Then
                tpGetEmpRecByID = tpFillEmpRec(IRec)
                RN = loopIndex
                Exit Function
            End If
        Next
        ' Not found: the sentinel ID "xxxx" and RN = -1 tell the caller. The other fields keep
        ' their default values.
        tpGetEmpRecByID.ID = "xxxx"
        RN = -1
    End Function
    Public Function tpGetEmpReciBtn(ByVal FileName As String, ByVal BN As String, ByRef RN As Integer) As tpEmployee_Rec
        Dim Contents As String
        Dim Fields() As String
        Dim IRec As String
        Contents = tpReadFile(FileName)
        Fields = Split(Contents, vbCrLf)
        Dim RID As Integer
        RID = 0
        ' Offset of the button field: 4+1+15+16+3 = 39.
        For loopIndex As Object = 0 To 4
            RID = RID + tpEmpFieldLengths(loopIndex)
        Next
        Dim BNStr As String
        For loopIndex As Object = 2 To Fields.GetUpperBound(0) - 1
            IRec = Fields(loopIndex)
            ' Takes the 12-character button field and compares it as an exact string, so BN must
            ' carry the same padding as the stored value to match.
            BNStr = IRec.Substring(RID, tpEmpFieldLengths(5))
            If BNStr = BN Then
                tpGetEmpReciBtn = tpFillEmpRec(IRec)
                RN = loopIndex
                Exit Function
            End If
        Next
        ' Same not-found sentinel as tpGetEmpRecByID: ID "xxxx" and RN = -1.
        tpGetEmpReciBtn.ID = "xxxx"
        RN = -1
    End Function
    Public Function tpCreateEmpIntRec(ByVal ER As tpEmployee_Rec) As String
        ' Only ID, Name, LCD2 and PIN_No are padded here. PadLeft and PadRight never shorten a
        ' value, so a value longer than its width shifts every later field.
        tpCreateEmpIntRec = ER.ID.PadLeft(4, "0")
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Status
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Name.PadRight(15, " ")
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.LCD2.PadRight(16, " ")
        ' Unpadded fields are appended as they are and must already have their table width
        ' (Acc_Hrs 3, Button_No 12, WCC 4, Location 2, Junk 6, the rest 1). Otherwise tpFillEmpRec
        ' slices the wrong characters.
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Acc_Hrs
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Button_No
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.PIN_No.PadLeft(4, "0")
        ' Booleans are stored as a single "Y" or "N", which tpFillEmpRec reads back.
        If ER.Active Then
            tpCreateEmpIntRec = tpCreateEmpIntRec & "Y"
        Else
            tpCreateEmpIntRec = tpCreateEmpIntRec & "N"
        End If
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Shift
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Company
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Dept
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.PayType
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Holiday
        If ER.AutoLunch Then
            tpCreateEmpIntRec = tpCreateEmpIntRec & "Y"
        Else
            tpCreateEmpIntRec = tpCreateEmpIntRec & "N"
        End If
        If ER.Forced Then
            tpCreateEmpIntRec = tpCreateEmpIntRec & "Y"
        Else
            tpCreateEmpIntRec = tpCreateEmpIntRec & "N"
        End If
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.WCC
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Location
        If ER.Snap_To Then
            tpCreateEmpIntRec = tpCreateEmpIntRec & "Y"
        Else
            tpCreateEmpIntRec = tpCreateEmpIntRec & "N"
        End If

        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Bonus1
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Bonus2
        tpCreateEmpIntRec = tpCreateEmpIntRec & ER.Junk
    End Function
    ''' <summary>
    ''' Walks tpEmpFieldLengths with a running offset I. For example, field 2 (Name) starts at 4+1 =
    ''' 5 and spans 15 characters. An empty string returns a default record. A non-empty record
    ''' shorter than 78 characters makes Substring throw.
    ''' </summary>
    Public Function tpFillEmpRec(ByVal Record As String) As tpEmployee_Rec
        If Record.Length > 0 Then
            Dim I As Object
            Dim S As Object
            I = 0
            For loopIndex As Object = 0 To tpEmpFieldLengths.GetUpperBound(0)
                S = Record.Substring(I, tpEmpFieldLengths(loopIndex))
                Select Case loopIndex
                    Case 0
                        tpFillEmpRec.ID = S
                    Case 1
                        tpFillEmpRec.Status = S
                    Case 2
                        tpFillEmpRec.Name = S
                    Case 3
                        tpFillEmpRec.LCD2 = S
                    Case 4
                        tpFillEmpRec.Acc_Hrs = S
                    Case 5
                        tpFillEmpRec.Button_No = S
                    Case 6
                        tpFillEmpRec.PIN_No = S
                    Case 7
                        ' Only an exact "Y" gives True. Any other character, including lower case,
                        ' gives False.
                        If S = "Y" Then
                            tpFillEmpRec.Active = True
                        Else
                            tpFillEmpRec.Active = False
                        End If
                    Case 8
                        tpFillEmpRec.Shift = S
                    Case 9
                        tpFillEmpRec.Company = S
                    Case 10
                        tpFillEmpRec.Dept = S
                    Case 11
                        tpFillEmpRec.PayType = S
                    Case 12
                        tpFillEmpRec.Holiday = S
                    Case 13
                        If S = "Y" Then
                            tpFillEmpRec.AutoLunch = True
                        Else
                            tpFillEmpRec.AutoLunch = False
                        End If
                    Case 14
                        If S = "Y" Then
                            tpFillEmpRec.Forced = True
                        Else
                            tpFillEmpRec.Forced = False
                        End If
                    Case 15
                        tpFillEmpRec.WCC = S
                    Case 16
                        tpFillEmpRec.Location = S
                    Case 17
                        If S = "Y" Then
                            tpFillEmpRec.Snap_To = True
                        Else
                            tpFillEmpRec.Snap_To = False
                        End If
                    Case 18
                        tpFillEmpRec.Bonus1 = S
                    Case 19
                        tpFillEmpRec.Bonus2 = S
                    Case 20
                        tpFillEmpRec.Junk = S
                End Select
                I += tpEmpFieldLengths(loopIndex)
            Next
        End If
    End Function
    ''' <summary>
    ''' Returns the whole file as one string, or "" on failure. A failure to open is silent, while a
    ''' failure during the read shows a message box first. Callers treat "" as an empty file.
    ''' </summary>
    Public Function tpReadFile(ByVal FileName As String) As String
        'Read a file into a string.
        Try
            Dim sr As IO.StreamReader
            sr = New IO.StreamReader(FileName, System.Text.Encoding.UTF7)
            Try
                tpReadFile = sr.ReadToEnd()
                sr.Close()
            Catch
                MsgBox("Error Reading: " & FileName, MsgBoxStyle.Critical)
                tpReadFile = ""
            End Try
        Catch
            tpReadFile = ""
        End Try
    End Function
    ''' <summary>
    ''' Writes the lines back with CRLF endings, replacing the previous file content.
    ''' </summary>
    Public Function tpWriteFile(ByVal FileName As String, ByVal fc() As String)
        'Write Contens Into file
        Dim sw As IO.StreamWriter
        sw = New IO.StreamWriter(FileName)
        sw.NewLine = vbCrLf
        Try
            ' Stops before the last element, which is the empty text after the original final
            ' CRLF, so the file ends in exactly one CRLF.
            For loopIndex As Object = 0 To fc.GetUpperBound(0) - 1
                sw.WriteLine(fc(loopIndex))
            Next
            sw.Close()
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Reads one 14-byte binary record: Date1 6 bytes, Time 4 bytes, Acc_Mins as 2 bytes low then
    ''' high, Exceptions 1 byte, In_Out 1 byte.
    ''' </summary>
    Public Function tpGetAccumulatedHours(ByVal FileName As String, ByVal RN As Integer) As Acc_Mins_Rec
        Dim B, COU As Integer
        Dim Ch As Object
        Dim BR As IO.BinaryReader
        BR = New IO.BinaryReader(IO.File.OpenRead(FileName))
        ' Record numbers are offset by 2 to match the text files' line indexes, so RN = 2 is the
        ' record at byte 0.
        RN = RN - 2
        COU = 0
        ' Skips ahead one byte at a time. For RN = 5, it skips (5-2)*14 = 42 bytes. If the file
        ' ends first, the reads below start at the end.
        Do Until COU >= RN * 14
            If BR.PeekChar <> -1 Then
                Ch = BR.ReadByte()
                COU += 1
            Else
                Exit Do
            End If
        Loop
        ' Reaching the end of the file inside this block raises no error. The fields read before
        ' it stay set, and later fields stay at their defaults.
        Try
            For loopIndex As Object = 1 To 6
                BR.PeekChar()
                tpGetAccumulatedHours.Date1 = tpGetAccumulatedHours.Date1 & Chr(BR.ReadByte)
            Next
            For loopIndex As Object = 1 To 4
                BR.PeekChar()
                tpGetAccumulatedHours.Time = tpGetAccumulatedHours.Time & Chr(BR.ReadByte)
            Next
            BR.PeekChar()
            B = BR.ReadByte
            BR.PeekChar()
            ' Little-endian 16-bit value. The bytes 44 and 1 give 44 + 1*256 = 300 minutes.
            B = B + BR.ReadByte * 256
            tpGetAccumulatedHours.Acc_Mins = B
            BR.PeekChar()
            tpGetAccumulatedHours.Exceptions = Chr(BR.ReadByte)
            BR.PeekChar()
            tpGetAccumulatedHours.In_Out = Chr(BR.ReadByte)
        Catch ex As Exception
        End Try
        BR.Close()
    End Function
    ''' <summary>
    ''' Overwrites the 14-byte record in place, using the same RN-2 offset as tpGetAccumulatedHours.
    ''' FileMode.Open requires the file to exist already.
    ''' </summary>
    Public Sub tpPutAccumulatedHours(ByVal FileName As String, ByVal AR As Acc_Mins_Rec, ByVal RN As Integer)
        Dim Fs As IO.FileStream
        Fs = New IO.FileStream(FileName, IO.FileMode.Open, IO.FileAccess.ReadWrite)
        Dim Ch As Object
        Dim Buff(15) As Byte
        ' For RN = 5, the write starts at byte 42. Positioning past the current end extends the
        ' file.
        Fs.Position = (RN - 2) * 14
        Dim Str As Char()
        ' Date1 must have at least 6 characters and Time at least 4. Each character code must fit
        ' in a byte, or the conversion throws.
        Str = AR.Date1.ToCharArray
        For loopIndex As Object = 0 To 5
            Buff(loopIndex) = CType(Asc(Str(loopIndex)), Byte)
        Next
        Str = AR.Time.ToCharArray
        For loopIndex As Object = 0 To 3
            Buff(loopIndex + 6) = CType(Asc(Str(loopIndex)), Byte)
        Next
        ' Splits Acc_Mins into high and low bytes. For 300, the high byte is 300\256 = 1 and the
        ' low byte is 300-256 = 44. Values above 65535 overflow the byte.
        Buff(11) = AR.Acc_Mins \ 256
        Buff(10) = AR.Acc_Mins - (Buff(11) * 256)
        Buff(12) = Asc(New String(AR.Exceptions.ToCharArray))
        Buff(13) = Asc(New String(AR.In_Out.ToCharArray))
        ' Only the first 14 bytes of the 16-byte buffer are written.
        Fs.Write(Buff, 0, 14)
        Fs.Close()
    End Sub
    ''' <summary>
    ''' Fills the shared shift arrays from a file that starts at its third line. Each shift takes 17
    ''' lines: a quoted name, 7 day lines (enabled, "in", "out"), 7 lunch lines, and 2 ignored
    ''' lines. Per-day arrays are indexed shift*7 + day.
    ''' </summary>
    Public Sub tpReadShifts(ByVal FileName As String)
        Dim Contents As String
        Dim Fields() As String
        Dim Fields2() As String
        Contents = tpReadFile(FileName)
        Fields = Split(Contents, vbCrLf)
        Dim CountAy As Integer 'Shift Array Pridexi
        Dim CoutDay As Integer 'Parse Line
        CountAy = 0
        CoutDay = 2 'START AT LINE 2
        ' Keeps starting new blocks while the cursor is more than one line before the last split
        ' element. A block cut short at the end of the file throws when it indexes past the array.
        Do While CoutDay < Fields.GetUpperBound(0) - 1
            ' Drops the first and last characters, which are the surrounding quotes, and then
            ' removes any remaining quotes from the name.
            ShiftName(CountAy) = Fields(CoutDay).Substring(1)
            ShiftName(CountAy) = ShiftName(CountAy).Substring(0, ShiftName(CountAy).Length - 1)
            ShiftName(CountAy) = ShiftName(CountAy).Replace(Chr(34), "")
            CoutDay += 1
            For loopIndex As Object = 0 To 6
                Fields2 = Split(Fields(CoutDay), ",")
                CoutDay += 1
                ' For example, shift 2, day 3 is stored at index 2*7 + 3 = 17. A day is enabled
                ' unless its first value is numerically 0.
                ShiftDayEnable((CountAy * 7) + loopIndex) = True
                If CDbl(Fields2(0)) = 0 Then ShiftDayEnable((CountAy * 7) + loopIndex) = False
                Fields2(1) = Fields2(1).Replace(Chr(34), "")
                Fields2(2) = Fields2(2).Replace(Chr(34), "")
                ShiftIN((CountAy * 7) + loopIndex) = TimeValue(Fields2(1))
                ShiftOUT((CountAy * 7) + loopIndex) = TimeValue(Fields2(2))
            Next
            For loopIndex As Object = 0 To 6
                Fields2 = Split(Fields(CoutDay), ",")
                CoutDay += 1
                Fields2(1) = Fields2(1).Replace(Chr(34), "")
                Fields2(0) = Fields2(0).Replace(Chr(34), "")
                ' On lunch lines, the second value is stored as lunch-in and the first as
                ' lunch-out.
                ShiftLunchIN((CountAy * 7) + loopIndex) = TimeValue(Fields2(1))
                ShiftLunchOUT((CountAy * 7) + loopIndex) = TimeValue(Fields2(0))
            Next
            ' Skips the two lines that close each shift block.
            CoutDay += 1
            CoutDay += 1
            CountAy += 1
        Loop
    End Sub
    ''' <summary>
    ''' Returns the transaction at split index RN. RN = -1 asks for the last record, and RN is
    ''' updated to the index actually used. RN comes back as -1 when nothing can be returned, and
    ''' the result is then a default record.
    ''' </summary>
    Public Function tpGetTrans(ByVal FileName As String, ByRef RN As Integer) As tpTransaction_Rec
        Dim Contents As String
        Dim Fields() As String
        Dim IRec As String
        Contents = tpReadFile(FileName)
        Fields = Split(Contents, vbCrLf)
        If RN = -1 Then 'LAST RECORD
            ' A single element means the text had no CRLF, for example an empty file, so there is
            ' no record.
            If Fields.GetUpperBound(0) = 0 Then
                RN = -1
                Exit Function
            Else
                ' The last record sits one before the last element, which is the empty text after
                ' the final CRLF.
                RN = Fields.GetUpperBound(0) - 1
                IRec = Fields(RN)
            End If
        Else
            ' An RN equal to the last index passes this check and returns a default record,
            ' because that element is empty.
            If RN > Fields.GetUpperBound(0) Then
                RN = -1
                Exit Function
            End If
            IRec = Fields(RN)
        End If
        tpGetTrans = tpFillTransRec(IRec)
    End Function
    ''' <summary>
    ''' Slices an 11-field transaction with widths summing to 40 characters. It uses the same
    ''' running-offset pattern as tpFillEmpRec, including the default result on empty input and the
    ''' exception on short input.
    ''' </summary>
    Public Function tpFillTransRec(ByVal record As String) As tpTransaction_Rec
        Dim Lengths() As Integer
        ReDim Lengths(10)
        Lengths(0) = 4
        Lengths(1) = 1
        Lengths(2) = 15
        Lengths(3) = 8
        Lengths(4) = 5
        Lengths(5) = 2
        Lengths(6) = 1
        Lengths(7) = 1
        Lengths(8) = 1
        Lengths(9) = 1
        Lengths(10) = 1

        If record.Length > 0 Then
            Dim I As Object
            Dim S As Object
            I = 0
            For loopIndex As Object = 0 To Lengths.GetUpperBound(0)
                S = record.Substring(I, Lengths(loopIndex))
                Select Case loopIndex
                    Case 0
                        tpFillTransRec.ID = S
                    Case 1
                        tpFillTransRec.Status = S
                    Case 2
                        tpFillTransRec.Name = S
                    Case 3
                        tpFillTransRec.DateStr = S
                    Case 4
                        tpFillTransRec.Time = S
                    Case 5
                        tpFillTransRec.Type = S
                    Case 6
                        tpFillTransRec.OnTime = S
                    Case 7
                        tpFillTransRec.Dept = S
                    Case 8
                        tpFillTransRec.Shift = S
                    Case 9
                        tpFillTransRec.Company = S
                    Case 10
                        ' Unlike tpFillEmpRec, Snap_To receives the raw character with no "Y"
                        ' conversion.
                        tpFillTransRec.Snap_To = S
                End Select
                I += Lengths(loopIndex)
            Next
        End If
    End Function
    ''' <summary>
    ''' Fields are concatenated with no padding, so each one must already have the width
    ''' tpFillTransRec expects (4,1,15,8,5,2,1,1,1,1,1).
    ''' </summary>
    Public Function tpPutTrans(ByVal Trans As tpTransaction_Rec, ByVal FileName As String, ByVal RN As Integer) As Boolean
        Dim Contents As String
        Dim Fields() As String
        Contents = tpReadFile(FileName)
        Fields = Split(Contents, vbCrLf)
        ' RN = -1 appends. The new record fills the empty tail element, and a new empty tail is
        ' added after it; that tail is not written, so the file keeps ending in CRLF.
        If RN = -1 Then
            RN = Fields.GetUpperBound(0)
            ReDim Preserve Fields(RN + 1)
        End If
        Fields(RN) = Trans.ID & Trans.Status & Trans.Name & Trans.DateStr & Trans.Time & Trans.Type & Trans.OnTime & Trans.Dept & Trans.Shift & Trans.Company & Trans.Snap_To
        Dim SW As IO.StreamWriter
        ' Overwrites the file using the system default ANSI encoding, instead of the UTF-8 default
        ' used by tpWriteFile.
        SW = New IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
        ' Trace for an append: "A" CRLF "B" CRLF splits to {"A","B",""}. RN becomes 2, the array
        ' grows to 4 elements, and elements 0 to 2 are written, giving A, B and the new record,
        ' each ending in CRLF.
        For loopIndex As Object = 0 To Fields.GetUpperBound(0) - 1
            SW.WriteLine(Fields(loopIndex))
        Next
        SW.Close()
    End Function
    Public Sub tpWriteSetupFile()
        'UnUsed
    End Sub
    ''' <summary>
    ''' Sets every default first, so a missing or empty Setup.int leaves them all in place. A parse
    ''' failure partway through keeps the values read before it and the defaults after it.
    ''' </summary>
    Public Sub tpReadSetupFile()
        tpSys.AmPm = True
        tpStnOpt(0).KeyPad = True
        tpStnOpt(0).OnSiteOffSite = True
        tpStnOpt(0).PIN = False
        tpStnOpt(0).Hours = True
        tpStnOpt(0).InOut = True
        tpStnOpt(0).Messaging = True
        tpSys.Round_Minutes = 15
        tpSys.Round_Value = 2
        tpSys.AutoLunchHours = 6
        tpSys.ExcessMinutes = 5
        tpSys.Forced_After = 7
        tpSys.Forced_Before = 7
        tpSys.Ignore_Enable = False
        tpSys.Ignore_Time = 15
        tpOnTime.InEarly = False
        tpOnTime.InEarlyTime = 5
        tpOnTime.InLate = False
        tpOnTime.InLateTime = 5
        tpOnTime.OutEarly = False
        tpOnTime.OutEarlyTime = 5
        tpOnTime.OutLate = False
        tpOnTime.OutLateTime = 5
        tpSnapTo.InBefore = False
        tpSnapTo.InBeforeTime = 15
        tpSnapTo.InAfter = False
        tpSnapTo.InAfterTime = 15
        tpSnapTo.OutBefore = False
        tpSnapTo.OutBeforeTime = 15
        tpSnapTo.OutAfter = False
        tpSnapTo.OutAfterTime = 15
        tpSnapTo.LunchInBefore = False
        tpSnapTo.LunchInBeforeTime = 15
        tpSnapTo.LunchInAfter = False
        tpSnapTo.LunchInAfterTime = 15
        tpSnapTo.LunchOutBefore = False
        tpSnapTo.LunchOutBeforeTime = 15
        tpSnapTo.LunchOutAfter = False
        tpSnapTo.LunchOutAfterTime = 15
        Try
            Dim FileContents As String
            FileContents = tpReadFile(tpDataPath.Root & "\Setup.int")
            If FileContents <> "" Then
                Dim Fields() As String
                Dim Fields1() As String
                Fields = Split(FileContents, vbCrLf)
                tpSys.AmPm = True
                If IsNumeric(Fields(4)) Then
                    If CDbl(Fields(4)) = 0 Then
                        tpSys.AmPm = False
                    End If
                Else
                    If Fields(4) <> "#TRUE#" Then
                        tpSys.AmPm = False
                    End If
                End If
                ' The rounding line holds a quoted minutes value followed by a round value.
                Fields1 = Split(Fields(8), ",")
                tpSys.Round_Minutes = CInt(Fields1(0).Replace(Chr(34), ""))
                tpSys.Round_Value = CInt(Fields1(1))
                tpSys.AutoLunchHours = CDbl(Fields(11).Replace(Chr(34), ""))
                tpSys.ExcessMinutes = CInt(Fields(12).Replace(Chr(34), ""))
                Fields1 = Split(Fields(14), ",")
                tpSys.Forced_Before = CInt(Fields1(0).Replace(Chr(34), ""))
                tpSys.Forced_After = CInt(Fields1(1).Replace(Chr(34), ""))
                ' This line holds four flag-and-minutes pairs: in early, in late, out early, out
                ' late. A flag of 0 disables that check but still loads its minutes.
                Fields1 = Split(Fields(19), ",")
                tpOnTime.InEarly = True
                If CDbl(Fields1(0)) = 0 Then
                    tpOnTime.InEarly = False
                End If
                tpOnTime.InEarlyTime = CInt(Fields1(1))
                tpOnTime.InLate = True
                If CDbl(Fields1(2)) = 0 Then
                    tpOnTime.InLate = False
                End If
                tpOnTime.InLateTime = CInt(Fields1(3))
                tpOnTime.OutEarly = True
                If CDbl(Fields1(4)) = 0 Then
                    tpOnTime.OutEarly = False
                End If
                tpOnTime.OutEarlyTime = CInt(Fields1(5))
                tpOnTime.OutLate = True
                If CDbl(Fields1(6)) = 0 Then
                    tpOnTime.OutLate = False
                End If
                tpOnTime.OutLateTime = CInt(Fields1(7))
                ' Same four-pair layout for snap-to in and out, before and after.
                Fields1 = Split(Fields(20), ",")
                tpSnapTo.InBefore = True
                If CDbl(Fields1(0)) = 0 Then
                    tpSnapTo.InBefore = False
                End If
                tpSnapTo.InBeforeTime = CInt(Fields1(1))
                tpSnapTo.InAfter = True
                If CDbl(Fields1(2)) = 0 Then
                    tpSnapTo.InAfter = False
                End If
                tpSnapTo.InAfterTime = CInt(Fields1(3))
                tpSnapTo.OutBefore = True
                If CDbl(Fields1(4)) = 0 Then
                    tpSnapTo.OutBefore = False
                End If
                tpSnapTo.OutBeforeTime = CInt(Fields1(5))
                tpSnapTo.OutAfter = True
                If CDbl(Fields1(6)) = 0 Then
                    tpSnapTo.OutAfter = False
                End If
                tpSnapTo.OutAfterTime = CInt(Fields1(7))
                ' Same four-pair layout for lunch-in and lunch-out snapping.
                Fields1 = Split(Fields(21), ",")
                tpSnapTo.LunchInBefore = True
                If CDbl(Fields1(0)) = 0 Then
                    tpSnapTo.LunchInBefore = False
                End If
                tpSnapTo.LunchInBeforeTime = CInt(Fields1(1))
                tpSnapTo.LunchInAfter = True
                If CDbl(Fields1(2)) = 0 Then
                    tpSnapTo.LunchInAfter = False
                End If
                tpSnapTo.LunchInAfterTime = CInt(Fields1(3))
                tpSnapTo.LunchOutBefore = True
                If CDbl(Fields1(4)) = 0 Then
                    tpSnapTo.LunchOutBefore = False
                End If
                tpSnapTo.LunchOutBeforeTime = CInt(Fields1(5))
                tpSnapTo.LunchOutAfter = True
                If CDbl(Fields1(6)) = 0 Then
                    tpSnapTo.LunchOutAfter = False
                End If
                tpSnapTo.LunchOutAfterTime = CInt(Fields1(7))
                ' Ignore stays enabled unless the unquoted first value is exactly "N".
                Fields1 = Split(Fields(22), ",")
                tpSys.Ignore_Enable = True
                Fields1(0) = Fields1(0).Replace(Chr(34), "")
                If Fields1(0) = "N" Then
                    tpSys.Ignore_Enable = False
                End If
                tpSys.Ignore_Time = CInt(Fields1(1).Replace(Chr(34), ""))
            End If
        Catch ex As Exception
            ' Covers short files and failed numeric conversions.
            MsgBox("Error Reading Setup.INT File!", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True and sets FN to the trimmed, unquoted contents of file.tmp in the Payroll
    ''' Exports folder under the data root. If the file exists but cannot be opened, tpReadFile
    ''' yields "", so FN is empty while True is still returned.
    ''' </summary>
    Public Function tpGetExportFileTmp(ByRef FN As String) As Boolean
        Dim Contents As String
        tpGetExportFileTmp = False
        If IO.File.Exists(tpDataPath.Root & "Payroll Exports\" & "file.tmp") Then
            Try
                Contents = tpReadFile(tpDataPath.Root & "Payroll Exports\file.tmp")
                Contents = Contents.Trim
                Contents = Contents.Replace(Chr(34), "")
                FN = Contents
                tpGetExportFileTmp = True
            Catch

            End Try
        End If

    End Function
End Module
