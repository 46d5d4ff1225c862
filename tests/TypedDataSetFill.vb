Imports System.Data
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports Xunit

' Fills a typed dataset through its generated members: one row in every table with the table's
' typed Add...Row (parents passed as rows), and checks each row back through FindBy... and the
' row's typed properties. Parents are added before their children.
Public Module TypedDataSetFill

    ' A value for column i of the column's type, short enough for its MaxLength.
    Public Function ValueFor(ByVal Column As DataColumn) As Object
        Dim i As Integer = Column.Ordinal
        If Column.Table.PrimaryKey(0) Is Column Then Return CDbl(Column.Table.DataSet.Tables.IndexOf(Column.Table) + 1)
        Select Case Type.GetTypeCode(Column.DataType)
            Case TypeCode.String
                Dim s As String = "V" & i
                If Column.MaxLength > 0 AndAlso s.Length > Column.MaxLength Then s = s.Substring(0, Column.MaxLength)
                Return s
            Case TypeCode.Boolean
                Return i Mod 2 = 0
            Case TypeCode.DateTime
                Return New Date(2026, 12, 14, 8, 0, 0).AddMinutes(i)
            Case Else
                Return Convert.ChangeType(i + 0.5 * (i Mod 2), Column.DataType)
        End Select
    End Function

    Private Function Invoke(ByVal Target As Object, ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Try
            Return Target.GetType().GetMethods().First(Function(m) m.Name = Name AndAlso m.GetParameters().Length = Args.Length).Invoke(Target, Args)
        Catch e As TargetInvocationException
            Throw e.InnerException
        End Try
    End Function

    ' The arguments of the table's typed Add...Row: a value per column, or the parent row where a
    ' relation names the column.
    Private Function AddArguments(ByVal Table As DataTable) As Object()
        Return Table.Columns.Cast(Of DataColumn)().Select(Function(c)
                                                               Dim Parent As DataRelation = Table.ParentRelations.Cast(Of DataRelation)().FirstOrDefault(Function(r) r.ChildColumns(0) Is c)
                                                               If Parent IsNot Nothing Then Return Parent.ParentTable.Rows(0)
                                                               Return ValueFor(c)
                                                           End Function).ToArray()
    End Function

    ' Adds one row to every table; returns the tables in the order they were filled.
    Public Function Fill(ByVal ds As DataSet) As List(Of DataTable)
        Dim Order As New List(Of DataTable)
        Do While Order.Count < ds.Tables.Count
            For Each Table As DataTable In ds.Tables
                If Not Order.Contains(Table) AndAlso Table.ParentRelations.Cast(Of DataRelation)().All(Function(r) Order.Contains(r.ParentTable)) Then
                    Dim Row As DataRow = Invoke(Table, "Add" & Table.TableName & "Row", AddArguments(Table))
                    Assert.Equal(Table.TableName & "Row", Row.GetType().Name)
                    Order.Add(Table)
                End If
            Next
        Loop
        Return Order
    End Function

    ' Every table's row is found by its key, reads back each column through its typed property,
    ' refuses a second row with the same key, and is taken out by Remove...Row.
    Public Sub CheckTables(ByVal ds As DataSet)
        Dim Order As List(Of DataTable) = Fill(ds)
        For Each Table As DataTable In Order
            Dim Key As DataColumn = Table.PrimaryKey(0)
            Dim Row As DataRow = Invoke(Table, "FindBy" & Key.ColumnName, ValueFor(Key))
            Assert.Same(Table.Rows(0), Row)
            For Each Column As DataColumn In Table.Columns
                Dim Parent As DataRelation = Table.ParentRelations.Cast(Of DataRelation)().FirstOrDefault(Function(r) r.ChildColumns(0) Is Column)
                Dim Expected As Object = If(Parent Is Nothing, ValueFor(Column), ValueFor(Parent.ParentColumns(0)))
                Assert.Equal(Expected, Row.GetType().GetProperty(Column.ColumnName).GetValue(Row))
            Next
            Assert.Throws(Of ConstraintException)(Sub() Invoke(Table, "Add" & Table.TableName & "Row", AddArguments(Table)))
        Next
        Order.Reverse()
        For Each Table As DataTable In Order
            Invoke(Table, "Remove" & Table.TableName & "Row", Table.Rows(0))
            Assert.Equal(0, Table.Rows.Count)
            Assert.Null(Invoke(Table, "FindBy" & Table.PrimaryKey(0).ColumnName, ValueFor(Table.PrimaryKey(0))))
        Next
    End Sub

    ' A filled dataset comes back whole from WriteXml with its schema and ReadXml, from
    ' BinaryFormatter (the serialization constructors) and from XmlSerializer (which asks
    ' GetTypedDataSetSchema). Returns the three copies.
    Public Function SaveAndLoad(Of T As {DataSet, New})(ByVal ds As T) As T()
        Dim Xml As New MemoryStream()
        ds.WriteXml(Xml, XmlWriteMode.WriteSchema)
        Xml.Position = 0
        Dim FromXml As New T()
        FromXml.ReadXml(Xml)

        Dim Binary As New MemoryStream()
        Dim Formatter As New BinaryFormatter()
        Formatter.Serialize(Binary, ds)
        Binary.Position = 0
        Dim FromBinary As T = CType(Formatter.Deserialize(Binary), T)

        Dim Serializer As New XmlSerializer(GetType(T))
        Dim Text As New StringWriter()
        Serializer.Serialize(Text, ds)
        Dim FromSerializer As T = CType(Serializer.Deserialize(New StringReader(Text.ToString())), T)

        Dim Copies() As T = {FromXml, FromBinary, FromSerializer}
        For Each Copy As T In Copies
            AssertSameData(ds, Copy)
        Next
        Return Copies
    End Function

    ' Two datasets hold the same tables, row types and values.
    Private Sub AssertSameData(ByVal Expected As DataSet, ByVal Actual As DataSet)
        Assert.Equal(Expected.Tables.Count, Actual.Tables.Count)
        For Each Table As DataTable In Expected.Tables
            Dim Other As DataTable = Actual.Tables(Table.TableName)
            Assert.Equal(Table.GetType(), Other.GetType())
            Assert.Equal(Table.Rows.Count, Other.Rows.Count)
            For r As Integer = 0 To Table.Rows.Count - 1
                Assert.Equal(Table.Rows(r).GetType(), Other.Rows(r).GetType())
                Assert.Equal(Table.Rows(r).ItemArray, Other.Rows(r).ItemArray)
            Next
        Next
    End Sub

End Module
