' Holds module-wide OleDb connection, dataset, adapter and SQL text, plus a public file name and a
' string-only transaction record.
Imports System
Imports System.Math
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb

Module tpMicroPayMod
    Private tpConnection As New OleDbConnection
    Private tpDataSet As New DataSet
    Private tpSql As String
    Private tpDataAdaptor As New OleDbDataAdapter
    Public tpFileName As String
    ''' <summary>
    ''' Hours and amount are Strings, so arithmetic on them needs conversion first.
    ''' </summary>
    Public Structure tpTransRec
        Public Id As String
        Public Det As String
        Public detCode As String
        Public hours As String
        Public amount As String
    End Structure
End Module
