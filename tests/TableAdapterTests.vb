' These tests share the database copied beside the tests; they keep to their own rows, found by a name
' new to each test, and leave the database as they found it.
Public Class TableAdapterTests

    ''' <summary>
    ''' xUnit builds a new test-class instance for each test, so each test gets its own adapter.
    ''' </summary>
    Private ReadOnly adapter As New BirthDayInfoTableAdapter

    ''' <summary>
    ''' Gives a name such as "Ann 1a2b3c4d", taking the first 8 of the 32 hex digits of a new Guid,
    ''' so each test finds only its own rows in the shared database.
    ''' </summary>
    Private Shared Function NewName(what As String) As String
        Return what & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared Function RowNamed(table As BirthDayInfoDataSet.BirthDayInfoDataTable, name As String) As BirthDayInfoDataSet.BirthDayInfoRow
        Return table.Cast(Of BirthDayInfoDataSet.BirthDayInfoRow)().SingleOrDefault(Function(r) r.fullName = name)
    End Function

    ''' <summary>
    ''' Re-reads the whole table on each call, so it shows what is stored now, not edits held in
    ''' memory. It returns Nothing when no row has the name.
    ''' </summary>
    Private Function Stored(name As String) As BirthDayInfoDataSet.BirthDayInfoRow
        Return RowNamed(adapter.GetData(), name)
    End Function

    <Fact>
    Public Sub InsertsAndLoadsBirthdays()
        Dim ann As String = NewName("Ann"), bo As String = NewName("Bo")
        ' Insert returns the number of rows it affected.
        Assert.Equal(1, adapter.Insert(ann, #3/4/1990#, "0123456789", "likes tulips"))
        Assert.Equal(1, adapter.Insert(bo, #12/31/1985#, Nothing, Nothing))
        Try
            Dim ds As New BirthDayInfoDataSet
            adapter.Fill(ds.BirthDayInfo)
            Dim annRow As BirthDayInfoDataSet.BirthDayInfoRow = RowNamed(ds.BirthDayInfo, ann)
            Assert.Equal(#3/4/1990#, annRow.dateOfBirth)
            Assert.Equal("0123456789", annRow.mobileNumber)
            Assert.Equal("likes tulips", annRow.notes)
            Dim boRow As BirthDayInfoDataSet.BirthDayInfoRow = Stored(bo)
            Assert.Equal(#12/31/1985#, boRow.dateOfBirth)
            Assert.True(boRow.IsmobileNumberNull())
            ' The database gives each stored row its own sno.
            Assert.NotEqual(annRow.sno, boRow.sno)
        Finally
            ' Runs even when an assertion fails, so the rows never outlive the test.
            adapter.Delete(Stored(ann).sno)
            adapter.Delete(Stored(bo).sno)
        End Try
    End Sub

    <Fact>
    Public Sub ChangesAndDeletesAStoredBirthday()
        Dim name As String = NewName("Cy"), renamed As String = NewName("Cyd")
        adapter.Insert(name, #1/2/2000#, Nothing, Nothing)
        Dim sno As Integer = Stored(name).sno
        ' The new values come first and the sno of the row to change comes last.
        Assert.Equal(1, adapter.Update(renamed, #2/3/2001#, "555", "moved", sno))
        Dim row As BirthDayInfoDataSet.BirthDayInfoRow = Stored(renamed)
        Assert.Equal(sno, row.sno)
        Assert.Equal(#2/3/2001#, row.dateOfBirth)
        Assert.Equal("555", row.mobileNumber)
        Assert.Null(Stored(name))
        Assert.Equal(1, adapter.Delete(sno))
        Assert.Null(Stored(renamed))
        ' Deleting an sno that is no longer stored affects no rows and does not throw.
        Assert.Equal(0, adapter.Delete(sno))
    End Sub

    <Fact>
    Public Sub SavesTheEditsMadeInMemory()
        Dim kept As String = NewName("Di"), changed As String = NewName("Ed"), added As String = NewName("Fay")
        adapter.Insert(kept, #5/6/1970#, Nothing, Nothing)
        adapter.Insert(changed, #7/8/1971#, Nothing, Nothing)
        Dim ds As New BirthDayInfoDataSet
        adapter.Fill(ds.BirthDayInfo)
        ' The -1 sno keeps the new row from clashing with any loaded key, which FindBysno relies
        ' on.
        ds.BirthDayInfo.AddBirthDayInfoRow(-1, added, #9/10/1972#, "0700", Nothing)
        ds.BirthDayInfo.FindBysno(Stored(changed).sno).notes = "changed"
        ds.BirthDayInfo.FindBysno(Stored(kept).sno).Delete()
        ' 3 is one insert, one update and one delete, summed.
        Assert.Equal(3, adapter.Update(ds))
        Assert.Null(Stored(kept))
        Assert.Equal("changed", Stored(changed).notes)
        Assert.Equal("0700", Stored(added).mobileNumber)
        ' Update already removed the kept row, so only two rows are left to clean up.
        adapter.Delete(Stored(changed).sno)
        adapter.Delete(Stored(added).sno)
    End Sub

    <Fact>
    Public Sub RefusesABirthdayThatBreaksTheTableRules()
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(Nothing, #1/1/2000#, Nothing, Nothing))
        ' 13 letters, a space and 8 hex digits make 22 characters, which the database refuses.
        Dim tooLong As String = NewName("Abcdefghijklm")
        Assert.ThrowsAny(Of Common.DbException)(Function() adapter.Insert(tooLong, #1/1/2000#, Nothing, Nothing))
        Assert.Null(Stored(tooLong))
    End Sub

End Class
