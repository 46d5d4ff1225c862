' Declares the record layouts the flat-file routines read and write, and the module-wide settings
' they share. The caller sets tpDataPath.Root before any file is read. The setup reader fills
' tpSys, tpOnTime, tpSnapTo and tpStnOpt, and the shift reader fills the shift arrays. All of this
' is global state with one copy per process, so every caller sees what the last read or assignment
' left.
Option Strict Off
Option Explicit On
Public Module tpCommonMod

	' One line of the employee file, in the order and widths of tpEmpFieldLengths.
	Public Structure tpEmployee_Rec
		''' <summary>
		''' In the tests' 78-character lines the widths are ID 4, Status 1, Name 15, LCD2 16,
		''' Acc_Hrs 3, Button_No 12 and PIN_No 4, then one each from Active to Forced, WCC 4,
		''' Location 2, one each for Snap_To, Bonus1 and Bonus2, and Junk 6. A failed ID or iButton
		''' lookup returns "xxxx" here.
		''' </summary>
		Public ID As String
		Public Status As String
		''' <summary>
		''' Read with its padding, so a ten-letter name comes back as fifteen characters and callers
		''' Trim it.
		''' </summary>
		Public Name As String
		Public LCD2 As String
		Public Acc_Hrs As String
		Public Button_No As String
		Public PIN_No As String
		''' <summary>
		''' In the file this is one character, and the tests read "Y" as True and "N" as False.
		''' </summary>
		Public Active As Boolean
		Public Shift As String
		Public Company As String
		Public Dept As String
		Public PayType As String
		Public Holiday As String
		Public AutoLunch As Boolean
		Public Forced As Boolean
		Public WCC As String
		Public Location As String
		Public Snap_To As Boolean
		Public Bonus1 As String
		Public Bonus2 As String
		Public Junk As String
	End Structure

	' One 14-byte record of the accumulated hours file.
	Public Structure Acc_Mins_Rec
		Public Date1 As String
		Public Time As String
		Public Acc_Mins As Integer
		Public Exceptions As String
		Public In_Out As String
	End Structure

	' One line of the transaction file, in the widths of tpFillTransRec.
	Public Structure tpTransaction_Rec
		''' <summary>
		''' A transaction line has no separators, and the tests' lines are 40 characters: ID 4,
		''' Status 1, Name 15, DateStr 8, Time 5, Type 2, then one character each for OnTime, Dept,
		''' Shift, Company and Snap_To.
		''' </summary>
		Public ID As String
		Public Status As String
		Public Name As String
		Public DateStr As String
		Public Time As String
		Public Type As String
		Public OnTime As String
		Public Dept As String
		Public Shift As String
		Public Company As String
		Public Snap_To As String
	End Structure

	Public Structure tpDataPath_Rec
		' The data folder, ending in a path separator.
		Public Root As String
	End Structure

	''' <summary>
	''' With no setup file, the tests see AmPm True and Round_Minutes 15 after a read.
	''' </summary>
	Public Structure tpSys_Rec
		Public AmPm As Boolean
		Public Round_Minutes As Integer
		Public Round_Value As Integer
		Public AutoLunchHours As Integer
		Public ExcessMinutes As Integer
		Public Forced_After As Integer
		Public Forced_Before As Integer
		Public Ignore_Enable As Boolean
		Public Ignore_Time As Integer
	End Structure

	Public Structure tpStnOpt_Rec
		Public KeyPad As Boolean
		Public OnSiteOffSite As Boolean
		Public PIN As Boolean
		Public Hours As Boolean
		Public InOut As Boolean
		Public Messaging As Boolean
	End Structure

	Public Structure tpOnTime_Rec
		Public InEarly As Boolean
		Public InEarlyTime As Integer
		Public InLate As Boolean
		Public InLateTime As Integer
		Public OutEarly As Boolean
		Public OutEarlyTime As Integer
		Public OutLate As Boolean
		Public OutLateTime As Integer
	End Structure

	Public Structure tpSnapTo_Rec
		Public InBefore As Boolean
		Public InBeforeTime As Integer
		Public InAfter As Boolean
		Public InAfterTime As Integer
		Public OutBefore As Boolean
		Public OutBeforeTime As Integer
		Public OutAfter As Boolean
		Public OutAfterTime As Integer
		Public LunchInBefore As Boolean
		Public LunchInBeforeTime As Integer
		Public LunchInAfter As Boolean
		Public LunchInAfterTime As Integer
		Public LunchOutBefore As Boolean
		Public LunchOutBeforeTime As Integer
		Public LunchOutAfter As Boolean
		Public LunchOutAfterTime As Integer
	End Structure

	''' <summary>
	''' File names are appended straight to Root, so it must end in a separator.
	''' </summary>
	Public tpDataPath As tpDataPath_Rec
	Public tpSys As tpSys_Rec
	''' <summary>
	''' An array of one element, so only tpStnOpt(0) exists.
	''' </summary>
	Public tpStnOpt(0) As tpStnOpt_Rec
	Public tpOnTime As tpOnTime_Rec
	Public tpSnapTo As tpSnapTo_Rec

	' Ten shifts (the Shift field is one character) of seven days: shift j, day d is j * 7 + d.
	Public ShiftName(9) As String
	Public ShiftDayEnable(69) As Boolean
	''' <summary>
	''' Only the time of day is used, and a night shift's OUT may come before its IN, as in 22:00 to
	''' 06:00.
	''' </summary>
	Public ShiftIN(69) As Date
	Public ShiftOUT(69) As Date
	''' <summary>
	''' On a shift file's lunch line, the first time goes to ShiftLunchOUT and the second to
	''' ShiftLunchIN.
	''' </summary>
	Public ShiftLunchIN(69) As Date
	Public ShiftLunchOUT(69) As Date

End Module
