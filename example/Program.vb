' Adds a number to a phone list kept in an XML file and prints the list.
Module Program

    Function Main(args As String()) As Integer
        If args.Length < 4 Then
            Console.WriteLine("usage: Example.exe LIST.xml NUMBER GROUP NAME")
            Return 1
        End If
        Dim ds As New PhoneNrDataSet()
        If IO.File.Exists(args(0)) Then ds.ReadXml(args(0))

        Dim row = ds.PhoneNumber.NewPhoneNumberRow()
        row.PhoneNumber = args(1)
        row.Group = args(2)
        row.Name = args(3)
        ds.PhoneNumber.AddPhoneNumberRow(row)

        For Each row In ds.PhoneNumber
            Console.WriteLine("{0}  {1}  {2}  {3}", row.ID, row.PhoneNumber, row.Group, row.Name)
        Next
        ds.WriteXml(args(0), XmlWriteMode.WriteSchema)
        Return 0
    End Function

End Module
