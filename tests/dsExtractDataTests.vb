' Checks the generated dsExtractData dataset through the shared fill helpers. The tests cover key
' lookups and duplicate refusal, navigation between tblProfile, tblLocation, tblTransactions and
' their parents, round trips through three serializers, and row change events. Each test builds
' its own dataset, so nothing is shared between them.
Imports System.Data
Imports Xunit

Public Class dsExtractDataTests

    <Fact>
    Public Sub KeepsTheTables()
        TypedDataSetFill.CheckTables(New dsExtractData())
    End Sub

    <Fact>
    Public Sub FollowsTheRelations()
        Dim ds As New dsExtractData()
        ' Fill adds parent tables first and passes row 0 of the parent wherever a relation names a
        ' column, so every related row below points at those first rows.
        TypedDataSetFill.Fill(ds)
        Dim Profile As dsExtractData.tblProfileRow = ds.tblProfile(0)
        Dim Location As dsExtractData.tblLocationRow = ds.tblLocation(0)
        Assert.Same(ds.tblCompany(0), Profile.tblCompanyRow)
        Assert.Same(ds.tblDepartment(0), Profile.tblDepartmentRow)
        Assert.Same(ds.tblHolidays(0), Profile.tblHolidaysRow)
        Assert.Same(Location, Profile.tblLocationRow)
        Assert.Same(ds.tblPayType(0), Profile.tblPayTypeRow)
        Assert.Same(ds.tblShift(0), Profile.tblShiftRow)
        Assert.Same(Profile, ds.tblTransactions(0).tblProfileRow)
        Assert.Same(Location, ds.tblTransactions(0).tblLocationRow)
        Assert.Equal({Profile}, Location.GettblProfileRows())
        Assert.Equal({ds.tblTransactions(0)}, Location.GettblTransactionsRows())
        Assert.Equal({ds.tblPayType(0)}, ds.tblOvertime(0).GettblPayTypeRows())

        ' Assigning a parent row copies its key into the pointer column. The new location's key is
        ' 20, so ptrLocation reads 20.0 as a Double, and the first location loses its only
        ' profile.
        Profile.tblLocationRow = ds.tblLocation.AddtblLocationRow(20, "Depot", 2, False)
        Assert.Equal(20.0, Profile.ptrLocation)
        Assert.Empty(Location.GettblProfileRows())
    End Sub

    <Fact>
    Public Sub SavesAndLoads()
        Dim ds As New dsExtractData()
        TypedDataSetFill.Fill(ds)

        ' A copy must rebuild the relation as well as the values, so the transaction's parent is
        ' the copy's own location row.
        For Each Copy As dsExtractData In TypedDataSetFill.SaveAndLoad(ds)
            Assert.Equal(ds.tblLocation(0).NameLocation, Copy.tblLocation(0).NameLocation)
            Assert.Same(Copy.tblLocation(0), Copy.tblTransactions(0).tblLocationRow)
        Next
    End Sub

    <Fact>
    Public Sub TellsOfChanges()
        Dim ds As New dsExtractData()
        Dim Heard As New List(Of dsExtractData.tblLocationRowChangeEvent)
        AddHandler ds.tblLocation.tblLocationRowChanged, Sub(sender, e) Heard.Add(e)
        Dim Row As dsExtractData.tblLocationRow = ds.tblLocation.AddtblLocationRow(1, "Depot", 1, False)
        Row.NameLocation = "Yard"
        ' One add and one field change raise exactly two RowChanged events, Add first and then
        ' Change.
        Assert.Equal(2, Heard.Count)
        Assert.Same(Row, Heard(0).Row)
        Assert.Equal(DataRowAction.Add, Heard(0).Action)
        Assert.Equal(DataRowAction.Change, Heard(1).Action)
    End Sub

End Class
