' One test for each job the typed dataset offers.
Public Class JobTests

    ' A dataset with one row in each of the five tables, added through the typed Add…Row calls.
    Friend Shared Function Filled() As fitnessDataSet
        Dim ds As New fitnessDataSet()
        ' VB date literals are month/day/year, so #1/5/2026# is 5 January and #2/5/2026# is 5
        ' February; AssertFilled checks expdate against the same literal.
        ds.tbcustomer.AddtbcustomerRow("C1", "monthly", "Anna", "Berg", "Ann", "1 Main St", "0811", "anna@mail", #1/5/2026#, #2/5/2026#, #3/14/1990#, "F")
        ds.tbemp.AddtbempRow("E1", "Tom", "Lee", "Tommy", "2 Side St", "0822", "tom@mail", #6/1/2025#, #7/20/1988#, "M")
        ' Nothing as the last argument leaves timeout null, the open-visit state that the check-in
        ' test and AssertFilled rely on.
        ds.tbin_out.Addtbin_outRow("C1", "Anna", "Berg", "08:00", Nothing)
        ds.tbproduct.AddtbproductRow("P1", "Protein bar", 40, 35)
        ' Quantity and total go in as strings ("2", "70"), so the tests compare them as text, not
        ' numbers.
        ds.tbbill.AddtbbillRow("B1", "C1", "2026-01-05 09:00", "P1", "Protein bar", "2", "70")
        Return ds
    End Function

    <Fact>
    Public Sub NewDataSetHoldsFiveTablesKeyedOnTheirIds()
        Dim ds As New fitnessDataSet()
        Dim expected = {ds.tbcustomer, ds.tbemp, ds.tbin_out, ds.tbproduct, ds.tbbill}
        Dim keys = {"customer_id", "emp_id", "customer_id", "product_id", "billno"}
        Assert.Equal(5, ds.Tables.Count)
        For i = 0 To 4
            ' Assert.Same by index checks two things: each typed property returns the very table
            ' held in the collection, and the tables sit in this order.
            Assert.Same(expected(i), ds.Tables(i))
            ' Assert.Single fails unless the key has exactly one column; tbin_out is keyed on
            ' customer_id, so it holds at most one visit row per customer.
            Assert.Equal(keys(i), Assert.Single(expected(i).PrimaryKey).ColumnName)
        Next
        Assert.Equal({"tbcustomer", "tbemp", "tbin_out", "tbproduct", "tbbill"}, expected.Select(Function(t) t.TableName))
    End Sub

    <Fact>
    Public Sub MembersAreAddedFoundAndRemoved()
        Dim ds = Filled()
        Dim m = ds.tbcustomer.FindBycustomer_id("C1")
        Assert.Equal({"C1", "monthly", "Anna", "Berg", "Ann", "1 Main St", "0811", "anna@mail"},
                     {m.customer_id, m.customer_type, m.f_name, m.l_name, m.n_name, m.address, m.phone_num, m.email})
        Assert.Equal({#1/5/2026#, #2/5/2026#, #3/14/1990#}, {m.regisdate, m.expdate, m.birthday})
        Assert.Equal("F", m.sex)
        Assert.Null(ds.tbcustomer.FindBycustomer_id("C2"))
        ds.tbcustomer.RemovetbcustomerRow(m)
        ' After removal the lookup misses and Count is zero, so the row is gone from the table,
        ' not kept as a deleted row.
        Assert.Null(ds.tbcustomer.FindBycustomer_id("C1"))
        Assert.Equal(0, ds.tbcustomer.Count)
    End Sub

    <Fact>
    Public Sub EmployeesAreAddedAndFound()
        Dim e = Filled().tbemp.FindByemp_id("E1")
        Assert.Equal({"E1", "Tom", "Lee", "Tommy", "2 Side St", "0822", "tom@mail", "M"},
                     {e.emp_id, e.empf_name, e.empl_name, e.empn_name, e.empaddress, e.empphone_num, e.emp_email, e.emp_sex})
        Assert.Equal({#6/1/2025#, #7/20/1988#}, {e.emp_regisdate, e.emp_birthday})
    End Sub

    <Fact>
    Public Sub CheckInLeavesTimeOutOpenUntilCheckOut()
        Dim ds = Filled()
        Dim visit = ds.tbin_out.FindBycustomer_id("C1")
        Assert.Equal({"Anna", "Berg", "08:00"}, {visit.f_name, visit.l_name, visit.timein})
        Assert.True(visit.IstimeoutNull())
        ' The value is set through a second lookup, so the next check on visit passes only if Find
        ' hands back the same row object each time.
        ds.tbin_out.FindBycustomer_id("C1").timeout = "10:30"
        Assert.False(visit.IstimeoutNull())
        Assert.Equal("10:30", ds.tbin_out.FindBycustomer_id("C1").timeout)
    End Sub

    <Fact>
    Public Sub StockIsAddedFoundAndCounted()
        Dim ds = Filled()
        Dim p = ds.tbproduct.FindByproduct_id("P1")
        Assert.Equal("Protein bar", p.product_name)
        Assert.Equal(35, p.product_price)
        ' The Add call put 40 into product_num and 35 into product_price, so taking 3 leaves 37
        ' while the price stays 35.
        p.product_num -= 3
        Assert.Equal(37, ds.tbproduct.FindByproduct_id("P1").product_num)
    End Sub

    <Fact>
    Public Sub BillsAreAddedAndFound()
        Dim b = Filled().tbbill.FindBybillno("B1")
        Assert.Equal({"B1", "C1", "2026-01-05 09:00", "P1", "Protein bar", "2", "70"},
                     {b.billno, b.customer_id, b.datatime, b.product_id, b.product_name, b.product_num, b.totalprice})
    End Sub

    <Fact>
    Public Sub TypedRowEventsHandOnTheRowAndTheAction()
        Dim ds As New fitnessDataSet()
        Dim seen As New List(Of String)
        AddHandler ds.tbcustomer.tbcustomerRowChanging, Sub(s, e) seen.Add("changing " & e.Action.ToString() & " " & e.Row.customer_id)
        AddHandler ds.tbcustomer.tbcustomerRowChanged, Sub(s, e) seen.Add("changed " & e.Action.ToString() & " " & e.Row.customer_id)
        AddHandler ds.tbcustomer.tbcustomerRowDeleting, Sub(s, e) seen.Add("deleting " & e.Action.ToString() & " " & e.Row.customer_id)
        ' Fields of a row in the Deleted state cannot be read, so this handler logs RowState
        ' instead of customer_id.
        AddHandler ds.tbcustomer.tbcustomerRowDeleted, Sub(s, e) seen.Add("deleted " & e.Action.ToString() & " " & e.Row.RowState.ToString())
        Dim m = ds.tbcustomer.AddtbcustomerRow("C1", "", "", "", "", "", "", "", #1/1/2026#, #1/1/2026#, #1/1/2026#, "")
        ' Committing first makes Delete mark the row Deleted; a row still in the Added state would
        ' be dropped outright and show Detached instead.
        m.AcceptChanges()
        m.Delete()
        Assert.Equal({"changing Add C1", "changed Add C1", "changing Commit C1", "changed Commit C1", "deleting Delete C1", "deleted Delete Deleted"}, seen)

        ' The other four tables hand on their own typed rows too.
        Dim rows As New List(Of DataRow)
        ' One event per table is subscribed. The two Add calls fire the employee and visit events
        ' and the two Delete calls fire the product and bill events, each once, giving the
        ' four-row order asserted at the end.
        AddHandler ds.tbemp.tbempRowChanged, Sub(s, e) rows.Add(e.Row)
        AddHandler ds.tbin_out.tbin_outRowChanging, Sub(s, e) rows.Add(e.Row)
        AddHandler ds.tbproduct.tbproductRowDeleting, Sub(s, e) rows.Add(e.Row)
        AddHandler ds.tbbill.tbbillRowDeleted, Sub(s, e) rows.Add(e.Row)
        Dim emp = ds.tbemp.AddtbempRow("E1", "", "", "", "", "", "", #1/1/2026#, #1/1/2026#, "")
        Dim visit = ds.tbin_out.Addtbin_outRow("C1", "", "", "", "")
        Dim p = ds.tbproduct.AddtbproductRow("P1", "", 1, 1)
        p.Delete()
        Dim b = ds.tbbill.AddtbbillRow("B1", "", "", "", "", "", "")
        b.Delete()
        Assert.Equal(New DataRow() {emp, visit, p, b}, rows)
    End Sub

    <Fact>
    Public Sub CloneAndCopyAreTypedAndRemovingATableUnbindsIt()
        Dim ds = Filled()
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        ' Clone copies the schema and the SchemaSerializationMode but no rows, and its typed
        ' properties point at its own tables, so typed Add and Find work on it.
        Dim cln = CType(ds.Clone(), fitnessDataSet)
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, cln.SchemaSerializationMode)
        Assert.Same(cln.Tables("tbcustomer"), cln.tbcustomer)
        Assert.Same(cln.Tables("tbbill"), cln.tbbill)
        Assert.Equal(0, cln.tbcustomer.Count)
        cln.tbcustomer.AddtbcustomerRow("C9", "", "", "", "", "", "", "", #1/1/2026#, #1/1/2026#, #1/1/2026#, "")
        Assert.NotNull(cln.tbcustomer.FindBycustomer_id("C9"))

        ' Copy brings the rows along as well, so the lookups find the values from Filled.
        Dim cpy = CType(ds.Copy(), fitnessDataSet)
        Assert.Equal("Anna", cpy.tbcustomer.FindBycustomer_id("C1").f_name)
        Assert.Equal(40, cpy.tbproduct.FindByproduct_id("P1").product_num)
        Assert.Same(cpy.Tables("tbemp"), cpy.tbemp)

        cpy.Tables.Remove("tbbill")
        ' Removing a table through the collection makes its typed property return Nothing while
        ' the other properties stay bound.
        Assert.Null(cpy.tbbill)
        Assert.Same(cpy.Tables("tbin_out"), cpy.tbin_out)
    End Sub

    Private Shared Sub AssertFilled(ds As fitnessDataSet)
        ' One field per table is checked, including that the null timeout survives, so each
        ' round-trip test sees whether both rows and nulls were kept.
        Assert.Equal("Anna", ds.tbcustomer.FindBycustomer_id("C1").f_name)
        Assert.Equal(#2/5/2026#, ds.tbcustomer.FindBycustomer_id("C1").expdate)
        Assert.Equal("Tom", ds.tbemp.FindByemp_id("E1").empf_name)
        Assert.True(ds.tbin_out.FindBycustomer_id("C1").IstimeoutNull())
        Assert.Equal(40, ds.tbproduct.FindByproduct_id("P1").product_num)
        Assert.Equal("70", ds.tbbill.FindBybillno("B1").totalprice)
    End Sub

    <Fact>
    Public Sub WriteXmlIsReadBackIntoANewDataSet()
        Dim text As New StringWriter()
        ' No schema is written, so ReadXml depends on the new dataset's own columns to turn the
        ' text back into typed values such as the expdate Date.
        Filled().WriteXml(text)
        Dim back As New fitnessDataSet()
        back.ReadXml(New StringReader(text.ToString()))
        AssertFilled(back)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripKeepsTheRows(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' Both schema modes must bring back the rows and leave the typed properties bound to the
        ' deserialized tables.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(fitnessDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), fitnessDataSet)
        AssertFilled(back)
        Assert.Same(back.Tables("tbcustomer"), back.tbcustomer)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripKeepsTheRows(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' The stream is rewound after writing; otherwise Deserialize would start at the end and
        ' find nothing to read.
        stream.Position = 0
        Dim back = CType(formatter.Deserialize(stream), fitnessDataSet)
        AssertFilled(back)
        Assert.Same(back.Tables("tbbill"), back.tbbill)
        ' Removing a table after binary deserialization still unbinds its typed property, as it
        ' does on a Copy.
        back.Tables.Remove("tbemp")
        Assert.Null(back.tbemp)
    End Sub

    <Fact>
    Public Sub TypedSchemasAreAddedToASchemaSetOnce()
        Dim providers As New List(Of Func(Of XmlSchemaSet, XmlSchemaComplexType)) From {
            AddressOf fitnessDataSet.GetTypedDataSetSchema,
            AddressOf fitnessDataSet.tbcustomerDataTable.GetTypedTableSchema,
            AddressOf fitnessDataSet.tbempDataTable.GetTypedTableSchema,
            AddressOf fitnessDataSet.tbin_outDataTable.GetTypedTableSchema,
            AddressOf fitnessDataSet.tbproductDataTable.GetTypedTableSchema,
            AddressOf fitnessDataSet.tbbillDataTable.GetTypedTableSchema}
        For Each provide In providers
            Dim xs As New XmlSchemaSet()
            ' Each provider is called twice on the same set; the schema for the dataset namespace
            ' is added only once, so the count stays at one.
            provide(xs)
            Assert.True(xs.Contains("http://tempuri.org/fitnessDataSet.xsd"))
            provide(xs)
            Assert.Equal(1, xs.Count)
        Next
        Dim both As New XmlSchemaSet()
        Dim type = fitnessDataSet.tbbillDataTable.GetTypedTableSchema(both)
        ' Adding a table schema and then the dataset schema still leaves a single entry, and the
        ' returned table type carries a fixed tableTypeName naming its typed table class.
        fitnessDataSet.GetTypedDataSetSchema(both)
        Assert.Equal(1, both.Count)
        Assert.Equal("tbbillDataTable", type.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName").FixedValue)
    End Sub

    <Fact>
    Public Sub ConnectionStringSettingGivesTheAccessDatabase()
        ' |DataDirectory| is a placeholder that ADO.NET replaces with the application's data
        ' directory when the connection string is used.
        Assert.Equal("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\fitness.accdb", My.Settings.fitnessConnectionString)
    End Sub
End Class
