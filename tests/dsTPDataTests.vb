' Runs the same checks on the generated dsTPData dataset, where tblCompany is the parent shared by
' profiles and transactions. It covers keys and duplicates, relation navigation, serializer round
' trips and change events. Each test builds a fresh dataset.
Imports System.Data
Imports Xunit

Public Class dsTPDataTests

    <Fact>
    Public Sub KeepsTheTables()
        TypedDataSetFill.CheckTables(New dsTPData())
    End Sub

    <Fact>
    Public Sub FollowsTheRelations()
        Dim ds As New dsTPData()
        TypedDataSetFill.Fill(ds)
        Dim Profile As dsTPData.tblProfileRow = ds.tblProfile(0)
        Assert.Same(ds.tblCompany(0), Profile.tblCompanyRow)
        Assert.Same(ds.tblDepartment(0), Profile.tblDepartmentRow)
        Assert.Same(ds.tblHolidays(0), Profile.tblHolidaysRow)
        Assert.Same(ds.tblPayType(0), Profile.tblPayTypeRow)
        Assert.Same(ds.tblShift(0), Profile.tblShiftRow)
        Assert.Same(Profile, ds.tblTransactions(0).tblProfileRow)
        Assert.Equal({Profile}, ds.tblCompany(0).GettblProfileRows())
        ' The transaction shares the company with the profile because Fill links each child to row
        ' 0 of its parent.
        Assert.Equal({ds.tblTransactions(0)}, ds.tblCompany(0).GettblTransactionsRows())
        Assert.Equal({ds.tblPayType(0)}, ds.tblOvertime(0).GettblPayTypeRows())

        ' AddtblCompanyRow takes every column in order. The new key 20 moves the profile, so
        ' ptrCompany reads 20.0 and the first company, found again by its key, has no profiles
        ' left.
        Profile.tblCompanyRow = ds.tblCompany.AddtblCompanyRow(20, "Other", "W", 1, 1, 7, New Date(2026, 1, 1), "A", "P", "F", "T", "F", "S", 0, 0, 0, 0, 15, 2, False)
        Assert.Equal(20.0, Profile.ptrCompany)
        Assert.Empty(ds.tblCompany.FindByidxCompany(ds.tblCompany(0).idxCompany).GettblProfileRows())
    End Sub

    <Fact>
    Public Sub SavesAndLoads()
        Dim ds As New dsTPData()
        TypedDataSetFill.Fill(ds)

        ' Each copy must keep the link from the transaction to its own profile row, not to the
        ' original's.
        For Each Copy As dsTPData In TypedDataSetFill.SaveAndLoad(ds)
            Assert.Equal(ds.tblProfile(0).NameLong, Copy.tblProfile(0).NameLong)
            Assert.Same(Copy.tblProfile(0), Copy.tblTransactions(0).tblProfileRow)
        Next
    End Sub

    <Fact>
    Public Sub TellsOfChanges()
        Dim ds As New dsTPData()
        Dim Heard As New List(Of dsTPData.tblDepartmentRowChangeEvent)
        AddHandler ds.tblDepartment.tblDepartmentRowChanged, Sub(sender, e) Heard.Add(e)
        Dim Row As dsTPData.tblDepartmentRow = ds.tblDepartment.AddtblDepartmentRow(1, "Shop", 1, False)
        Row.NameDepartment = "Office"
        ' The add and the rename give two events, Add and then Change, both carrying the same row.
        Assert.Equal(2, Heard.Count)
        Assert.Same(Row, Heard(0).Row)
        Assert.Equal(DataRowAction.Add, Heard(0).Action)
        Assert.Equal(DataRowAction.Change, Heard(1).Action)
    End Sub

End Class
