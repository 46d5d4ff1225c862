' Points the library at the data folder given first, loads its settings, looks up the employee
' whose keypad ID is given second and prints the last transaction. Root must be set before
' tpReadSetupFile, which reads its file from that folder. Returns 1 on bad arguments and 0
' otherwise, even when nothing is found.
Imports System.IO

' A caller of the library: given a data folder and a keypad ID, finds the employee and prints the
' last transaction.
Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length <> 2 OrElse Not IsNumeric(args(1)) Then
            Console.WriteLine("Usage: QuameTor.Example.exe <data folder> <keypad ID>")
            Return 1
        End If

        ' GetFullPath makes a relative folder absolute, and trimming then adding one separator
        ' leaves exactly one at the end whether or not the argument had one, so file names can be
        ' appended directly.
        tpCommonMod.tpDataPath.Root = Path.GetFullPath(args(0)).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
        tpReadSetupFile()

        Dim RN As Integer
        Dim Employee As tpCommonMod.tpEmployee_Rec = tpGetEmpRecByID(tpCommonMod.tpDataPath.Root & "Employees.int", CInt(args(1)), RN)
        If RN = -1 Then
            Console.WriteLine("No employee has the ID " & args(1) & ".")
        Else
            Console.WriteLine("Employee " & Employee.ID & ": " & Employee.Name.Trim())
        End If

        ' tpGetTrans reads RN as the line wanted, with -1 asking for the last one, and writes back
        ' that line's number from 0, or -1 when there is none.
        RN = -1
        Dim Trans As tpCommonMod.tpTransaction_Rec = tpGetTrans(tpCommonMod.tpDataPath.Root & "Trans\Trans.trn", RN)
        If RN = -1 Then
            Console.WriteLine("No transactions.")
        Else
            Console.WriteLine("Last transaction: " & Trans.ID & " " & Trans.Name.Trim() & " " & Trans.DateStr & " " & Trans.Time & " " & Trans.Type)
        End If
        Return 0
    End Function

End Module
