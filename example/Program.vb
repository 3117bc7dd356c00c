' The library's example: fills a fitnessDataSet, finds a member and prints the data as XML.
Module Program
    Sub Main()
        Dim ds As New fitnessDataSet()
        ds.tbcustomer.AddtbcustomerRow("C001", "monthly", "Anna", "Berg", "Ann", "1 Main Street", "0812345678", "anna@example.com",
                                       #1/5/2026#, #2/5/2026#, #3/14/1990#, "F")
        ds.tbemp.AddtbempRow("E001", "Tom", "Lee", "Tommy", "2 Side Street", "0898765432", "tom@example.com", #6/1/2025#, #7/20/1988#, "M")
        ' Passing Nothing as the last argument leaves timeout null, which is how an open visit
        ' (checked in, not yet out) is stored.
        ds.tbin_out.Addtbin_outRow("C001", "Anna", "Berg", "2026-01-05 08:00", Nothing)
        ds.tbproduct.AddtbproductRow("P001", "Protein bar", 40, 35)
        ds.tbbill.AddtbbillRow("B001", "C001", "2026-01-05 09:00", "P001", "Protein bar", "2", "70")

        ' FindBycustomer_id looks up by primary key and gives Nothing for an unknown id.
        Dim member As fitnessDataSet.tbcustomerRow = ds.tbcustomer.FindBycustomer_id("C001")
        ' VB date literals are month/day/year, so expdate #2/5/2026# prints as 2026-02-05.
        Console.WriteLine("Found member {0}: {1} {2} ({3}), expires {4:yyyy-MM-dd}",
                          member.customer_id, member.f_name, member.l_name, member.customer_type, member.expdate)
        ' WriteXml with only a writer emits the rows without the schema.
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
