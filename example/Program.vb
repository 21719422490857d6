' Stores the birthday given on the command line, if any, then lists all stored birthdays:
'   dotnet run --project example -- "Ann Lee" 1990-03-04 [mobile number] [notes]
Module Program

    Sub Main(args As String())
        Dim adapter As New BirthDayInfoTableAdapter
        If args.Length = 1 Then
            Console.WriteLine("usage: name date-of-birth [mobile-number] [notes]")
            Return
        End If
        If args.Length >= 2 Then
            adapter.Insert(args(0), Date.Parse(args(1), Globalization.CultureInfo.InvariantCulture),
                           If(args.Length > 2, args(2), Nothing), If(args.Length > 3, args(3), Nothing))
        End If
        Dim birthdays As New BirthDayInfoDataSet
        adapter.Fill(birthdays.BirthDayInfo)
        For Each row As BirthDayInfoDataSet.BirthDayInfoRow In birthdays.BirthDayInfo
            Console.WriteLine("{0}  {1}  {2:yyyy-MM-dd}  {3}  {4}", row.sno, row.fullName, row.dateOfBirth,
                              If(row.IsmobileNumberNull(), "", row.mobileNumber), If(row.IsnotesNull(), "", row.notes))
        Next
    End Sub

End Module
