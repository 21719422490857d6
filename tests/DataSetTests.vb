''' <summary>
''' Exercises the typed dataset in memory, with no database involved. TwoRows builds a fresh two-row
''' set for each test, so edits made in one test never reach another. The first row is added with
''' every value; the second is filled field by field with mobile number and notes left null. The
''' tests cover lookup by sno, the column and key rules, row events, cloning and the XML round trip.
''' </summary>
Public Class DataSetTests

    Private Shared Function TwoRows() As BirthDayInfoDataSet
        Dim ds As New BirthDayInfoDataSet
        ds.BirthDayInfo.AddBirthDayInfoRow(1, "Ann Lee", #3/4/1990#, "0123456789", "likes tulips")
        ' A new row stays detached until it is added, and any column not set stays null.
        Dim row As BirthDayInfoDataSet.BirthDayInfoRow = ds.BirthDayInfo.NewBirthDayInfoRow()
        row.sno = 2
        row.fullName = "Bo Park"
        row.dateOfBirth = #12/31/1985#
        ds.BirthDayInfo.AddBirthDayInfoRow(row)
        Return ds
    End Function

    <Fact>
    Public Sub KeepsFindsChangesAndRemovesRows()
        Dim table As BirthDayInfoDataSet.BirthDayInfoDataTable = TwoRows().BirthDayInfo
        Assert.Equal(2, table.Count)
        Assert.Equal("likes tulips", table.FindBysno(1).notes)
        table.FindBysno(2).mobileNumber = "555"
        ' Index 1 is the second row added, the same object that FindBysno(2) returned, so the edit
        ' shows there.
        Assert.Equal("555", table(1).mobileNumber)
        table.RemoveBirthDayInfoRow(table.FindBysno(1))
        Assert.Null(table.FindBysno(1))
        ' Removing sno 1 shifts Bo Park from index 1 to index 0.
        Assert.Equal("Bo Park", table(0).fullName)
    End Sub

    <Fact>
    Public Sub EnforcesTheTableRules()
        Dim table As BirthDayInfoDataSet.BirthDayInfoDataTable = TwoRows().BirthDayInfo
        ' The sno 3 key is unused, so only the 21-character name breaks a rule here, namely the
        ' column's length limit; the next add breaks only the unique sno key.
        Assert.Throws(Of ArgumentException)(Sub() table.AddBirthDayInfoRow(3, New String("x"c, 21), Date.Today, Nothing, Nothing))
        Assert.Throws(Of ConstraintException)(Sub() table.AddBirthDayInfoRow(1, "Cy", Date.Today, Nothing, Nothing))
        Dim row As BirthDayInfoDataSet.BirthDayInfoRow = table.FindBysno(2)
        ' Reading a null column through its typed property throws, so callers test Is...Null
        ' first, as Program does.
        Assert.Throws(Of StrongTypingException)(Function() row.mobileNumber)
        Assert.True(row.IsmobileNumberNull())
        Assert.True(row.IsnotesNull())
        Dim first As BirthDayInfoDataSet.BirthDayInfoRow = table.FindBysno(1)
        first.SetnotesNull()
        Assert.True(first.IsnotesNull())
        Assert.Throws(Of StrongTypingException)(Function() first.notes)
        ' Neither failed add left a row behind.
        Assert.Equal(2, table.Count)
    End Sub

    <Fact>
    Public Sub TellsOfRowChanges()
        Dim table As New BirthDayInfoDataSet.BirthDayInfoDataTable
        Dim seen As New List(Of String)
        AddHandler table.BirthDayInfoRowChanging, Sub(s, e) seen.Add("changing " & e.Action.ToString() & " " & e.Row.fullName)
        AddHandler table.BirthDayInfoRowChanged, Sub(s, e) seen.Add("changed " & e.Action.ToString())
        AddHandler table.BirthDayInfoRowDeleting, Sub(s, e) seen.Add("deleting " & e.Row.sno)
        AddHandler table.BirthDayInfoRowDeleted, Sub(s, e) seen.Add("deleted " & e.Action.ToString())
        Dim row As BirthDayInfoDataSet.BirthDayInfoRow = table.AddBirthDayInfoRow(7, "Ann Lee", #3/4/1990#, Nothing, Nothing)
        row.Delete()
        ' Each "-ing" event fires before its "-ed" event, and the Deleting handler can still read
        ' the row's sno.
        Assert.Equal({"changing Add Ann Lee", "changed Add", "deleting 7", "deleted Delete"}, seen)
    End Sub

    <Fact>
    Public Sub CopiesAndExchangesTheListAsXml()
        Dim ds As BirthDayInfoDataSet = TwoRows()
        ' Clone copies the schema but no rows, so sno 1 can be added to the copy without clashing.
        Dim copy As BirthDayInfoDataSet = CType(ds.Clone(), BirthDayInfoDataSet)
        Assert.Equal(0, copy.BirthDayInfo.Count)
        Assert.Equal("Cy", copy.BirthDayInfo.AddBirthDayInfoRow(1, "Cy", Date.Today, Nothing, Nothing).fullName)

        ' The round trip keeps values and keeps null columns null, as the mobile-number check
        ' shows.
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(BirthDayInfoDataSet))
        Dim text As New IO.StringWriter
        serializer.Serialize(text, ds)
        Dim back As BirthDayInfoDataSet = CType(serializer.Deserialize(New IO.StringReader(text.ToString())), BirthDayInfoDataSet)
        Assert.Equal(2, back.BirthDayInfo.Count)
        Assert.Equal("likes tulips", back.BirthDayInfo.FindBysno(1).notes)
        Assert.Equal(#12/31/1985#, back.BirthDayInfo.FindBysno(2).dateOfBirth)
        Assert.True(back.BirthDayInfo.FindBysno(2).IsmobileNumberNull())
    End Sub

    <Fact>
    Public Sub TellsNeitherDesignTimeNorDeviceRunTimeOnThisRuntime()
        Assert.False(BirthDayInfoDataSetUtil.DesignerUtil.IsDesignTime())
        Assert.False(BirthDayInfoDataSetUtil.DesignerUtil.IsRunTime())
    End Sub

End Class
