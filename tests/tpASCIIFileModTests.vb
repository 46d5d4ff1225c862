' Writes small flat files into a fresh temporary folder and checks the module against them. The
' tests cover employee lines by record number, keypad ID and iButton, 14-byte accumulated-hours
' records, the shift file, transaction lines, the setup file and the export file name. xunit makes
' a new instance for each test, so each test gets its own empty folder, while module fields not
' reset by a test carry over from earlier ones.
Imports System.IO
Imports Xunit

' The flat-file module as a caller uses it, on files written into a new data folder. The
' module's settings are shared, so its tests stay in this one class, which xunit runs in turn.
Public Class tpASCIIFileModTests

    ''' <summary>
    ''' Ends in a separator, the same form the example program gives tpDataPath.Root.
    ''' </summary>
    Private ReadOnly Root As String

    Public Sub New()
        ' GetRandomFileName gives a new folder each time, so files from one test never reach
        ' another.
        Root = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(Root)
        tpCommonMod.tpDataPath.Root = Root
    End Sub

    Private Sub WriteLines(ByVal FileName As String, ByVal ParamArray Lines() As String)
        ' Every line, the last one too, ends in CR LF, which is the ending the checks below split
        ' on.
        File.WriteAllText(Path.Combine(Root, FileName), String.Join(vbCrLf, Lines) & vbCrLf)
    End Sub

    ' An employee line in the widths of the file: ID, status, name, LCD2, hours, iButton,
    ' PIN, active, shift, company, dept, pay type, holiday, auto lunch, forced, WCC,
    ' location, snap to, bonus 1, bonus 2 and the rest.
    Private Function EmpLine(ByVal ID As String, ByVal Name As String, ByVal Button As String) As String
        ' With Name padded to 15 and a 12-character Button, the line is 78 long. Active Y,
        ' AutoLunch N, Forced Y and Snap_To Y are the flags the record test expects.
        Return ID & "A" & Name.PadRight(15) & "Hello".PadRight(16) & "000" & Button & "1234" & "Y" & "1" & "2" & "3" & "4" & "5" & "N" & "Y" & "0007" & "08" & "Y" & "0" & "0" & "      "
    End Function

    Private Function WriteEmployees() As String
        WriteLines("Employee.int", "HEADER", "2", EmpLine("0001", "John Smith", "00000012AB34"), EmpLine("0002", "Mary Jones", "00000056CD78"))
        Return Path.Combine(Root, "Employee.int")
    End Function

    <Fact>
    Public Sub EmployeeRecordIsReadChangedAndWrittenBack()
        Dim FileName As String = WriteEmployees()
        ' Record 2 is the first employee, on the third line.
        Dim ER As tpCommonMod.tpEmployee_Rec = tpGetEmpRec(FileName, 2)
        Assert.Equal("John Smith     ", ER.Name)
        Assert.Equal("0007", ER.WCC)
        Assert.True(ER.Active And ER.Forced And ER.Snap_To)
        Assert.False(ER.AutoLunch)

        ' The shorter name is padded back to 15 on write, which keeps the line at 78 characters
        ' and the later fields in place.
        ER.Name = "Jane Doe"
        Assert.True(tpPutEmpRec(FileName, 2, ER))

        Dim Lines() As String = File.ReadAllText(FileName).Split({vbCrLf}, StringSplitOptions.None)
        ' Five pieces are header, count, two employees and the empty string after the final CR LF,
        ' so the rewrite neither adds nor drops lines.
        Assert.Equal(5, Lines.Length)
        Assert.Equal(EmpLine("0001", "Jane Doe", "00000012AB34"), Lines(2))
        Assert.Equal(78, Lines(2).Length)
        Assert.Equal("HEADER", Lines(0))
        Assert.Equal(EmpLine("0002", "Mary Jones", "00000056CD78"), Lines(3))
        Assert.Equal("Jane Doe       ", tpGetEmpRec(FileName, 2).Name)

        ' A plus sign and an accented letter are read as written, and later fields keep their places.
        WriteLines("Employee.int", "HEADER", "1", EmpLine("0003", "José+Ana", "00000090EF12"))
        ' Reading the rewritten file must return its one new line, not the earlier record.
        ER = tpGetEmpRec(FileName, 2)
        Assert.Equal("José+Ana       ", ER.Name)
        Assert.Equal("0007", ER.WCC)
    End Sub

    <Fact>
    Public Sub EmployeeIsFoundByKeyPadID()
        Dim FileName As String = WriteEmployees()
        Dim RN As Integer
        ' The lookup compares IDs by number, so 2 finds "0002", and it writes that line's record
        ' number, 3, into RN.
        Assert.Equal("Mary Jones     ", tpGetEmpRecByID(FileName, 2, RN).Name)
        Assert.Equal(3, RN)
        Assert.Equal("0001", tpGetEmpRecByID(FileName, 1, RN).ID)
        Assert.Equal(2, RN)
        ' A miss returns a record whose ID is "xxxx" and sets RN to -1, which callers test instead
        ' of the record.
        Assert.Equal("xxxx", tpGetEmpRecByID(FileName, 99, RN).ID)
        Assert.Equal(-1, RN)
    End Sub

    <Fact>
    Public Sub EmployeeIsFoundByIButton()
        Dim FileName As String = WriteEmployees()
        Dim RN As Integer
        ' The iButton lookup matches the whole 12-character Button_No.
        Assert.Equal("0002", tpGetEmpReciBtn(FileName, "00000056CD78", RN).ID)
        Assert.Equal(3, RN)
        Assert.Equal("0001", tpGetEmpReciBtn(FileName, "00000012AB34", RN).ID)
        Assert.Equal(2, RN)
        Assert.Equal("xxxx", tpGetEmpReciBtn(FileName, "000000000000", RN).ID)
        Assert.Equal(-1, RN)
    End Sub

    <Fact>
    Public Sub AccumulatedHoursAreWrittenAndReadBack()
        Dim FileName As String = Path.Combine(Root, "Acc.bin")
        ' Starting from an empty file lets the final length show exactly what was written.
        File.WriteAllBytes(FileName, New Byte() {})
        Dim AR As tpCommonMod.Acc_Mins_Rec
        AR.Date1 = "121426" : AR.Time = "0800" : AR.Acc_Mins = 200 : AR.Exceptions = "E" : AR.In_Out = "I"
        ' Records 2 and 3 leave a 28-byte file, two 14-byte records with no gap before the first.
        tpPutAccumulatedHours(FileName, AR, 2)
        AR.Date1 = "121526" : AR.Time = "1630" : AR.Acc_Mins = 300 : AR.Exceptions = "N" : AR.In_Out = "O"
        tpPutAccumulatedHours(FileName, AR, 3)
        Assert.Equal(28, New FileInfo(FileName).Length)

        ' Each record is read back by the number it was written under, with all five fields
        ' intact.
        Dim First As tpCommonMod.Acc_Mins_Rec = tpGetAccumulatedHours(FileName, 2)
        Assert.Equal("121426", First.Date1)
        Assert.Equal("0800", First.Time)
        Assert.Equal(200, First.Acc_Mins)
        Assert.Equal("E", First.Exceptions)
        Assert.Equal("I", First.In_Out)
        Dim Second As tpCommonMod.Acc_Mins_Rec = tpGetAccumulatedHours(FileName, 3)
        Assert.Equal("121526", Second.Date1)
        Assert.Equal("1630", Second.Time)
        Assert.Equal(300, Second.Acc_Mins)
        Assert.Equal("O", Second.In_Out)
    End Sub

    <Fact>
    Public Sub ShiftsAreRead()
        ' The shift file has a header and a count, then for each shift a quoted name, seven lines
        ' of enable flag, IN and OUT, seven lines of two lunch times, and two lines of 0.
        Dim Lines As New List(Of String) From {"SHIFTS", "2"}
        For Each Shift As String() In {New String() {"Day Shift", "08:00", "16:30", "12:00", "12:30"}, New String() {"Night Shift", "22:00", "06:00", "02:00", "02:45"}}
            Lines.Add("""" & Shift(0) & """")
            For d As Integer = 0 To 6
                ' Day 6 has flag 0 and the other days 1.
                Lines.Add(If(d = 6, "0", "1") & ",""" & Shift(1) & """,""" & Shift(2) & """")
            Next
            For d As Integer = 0 To 6
                Lines.Add("""" & Shift(3) & """,""" & Shift(4) & """")
            Next
            Lines.Add("0")
            Lines.Add("0")
        Next
        WriteLines("Shifts.int", Lines.ToArray())

        ' Shift 0 fills indexes 0 to 6 and shift 1 fills 7 to 13.
        tpReadShifts(Path.Combine(Root, "Shifts.int"))

        Assert.Equal("Day Shift", tpCommonMod.ShiftName(0))
        Assert.Equal("Night Shift", tpCommonMod.ShiftName(1))
        Assert.True(tpCommonMod.ShiftDayEnable(0))
        Assert.False(tpCommonMod.ShiftDayEnable(6))
        ' 7 + 5 is shift 1, day 5, and 7 + 6 is its disabled day 6.
        Assert.True(tpCommonMod.ShiftDayEnable(7 + 5))
        Assert.False(tpCommonMod.ShiftDayEnable(7 + 6))
        ' Index 3 is shift 0, day 3. Only TimeOfDay is compared, since the date part is not
        ' checked.
        Assert.Equal(New TimeSpan(8, 0, 0), tpCommonMod.ShiftIN(3).TimeOfDay)
        Assert.Equal(New TimeSpan(16, 30, 0), tpCommonMod.ShiftOUT(3).TimeOfDay)
        Assert.Equal(New TimeSpan(12, 0, 0), tpCommonMod.ShiftLunchOUT(3).TimeOfDay)
        Assert.Equal(New TimeSpan(12, 30, 0), tpCommonMod.ShiftLunchIN(3).TimeOfDay)
        ' The night shift's OUT is earlier than its IN, and both are kept as written.
        Assert.Equal(New TimeSpan(22, 0, 0), tpCommonMod.ShiftIN(7 + 2).TimeOfDay)
        Assert.Equal(New TimeSpan(6, 0, 0), tpCommonMod.ShiftOUT(7 + 2).TimeOfDay)
        Assert.Equal(New TimeSpan(2, 0, 0), tpCommonMod.ShiftLunchOUT(7 + 2).TimeOfDay)
        Assert.Equal(New TimeSpan(2, 45, 0), tpCommonMod.ShiftLunchIN(7 + 2).TimeOfDay)
    End Sub

    Private Function Trans(ByVal ID As String, ByVal Time As String) As tpCommonMod.tpTransaction_Rec
        Dim T As tpCommonMod.tpTransaction_Rec
        ' The widths match the 40-character line: Name padded to 15, an 8-character date and a
        ' 5-character time.
        T.ID = ID : T.Status = "A" : T.Name = "John Smith".PadRight(15) : T.DateStr = "12/14/26"
        T.Time = Time : T.Type = "IN" : T.OnTime = "Y" : T.Dept = "1" : T.Shift = "2" : T.Company = "3" : T.Snap_To = "N"
        Return T
    End Function

    <Fact>
    Public Sub TransactionsAreAppendedReadAndReplaced()
        Directory.CreateDirectory(Path.Combine(Root, "Trans"))
        Dim FileName As String = Path.Combine(Root, "Trans", "Trans.trn")
        ' RN -1 appends a line, and the file is created when it does not yet exist.
        Assert.True(tpPutTrans(Trans("0001", "08:00"), FileName, -1))
        Assert.True(tpPutTrans(Trans("0002", "08:05"), FileName, -1))
        ' Each line is the fields run together with no separators, followed by CR LF.
        Assert.Equal(String.Concat("0001AJohn Smith     12/14/2608:00INY123N", vbCrLf, "0002AJohn Smith     12/14/2608:05INY123N", vbCrLf), File.ReadAllText(FileName))

        ' RN -1 asks for the last line, and the reader sets RN to that line's number counting from
        ' 0.
        Dim RN As Integer = -1
        Assert.Equal("0002", tpGetTrans(FileName, RN).ID)
        Assert.Equal(1, RN)
        RN = 0
        Dim T As tpCommonMod.tpTransaction_Rec = tpGetTrans(FileName, RN)
        Assert.Equal("0001", T.ID)
        Assert.Equal("12/14/26", T.DateStr)
        Assert.Equal("08:00", T.Time)
        Assert.Equal("IN", T.Type)
        Assert.Equal("3", T.Company)
        ' A number past the end sets RN to -1.
        RN = 5
        tpGetTrans(FileName, RN)
        Assert.Equal(-1, RN)

        ' RN 0 overwrites that line in place, and the other line keeps its time.
        Assert.True(tpPutTrans(Trans("0001", "09:15"), FileName, 0))
        RN = 0
        Assert.Equal("09:15", tpGetTrans(FileName, RN).Time)
        RN = -1
        Assert.Equal("08:05", tpGetTrans(FileName, RN).Time)
        Assert.Equal(1, RN)

        ' Another transaction file is read from the name given.
        Dim Other As String = Path.Combine(Root, "Trans", "Week.trn")
        Assert.True(tpPutTrans(Trans("0003", "10:30"), Other, -1))
        RN = -1
        Assert.Equal("0003", tpGetTrans(Other, RN).ID)
        ' RN counts from 0 in each file separately.
        Assert.Equal(0, RN)
    End Sub

    <Fact>
    Public Sub SetupFileGivesDefaultsOrItsValues()
        ' These values must be replaced by defaults when Setup.int is absent: Round_Minutes 15 and
        ' InAfter False.
        tpCommonMod.tpSys.Round_Minutes = 99
        tpCommonMod.tpSnapTo.InAfter = True
        tpReadSetupFile()
        Assert.True(tpCommonMod.tpSys.AmPm)
        Assert.Equal(15, tpCommonMod.tpSys.Round_Minutes)
        Assert.False(tpCommonMod.tpSnapTo.InAfter)
        Assert.Equal(15, tpCommonMod.tpSnapTo.LunchOutAfterTime)
        Assert.True(tpCommonMod.tpStnOpt(0).KeyPad)

        Dim Lines(22) As String
        ' AmPm is written in the #FALSE# form of a VB Boolean.
        Lines(4) = "#FALSE#"
        Lines(8) = """10"",3"
        Lines(11) = """5"""
        Lines(12) = """8"""
        Lines(14) = """6"",""9"""
        Lines(19) = "1,3,0,4,1,6,0,7"
        Lines(20) = "0,1,1,2,0,3,1,4"
        Lines(21) = "1,5,0,6,1,7,0,8"
        ' "N" turns Ignore_Enable off, and "20" becomes Ignore_Time.
        Lines(22) = """N"",""20"""
        WriteLines("Setup.int", Lines)
        tpReadSetupFile()

        With tpCommonMod.tpSys
            Assert.False(.AmPm)
            Assert.Equal(10, .Round_Minutes)
            Assert.Equal(3, .Round_Value)
            Assert.Equal(5, .AutoLunchHours)
            Assert.Equal(8, .ExcessMinutes)
            Assert.Equal(6, .Forced_Before)
            Assert.Equal(9, .Forced_After)
            Assert.False(.Ignore_Enable)
            Assert.Equal(20, .Ignore_Time)
        End With
        With tpCommonMod.tpOnTime
            Assert.True(.InEarly) : Assert.Equal(3, .InEarlyTime)
            Assert.False(.InLate) : Assert.Equal(4, .InLateTime)
            Assert.True(.OutEarly) : Assert.Equal(6, .OutEarlyTime)
            Assert.False(.OutLate) : Assert.Equal(7, .OutLateTime)
        End With
        With tpCommonMod.tpSnapTo
            Assert.False(.InBefore) : Assert.Equal(1, .InBeforeTime)
            Assert.True(.InAfter) : Assert.Equal(2, .InAfterTime)
            Assert.True(.OutAfter) : Assert.Equal(4, .OutAfterTime)
            Assert.True(.LunchInBefore) : Assert.Equal(5, .LunchInBeforeTime)
            Assert.False(.LunchInAfter) : Assert.Equal(6, .LunchInAfterTime)
            Assert.False(.LunchOutAfter) : Assert.Equal(8, .LunchOutAfterTime)
        End With
    End Sub

    <Fact>
    Public Sub SetupFileWrittenIsReadBack()
        ' The writer must leave these first two lines as they were.
        WriteLines("Setup.int", "SETUP", "kept")
        tpCommonMod.tpSys.AmPm = False
        tpCommonMod.tpSys.Round_Minutes = 6
        tpCommonMod.tpSys.Round_Value = 1
        tpCommonMod.tpSys.AutoLunchHours = 5
        tpCommonMod.tpSys.ExcessMinutes = 9
        tpCommonMod.tpSys.Forced_Before = 3
        tpCommonMod.tpSys.Forced_After = 4
        tpCommonMod.tpSys.Ignore_Enable = True
        tpCommonMod.tpSys.Ignore_Time = 11
        tpCommonMod.tpOnTime.InLate = True
        tpCommonMod.tpOnTime.InLateTime = 2
        tpCommonMod.tpSnapTo.OutBefore = True
        tpCommonMod.tpSnapTo.OutBeforeTime = 12
        tpCommonMod.tpSnapTo.LunchOutAfter = True
        tpCommonMod.tpSnapTo.LunchOutAfterTime = 13
        ' Structures are copied on assignment, so these copies stay fixed when the module's fields
        ' are cleared below.
        Dim Sys As tpCommonMod.tpSys_Rec = tpCommonMod.tpSys
        Dim OnTime As tpCommonMod.tpOnTime_Rec = tpCommonMod.tpOnTime
        Dim SnapTo As tpCommonMod.tpSnapTo_Rec = tpCommonMod.tpSnapTo

        tpWriteSetupFile()
        ' Nothing resets each field to zero or False, so equality after the read proves every
        ' value came from the file.
        tpCommonMod.tpSys = Nothing
        tpCommonMod.tpOnTime = Nothing
        tpCommonMod.tpSnapTo = Nothing
        tpReadSetupFile()

        Assert.Equal(Sys, tpCommonMod.tpSys)
        Assert.Equal(OnTime, tpCommonMod.tpOnTime)
        Assert.Equal(SnapTo, tpCommonMod.tpSnapTo)
        Dim Lines() As String = File.ReadAllText(Path.Combine(Root, "Setup.int")).Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal("SETUP", Lines(0))
        Assert.Equal("kept", Lines(1))
    End Sub

    <Fact>
    Public Sub ExportFileNameIsTakenFromFileTmp()
        Dim FN As String = "unchanged"
        ' With no file.tmp, the function returns False and leaves FN unchanged.
        Assert.False(tpGetExportFileTmp(FN))
        Assert.Equal("unchanged", FN)
        Directory.CreateDirectory(Path.Combine(Root, "Payroll Exports"))
        ' The file holds one quoted name, and it is returned without the quotes.
        WriteLines(Path.Combine("Payroll Exports", "file.tmp"), """Payroll 2026-12.csv""")
        Assert.True(tpGetExportFileTmp(FN))
        Assert.Equal("Payroll 2026-12.csv", FN)
    End Sub

End Class
