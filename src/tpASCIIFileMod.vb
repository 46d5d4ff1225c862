' Reads and writes the program's data files: fixed-width employee and transaction text records, a
' binary file of 14-byte accumulated-hours records, a shift file and the Setup.int settings file.
' Text files are read whole through tpReadFile, split on CrLf, changed in memory and rewritten
' whole by tpWriteFile or tpPutTrans, so a record number is an index into the split lines, and the
' last element is the empty text after the final CrLf. Employee lookups skip the first two lines,
' and the binary file places the record for line RN at byte (RN - 2) * 14. Setup and shift values
' go into shared state in tpCommonMod and into the shift arrays.
Option Strict Off
Option Explicit On
Public Module tpASCIIFileMod

	'Employee Record Fields:
	Private tpEmpFieldLengths() As Integer = {4, 1, 15, 16, 3, 12, 4, 1, 1, 1, 1, 1, 1, 1, 1, 4, 2, 1, 1, 1, 6}

	Public Function tpGetEmpRec(ByVal FileName As String, ByVal RN As Integer) As tpCommonMod.tpEmployee_Rec

		' Reads the whole file on every call; an RN beyond the last line raises an error here.
		tpGetEmpRec = tpFillEmpRec(Split(tpReadFile(FileName), vbCrLf)(RN))

	End Function

	Public Function tpPutEmpRec(ByVal FileName As String, ByVal RN As Integer, ByVal ER As tpCommonMod.tpEmployee_Rec) As Boolean

		Dim Rec() As String = Split(tpReadFile(FileName), vbCrLf)
		' The record replaces the line in place, so RN must already exist in the split array.
		Rec(RN) = tpCreateEmpIntRec(ER)
		' The last element is not written, so a file that ended with CrLf still ends with one.
		Call tpWriteFile(FileName, Rec)
		tpPutEmpRec = True

	End Function

	Public Function tpGetEmpRecByID(ByVal FileName As String, ByVal KeyPadID As Integer, ByRef RN As Integer) As tpCommonMod.tpEmployee_Rec

		Dim i As Object
		Dim KP As Integer
		Dim E() As String
		Dim R As String
		Dim ID As String

		E = Split(tpReadFile(FileName), vbCrLf)

		' Starts at the third line and stops before the last element, the empty text after the
		' final CrLf.
		For i = 2 To E.GetUpperBound(0) - 1
			R = E(i)
			' A line shorter than four characters makes Substring throw.
			ID = R.Substring(0, tpEmpFieldLengths(0))
			' KP keeps its earlier value when an ID is not numeric, and is 0 before any numeric ID
			' is seen.
			If IsNumeric(ID) Then
				KP = CInt(ID)
			End If
			If KP = KeyPadID Then
				tpGetEmpRecByID = tpFillEmpRec(R)
				RN = i
				Exit Function
			End If
		Next
		' No match gives ID "xxxx" and RN -1, which callers can test. A match for KeyPadID 17
		' would be a line starting "0017".
		tpGetEmpRecByID.ID = "xxxx"
		RN = -1

	End Function

	Public Function tpGetEmpReciBtn(ByVal FileName As String, ByVal BN As String, ByRef RN As Integer) As tpCommonMod.tpEmployee_Rec

		Dim i As Object
		Dim R As String
		Dim Pos As Integer
		Dim E() As String

		E = Split(tpReadFile(FileName), vbCrLf)

		Pos = 0
		' Adds the first five widths, 4+1+15+16+3 = 39, the offset of Button_No.
		For i = 0 To 4
			Pos = Pos + tpEmpFieldLengths(i)
		Next
		For i = 2 To E.GetUpperBound(0) - 1
			R = E(i)
			' The comparison covers all 12 characters, so BN must include the field's padding to
			' match.
			If R.Substring(Pos, tpEmpFieldLengths(5)) = BN Then
				tpGetEmpReciBtn = tpFillEmpRec(R)
				RN = i
				Exit Function
			End If
		Next
		tpGetEmpReciBtn.ID = "xxxx"
		RN = -1

	End Function

	Public Function tpCreateEmpIntRec(ByVal ER As tpCommonMod.tpEmployee_Rec) As String

		Dim Res As String

		' Option Strict Off turns "0" into the pad Char; "17" becomes "0017". PadLeft and PadRight
		' never cut a value, so a longer value shifts every later field.
		Res = ER.ID.PadLeft(4, "0")
		' Only ID, Name, LCD2 and PIN_No are padded; all other fields must already have their
		' widths from tpEmpFieldLengths for the line to parse back.
		Res = Res & ER.Status
		Res = Res & ER.Name.PadRight(15, Chr(32))
		Res = Res & ER.LCD2.PadRight(16, Chr(32))
		Res = Res & ER.Acc_Hrs
		Res = Res & ER.Button_No
		Res = Res & ER.PIN_No.PadLeft(4, "0")
		' Each flag is stored as Y or N; tpFillEmpRec reads anything but "Y" as False.
		If ER.Active Then
			Res = Res & "Y"
		Else
			Res = Res & "N"
		End If
		Res = Res & ER.Shift
		Res = Res & ER.Company
		Res = Res & ER.Dept
		Res = Res & ER.PayType
		Res = Res & ER.Holiday
		If ER.AutoLunch Then
			Res = Res & "Y"
		Else
			Res = Res & "N"
		End If
		If ER.Forced Then
			Res = Res & "Y"
		Else
			Res = Res & "N"
		End If

		Res = Res & ER.WCC
		Res = Res & ER.Location
		If ER.Snap_To Then
			Res = Res & "Y"
		Else
			Res = Res & "N"
		End If

		Res = Res & ER.Bonus1
		Res = Res & ER.Bonus2
		Res = Res & ER.Junk

		tpCreateEmpIntRec = Res

	End Function

	Public Function tpFillEmpRec(ByVal Record As String) As tpCommonMod.tpEmployee_Rec

		Dim Ptr As Object
		Dim Data As Object
		Dim i As Object

		' An empty line gives a record with default field values and flags False.
		If Record.Length > 0 Then
			Ptr = 0
			For i = 0 To tpEmpFieldLengths.GetUpperBound(0)
				' Ptr moves by each width in turn. A line shorter than 78 characters makes
				' Substring throw.
				Data = Record.Substring(Ptr, tpEmpFieldLengths(i))
				Select Case i
					Case 0
						tpFillEmpRec.ID = Data
					Case 1
						tpFillEmpRec.Status = Data
					Case 2
						tpFillEmpRec.Name = Data
					Case 3
						tpFillEmpRec.LCD2 = Data
					Case 4
						tpFillEmpRec.Acc_Hrs = Data
					Case 5
						tpFillEmpRec.Button_No = Data
					Case 6
						tpFillEmpRec.PIN_No = Data
					Case 7
						If Data = "Y" Then
							tpFillEmpRec.Active = True
						Else
							tpFillEmpRec.Active = False
						End If
					Case 8
						tpFillEmpRec.Shift = Data
					Case 9
						tpFillEmpRec.Company = Data
					Case 10
						tpFillEmpRec.Dept = Data
					Case 11
						tpFillEmpRec.PayType = Data
					Case 12
						tpFillEmpRec.Holiday = Data
					Case 13
						If Data = "Y" Then
							tpFillEmpRec.AutoLunch = True
						Else
							tpFillEmpRec.AutoLunch = False
						End If
					Case 14
						If Data = "Y" Then
							tpFillEmpRec.Forced = True
						Else
							tpFillEmpRec.Forced = False
						End If
					Case 15
						tpFillEmpRec.WCC = Data
					Case 16
						tpFillEmpRec.Location = Data
					Case 17
						If Data = "Y" Then
							tpFillEmpRec.Snap_To = True
						Else
							tpFillEmpRec.Snap_To = False
						End If
					Case 18
						tpFillEmpRec.Bonus1 = Data
					Case 19
						tpFillEmpRec.Bonus2 = Data
					Case 20
						tpFillEmpRec.Junk = Data
				End Select
				Ptr = Ptr + tpEmpFieldLengths(i)
			Next
		End If

	End Function

	Public Function tpReadFile(ByVal FileName As String) As String

		Dim s As System.IO.StreamReader

		Try
			' Files are read in the system ANSI code page that tpPutTrans and tpWriteFile write, or
			' as the byte order mark says. Any error is swallowed and the function returns Nothing.
			s = New System.IO.StreamReader(FileName, System.Text.Encoding.Default)
			Try
				tpReadFile = s.ReadToEnd
				s.Close()
			Catch
				' Only errors while reading reach this message; errors in opening the file are
				' caught by the outer Try with no message.
				MsgBox("Error Reading: " & FileName, MsgBoxStyle.Critical)
			End Try
		Catch
		End Try

	End Function

	Public Function tpWriteFile(ByVal FileName As String, ByVal fc() As String)

		Dim st As System.IO.StreamWriter
		Dim i As Object
		Dim e As Exception

		' The writer is made before the Try, so an error opening the file reaches the caller.
		st = New System.IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
		st.NewLine = vbCrLf

		Try
			' Stops before the last element, the empty text after the final CrLf.
			For i = 0 To fc.GetUpperBound(0) - 1
				Call st.WriteLine(fc(i))
			Next
			' Any write error is dropped and the stream may stay open; the function returns no
			' value.
			Call st.Close()
		Catch e
		End Try

	End Function


	''' <summary>
	''' Each record is 14 bytes: six date characters, four time characters, minutes as a two-byte
	''' little-endian number, then one exception character and one in/out character. The record for
	''' line RN starts at (RN - 2) * 14, so RN 5 starts at byte 42.
	''' </summary>
	Public Function tpGetAccumulatedHours(ByVal FileName As String, ByVal RN As Integer) As tpCommonMod.Acc_Mins_Rec

		Dim i As Object
		Dim AccCount As Integer
		Dim Acc_Mins As Integer

		' PeekChar decodes a character: a one-byte encoding lets it pass every byte value.
		Dim BR As New System.IO.BinaryReader(System.IO.File.OpenRead(FileName), System.Text.Encoding.GetEncoding(28591))

		RN = RN - 2

		AccCount = 0
		' Skips byte by byte and stops early at end of file; the reads below then throw, and the
		' Catch returns the fields filled so far.
		Do While AccCount < (RN * 14)
			If BR.PeekChar <> -1 Then
				i = BR.ReadByte
				AccCount = AccCount + 1
			Else
				Exit Do
			End If
		Loop

		Try
			For i = 1 To 6
				' The value from PeekChar is not used.
				BR.PeekChar()
				tpGetAccumulatedHours.Date1 = tpGetAccumulatedHours.Date1 & Chr(BR.ReadByte)
			Next
			For i = 1 To 4
				BR.PeekChar()
				tpGetAccumulatedHours.Time = tpGetAccumulatedHours.Time & Chr(BR.ReadByte)
			Next
			BR.PeekChar()
			Acc_Mins = BR.ReadByte
			BR.PeekChar()
			' Low byte first: bytes 44 and 1 give 44 + 256 = 300 minutes.
			Acc_Mins = Acc_Mins + BR.ReadByte * 256
			tpGetAccumulatedHours.Acc_Mins = Acc_Mins
			BR.PeekChar()
			tpGetAccumulatedHours.Exceptions = Chr(BR.ReadByte)
			BR.PeekChar()
			tpGetAccumulatedHours.In_Out = Chr(BR.ReadByte)
		Catch e As Exception
		End Try

		' Closing the reader also closes the file stream it wraps.
		BR.Close()

	End Function

	Public Sub tpPutAccumulatedHours(ByVal FileName As String, ByVal AR As tpCommonMod.Acc_Mins_Rec, ByVal RN As Integer)

		Dim i As Object
		Dim FS As System.IO.FileStream
		Dim B(15) As Byte
		Dim c() As Char

		' FileMode.Open needs the file to exist; writing past its end makes the file longer.
		FS = New System.IO.FileStream(FileName, System.IO.FileMode.Open, System.IO.FileAccess.ReadWrite)
		' Same record offset as tpGetAccumulatedHours, so both agree for any RN.
		FS.Position = (RN - 2) * 14

		' Date1 needs at least six characters and Time at least four, or the index goes out of
		' range.
		c = AR.Date1.ToCharArray
		For i = 0 To 5
			B(i) = Asc(c(i))
		Next
		c = AR.Time.ToCharArray
		For i = 0 To 3
			B(i + 6) = Asc(c(i))
		Next
		' With \ as integer division, 300 gives B(11) = 1 and B(10) = 44. Acc_Mins must lie from 0
		' to 65535 to fit two bytes.
		B(11) = AR.Acc_Mins \ 256
		B(10) = AR.Acc_Mins - (B(11) * 256)
		' Asc takes the first character, so an empty Exceptions or In_Out raises an error.
		B(12) = Asc((New String(AR.Exceptions.ToCharArray)))
		B(13) = Asc((New String(AR.In_Out.ToCharArray)))
		' B holds 16 bytes, but only the first 14 form a record.
		FS.Write(B, 0, 14)

		FS.Close()

	End Sub


	''' <summary>
	''' From the third line, each shift is a quoted name line, seven day lines of enable, in and
	''' out, seven lunch lines and two skipped lines, 17 lines in all. Day d of shift j goes to
	''' index j * 7 + d, so shift 1, day 3 is index 10.
	''' </summary>
	Public Sub tpReadShifts(ByVal FileName As String)

		Dim i As Integer
		Dim d As Object
		Dim j As Integer
		Dim Temp() As String
		Dim W() As String

		Temp = Split(tpReadFile(FileName), vbCrLf)
		j = 0
		i = 2
		Do While i < Temp.GetUpperBound(0) - 1
			' Removes the first and last characters, then any quotes left inside.
			ShiftName(j) = Temp(i).Substring(1)
			ShiftName(j) = ShiftName(j).Substring(0, ShiftName(j).Length - 1)
			ShiftName(j) = ShiftName(j).Replace("""", "")
			i = i + 1
			For d = 0 To 6
				W = Split(Temp(i), ",")
				i = i + 1
				ShiftDayEnable(j * 7 + d) = True
				' Under Option Strict Off this compares as a number, so a zero field turns the day
				' off and text that is not a number raises an error.
				If W(0) = 0 Then
					ShiftDayEnable(j * 7 + d) = False
				End If
				W(1) = W(1).Replace("""", "")
				W(2) = W(2).Replace("""", "")
				ShiftIN(j * 7 + d) = TimeValue(W(1))
				ShiftOUT(j * 7 + d) = TimeValue(W(2))
			Next
			For d = 0 To 6
				W = Split(Temp(i), ",")
				i = i + 1
				W(1) = W(1).Replace("""", "")
				W(0) = W(0).Replace("""", "")
				' The second field is the lunch-in time and the first is the lunch-out time.
				ShiftLunchIN(j * 7 + d) = TimeValue(W(1))
				ShiftLunchOUT(j * 7 + d) = TimeValue(W(0))
			Next
			' Skips the two lines that end each shift block.
			i = i + 1
			i = i + 1
			j = j + 1
		Loop

	End Sub

	Public Function tpGetTrans(ByVal FileName As String, ByRef RN As Integer) As tpCommonMod.tpTransaction_Rec

		Dim Recs() As String
		Dim R As String

		Recs = Split(tpReadFile(FileName), vbCrLf)

		' RN -1 asks for the last record, the element before the empty text after the final CrLf.
		' A file of three lines gives upper bound 3 and RN 2. An empty or missing file gives one
		' element, so RN stays -1 and a default record comes back.
		If RN = -1 Then
			If Recs.GetUpperBound(0) = 0 Then
				RN = -1
				Exit Function
			Else
				RN = Recs.GetUpperBound(0) - 1
				R = Recs(RN)
			End If
		Else

			' RN equal to the upper bound is allowed; that element is usually empty and yields a
			' default record.
			If RN > Recs.GetUpperBound(0) Then
				RN = -1
				Exit Function

			End If
			R = Recs(RN)

		End If

		tpGetTrans = tpFillTransRec(R)

	End Function

	Public Function tpFillTransRec(ByVal record As String) As tpCommonMod.tpTransaction_Rec

		Dim x As Object, i As Object

		' Widths sum to 40: ID 0-3, Status 4, Name 5-19, DateStr 20-27, Time 28-32, Type 33-34,
		' and one character each for OnTime, Dept, Shift, Company and Snap_To.
		Dim sizes() As Integer = {4, 1, 15, 8, 5, 2, 1, 1, 1, 1, 1}
		Dim data As Object

		If record.Length > 0 Then

			x = 0 'This will retain the starting position of the record
			For i = 0 To sizes.GetUpperBound(0)
				data = record.Substring((x), sizes(i))
				Select Case i
					Case 0
						tpFillTransRec.ID = data
					Case 1
						tpFillTransRec.Status = data
					Case 2
						tpFillTransRec.Name = data
					Case 3
						tpFillTransRec.DateStr = data
					Case 4
						tpFillTransRec.Time = data
					Case 5
						tpFillTransRec.Type = data
					Case 6
						tpFillTransRec.OnTime = data
					Case 7
						tpFillTransRec.Dept = data
					Case 8
						tpFillTransRec.Shift = data
					Case 9
						tpFillTransRec.Company = data
					Case 10
						tpFillTransRec.Snap_To = data
				End Select
				x = x + sizes(i)
			Next

		End If

	End Function

	Public Function tpPutTrans(ByVal Trans As tpCommonMod.tpTransaction_Rec, ByVal FileName As String, ByVal RN As Integer) As Boolean

		Dim i As Object
		Dim Rec() As String
		Dim sw As System.IO.StreamWriter

		Rec = Split(tpReadFile(FileName), vbCrLf)

		If RN = -1 Then
			' RN -1 appends: the empty element after the final CrLf takes the new record. With
			' three records the upper bound is 3, so Rec(3) is replaced and four lines are
			' written.
			RN = Rec.GetUpperBound(0)
		End If

		' Fields are joined without padding, so each must already have its width for
		' tpFillTransRec to read it back.
		Rec(RN) = Trans.ID & Trans.Status & Trans.Name & Trans.DateStr & Trans.Time & Trans.Type & Trans.OnTime & Trans.Dept & Trans.Shift & Trans.Company & Trans.Snap_To

		' Writes every record with the system ANSI code page, each ended by CrLf; the empty
		' element after the final CrLf is not a record.
		sw = New System.IO.StreamWriter(FileName, False, System.Text.Encoding.Default)
		sw.NewLine = vbCrLf
		For i = 0 To Rec.GetUpperBound(0)
			If i < Rec.GetUpperBound(0) Or Rec(i) <> "" Then sw.WriteLine(Rec(i))
		Next
		sw.Close()
		' Returns True whenever the writes above complete; errors in them reach the caller.
		tpPutTrans = True

	End Function

	Public Sub tpWriteSetupFile()

		Dim FileName As String = tpCommonMod.tpDataPath.Root & "\Setup.int"
		Dim Lines() As String

		' Writes the lines that tpReadSetupFile reads, in its forms (a flag is a number, 0 for
		' off), and keeps the file's other lines. The last element is the empty text after the
		' final CrLf, which tpWriteFile leaves out.
		Lines = Split(tpReadFile(FileName), vbCrLf)
		' Grows the array to 24 elements so indexes up to 22 exist; new elements are written as
		' empty lines and element 23 is the one tpWriteFile leaves out.
		If Lines.GetUpperBound(0) < 23 Then
			ReDim Preserve Lines(23)
		End If

		'Line 5 is AMPM
		If tpCommonMod.tpSys.AmPm Then
			' tpReadSetupFile reads "#TRUE#" as on and any other text that is not a number as off.
			Lines(4) = "#TRUE#"
		Else
			Lines(4) = "#FALSE#"
		End If

		With tpCommonMod.tpSys
			'line 9 is roundmins, round value
			Lines(8) = """" & .Round_Minutes & """," & .Round_Value
			'line 12 is autolunch
			Lines(11) = """" & .AutoLunchHours & """"
			'line 13 is excess minutes
			Lines(12) = """" & .ExcessMinutes & """"
			'line 15 is forced before, forced after
			Lines(14) = """" & .Forced_Before & """,""" & .Forced_After & """"
			'line 23 is ignore transactions
			If .Ignore_Enable Then
				' The flag is written as a quoted Y or N; the reader turns it off only for N.
				Lines(22) = """Y"",""" & .Ignore_Time & """"
			Else
				Lines(22) = """N"",""" & .Ignore_Time & """"
			End If
		End With

		'line 20 is On Time
		With tpCommonMod.tpOnTime
			' CInt(True) is -1, so an on flag is written as -1, which the reader takes as on
			' because it is not 0.
			Lines(19) = CInt(.InEarly) & "," & .InEarlyTime & "," & CInt(.InLate) & "," & .InLateTime & "," & CInt(.OutEarly) & "," & .OutEarlyTime & "," & CInt(.OutLate) & "," & .OutLateTime
		End With

		'lines 21 - 22 are Snap To
		With tpCommonMod.tpSnapTo
			Lines(20) = CInt(.InBefore) & "," & .InBeforeTime & "," & CInt(.InAfter) & "," & .InAfterTime & "," & CInt(.OutBefore) & "," & .OutBeforeTime & "," & CInt(.OutAfter) & "," & .OutAfterTime
			Lines(21) = CInt(.LunchInBefore) & "," & .LunchInBeforeTime & "," & CInt(.LunchInAfter) & "," & .LunchInAfterTime & "," & CInt(.LunchOutBefore) & "," & .LunchOutBeforeTime & "," & CInt(.LunchOutAfter) & "," & .LunchOutAfterTime
		End With

		Call tpWriteFile(FileName, Lines)

	End Sub

	''' <summary>
	''' Defaults are set first, so a missing file keeps all of them. An error partway through keeps
	''' the values already read, leaves the rest at defaults and shows the message.
	''' </summary>
	Public Sub tpReadSetupFile()

		'defaults
		tpCommonMod.tpSys.AmPm = True

		tpCommonMod.tpStnOpt(0).KeyPad = True
		tpCommonMod.tpStnOpt(0).OnSiteOffSite = True
		tpCommonMod.tpStnOpt(0).PIN = False
		tpCommonMod.tpStnOpt(0).Hours = True
		tpCommonMod.tpStnOpt(0).InOut = True
		tpCommonMod.tpStnOpt(0).Messaging = True

		tpCommonMod.tpSys.Round_Minutes = 15
		tpCommonMod.tpSys.Round_Value = 2
		tpCommonMod.tpSys.AutoLunchHours = 6
		tpCommonMod.tpSys.ExcessMinutes = 5
		tpCommonMod.tpSys.Forced_After = 7
		tpCommonMod.tpSys.Forced_Before = 7
		tpCommonMod.tpSys.Ignore_Enable = False
		tpCommonMod.tpSys.Ignore_Time = 15

		tpCommonMod.tpOnTime.InEarly = False
		tpCommonMod.tpOnTime.InEarlyTime = 5
		tpCommonMod.tpOnTime.InLate = False
		tpCommonMod.tpOnTime.InLateTime = 5
		tpCommonMod.tpOnTime.OutEarly = False
		tpCommonMod.tpOnTime.OutEarlyTime = 5
		tpCommonMod.tpOnTime.OutLate = False
		tpCommonMod.tpOnTime.OutLateTime = 5

		tpCommonMod.tpSnapTo.InBefore = False
		tpCommonMod.tpSnapTo.InBeforeTime = 15
		tpCommonMod.tpSnapTo.InAfter = False
		tpCommonMod.tpSnapTo.InAfterTime = 15
		tpCommonMod.tpSnapTo.OutBefore = False
		tpCommonMod.tpSnapTo.OutBeforeTime = 15
		tpCommonMod.tpSnapTo.OutAfter = False
		tpCommonMod.tpSnapTo.OutAfterTime = 15
		tpCommonMod.tpSnapTo.LunchInBefore = False
		tpCommonMod.tpSnapTo.LunchInBeforeTime = 15
		tpCommonMod.tpSnapTo.LunchInAfter = False
		tpCommonMod.tpSnapTo.LunchInAfterTime = 15
		tpCommonMod.tpSnapTo.LunchOutBefore = False
		tpCommonMod.tpSnapTo.LunchOutBeforeTime = 15
		tpCommonMod.tpSnapTo.LunchOutAfter = False
		tpCommonMod.tpSnapTo.LunchOutAfterTime = 15

		Try

			Dim Bulk As String

			Bulk = tpReadFile(tpCommonMod.tpDataPath.Root & "\Setup.int")
			' A missing or unreadable file gives Nothing, which VB compares as equal to "", so the
			' defaults stay.
			If Bulk <> "" Then
				Dim Lines() As String
				Dim fields() As String

				Lines = Split(Bulk, vbCrLf)

				'Line 5 is AMPM
				tpCommonMod.tpSys.AmPm = True
				' A number turns AmPm off only when it is 0; otherwise only "#TRUE#" keeps it on.
				If IsNumeric(Lines(4)) Then
					If Lines(4) = 0 Then
						tpCommonMod.tpSys.AmPm = False
					End If
				Else
					If Lines(4) <> "#TRUE#" Then
						tpCommonMod.tpSys.AmPm = False
					End If
				End If

				'line 9 is roundmins, round value
				fields = Split(Lines(8), ",")
				' Option Strict Off turns the text into each field's type; text that is not a
				' number raises an error and goes to the Catch.
				tpCommonMod.tpSys.Round_Minutes = fields(0).Replace("""", "")
				tpCommonMod.tpSys.Round_Value = fields(1)

				'line 12 is autolunch
				tpCommonMod.tpSys.AutoLunchHours = Lines(11).Replace("""", "")

				'line 13 is excess minutes
				tpCommonMod.tpSys.ExcessMinutes = Lines(12).Replace("""", "")

				'line 15 is forced before, forced after
				fields = Split(Lines(14), ",")
				tpCommonMod.tpSys.Forced_Before = fields(0).Replace("""", "")
				tpCommonMod.tpSys.Forced_After = fields(1).Replace("""", "")

				'line 20 is On Time
				fields = Split(Lines(19), ",")
				tpCommonMod.tpOnTime.InEarly = True
				' Each flag is on unless its field is 0, so the writer's -1 reads as on.
				If fields(0) = 0 Then
					tpCommonMod.tpOnTime.InEarly = False
				End If
				tpCommonMod.tpOnTime.InEarlyTime = fields(1)
				tpCommonMod.tpOnTime.InLate = True
				If fields(2) = 0 Then
					tpCommonMod.tpOnTime.InLate = False
				End If
				tpCommonMod.tpOnTime.InLateTime = fields(3)
				tpCommonMod.tpOnTime.OutEarly = True
				If fields(4) = 0 Then
					tpCommonMod.tpOnTime.OutEarly = False
				End If
				tpCommonMod.tpOnTime.OutEarlyTime = fields(5)
				tpCommonMod.tpOnTime.OutLate = True
				If fields(6) = 0 Then
					tpCommonMod.tpOnTime.OutLate = False
				End If
				tpCommonMod.tpOnTime.OutLateTime = fields(7)

				'lines 21 - 22 are Snap To
				fields = Split(Lines(20), ",")
				tpCommonMod.tpSnapTo.InBefore = True
				If fields(0) = 0 Then
					tpCommonMod.tpSnapTo.InBefore = False
				End If
				tpCommonMod.tpSnapTo.InBeforeTime = fields(1)
				tpCommonMod.tpSnapTo.InAfter = True
				If fields(2) = 0 Then
					tpCommonMod.tpSnapTo.InAfter = False
				End If
				tpCommonMod.tpSnapTo.InAfterTime = fields(3)
				tpCommonMod.tpSnapTo.OutBefore = True
				If fields(4) = 0 Then
					tpCommonMod.tpSnapTo.OutBefore = False
				End If
				tpCommonMod.tpSnapTo.OutBeforeTime = fields(5)
				tpCommonMod.tpSnapTo.OutAfter = True
				If fields(6) = 0 Then
					tpCommonMod.tpSnapTo.OutAfter = False
				End If
				tpCommonMod.tpSnapTo.OutAfterTime = fields(7)

				fields = Split(Lines(21), ",")
				tpCommonMod.tpSnapTo.LunchInBefore = True
				If fields(0) = 0 Then
					tpCommonMod.tpSnapTo.LunchInBefore = False
				End If
				tpCommonMod.tpSnapTo.LunchInBeforeTime = fields(1)
				tpCommonMod.tpSnapTo.LunchInAfter = True
				If fields(2) = 0 Then
					tpCommonMod.tpSnapTo.LunchInAfter = False
				End If
				tpCommonMod.tpSnapTo.LunchInAfterTime = fields(3)
				tpCommonMod.tpSnapTo.LunchOutBefore = True
				If fields(4) = 0 Then
					tpCommonMod.tpSnapTo.LunchOutBefore = False
				End If
				tpCommonMod.tpSnapTo.LunchOutBeforeTime = fields(5)
				tpCommonMod.tpSnapTo.LunchOutAfter = True
				If fields(6) = 0 Then
					tpCommonMod.tpSnapTo.LunchOutAfter = False
				End If
				tpCommonMod.tpSnapTo.LunchOutAfterTime = fields(7)

				'line 23 is ignore transactions
				fields = Split(Lines(22), ",")
				tpCommonMod.tpSys.Ignore_Enable = True
				fields(0) = fields(0).Replace("""", "")
				' After quotes are removed, any value but "N" enables ignoring.
				If fields(0) = "N" Then
					tpCommonMod.tpSys.Ignore_Enable = False
				End If
				tpCommonMod.tpSys.Ignore_Time = fields(1).Replace("""", "")

			End If

		Catch
			' Also catches a file with too few lines or fields, since those indexes throw.
			MsgBox("Error Reading Setup.INT File!", MsgBoxStyle.Critical)
		End Try

	End Sub


	''' <summary>
	''' Returns True and sets FN to the file's text, trimmed and without quotes, when the file
	''' exists and is read. If tpReadFile returns Nothing, F.Trim throws and the Catch leaves the
	''' result False and FN unchanged.
	''' </summary>
	Public Function tpGetExportFileTmp(ByRef FN As String) As Boolean

		Dim F As String


		tpGetExportFileTmp = False

		If IO.File.Exists(tpDataPath.Root & "Payroll Exports\file.tmp") Then
			Try
				F = tpReadFile(tpDataPath.Root & "Payroll Exports\file.tmp")
				F = F.Trim
				F = F.Replace("""", "")
				FN = F
				tpGetExportFileTmp = True
			Catch

			End Try
		End If

	End Function
End Module
