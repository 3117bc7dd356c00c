' The rules the jobs rest on: keys, required keys, text length and null fields.
Public Class RuleTests

    <Fact>
    Public Sub ASecondRowWithAKeyAlreadyThereIsRefused()
        Dim ds = JobTests.Filled()
        ' Each table's key refuses a second row with an existing key; for tbin_out this means a
        ' customer already checked in cannot get a second visit row.
        Assert.Throws(Of ConstraintException)(Sub() ds.tbcustomer.AddtbcustomerRow("C1", "", "", "", "", "", "", "", #1/1/2026#, #1/1/2026#, #1/1/2026#, ""))
        Assert.Throws(Of ConstraintException)(Sub() ds.tbemp.AddtbempRow("E1", "", "", "", "", "", "", #1/1/2026#, #1/1/2026#, ""))
        Assert.Throws(Of ConstraintException)(Sub() ds.tbin_out.Addtbin_outRow("C1", "", "", "", ""))
        Assert.Throws(Of ConstraintException)(Sub() ds.tbproduct.AddtbproductRow("P1", "", 1, 1))
        Assert.Throws(Of ConstraintException)(Sub() ds.tbbill.AddtbbillRow("B1", "", "", "", "", "", ""))
        ' Every count stays at one, so a refused Add leaves nothing behind.
        Assert.Equal({1, 1, 1, 1, 1}, {ds.tbcustomer.Count, ds.tbemp.Count, ds.tbin_out.Count, ds.tbproduct.Count, ds.tbbill.Count})
    End Sub

    <Fact>
    Public Sub ARowWithoutItsKeyIsRefused()
        Dim ds As New fitnessDataSet()
        ' Even on an empty dataset, where no duplicate is possible, a Nothing key is refused.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.tbcustomer.AddtbcustomerRow(Nothing, "", "", "", "", "", "", "", #1/1/2026#, #1/1/2026#, #1/1/2026#, ""))
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.tbemp.AddtbempRow(Nothing, "", "", "", "", "", "", #1/1/2026#, #1/1/2026#, ""))
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.tbin_out.Addtbin_outRow(Nothing, "", "", "", ""))
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.tbproduct.AddtbproductRow(Nothing, "", 1, 1))
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.tbbill.AddtbbillRow(Nothing, "", "", "", "", "", ""))
    End Sub

    <Fact>
    Public Sub TextOverTwoHundredFiftyFiveCharactersIsRefused()
        Dim ds = JobTests.Filled()
        Dim m = ds.tbcustomer.FindBycustomer_id("C1")
        ' 255 characters is accepted and one more raises ArgumentException, for the text column
        ' tested on each table below.
        m.address = New String("a"c, 255)
        Assert.Throws(Of ArgumentException)(Sub() m.address = New String("a"c, 256))
        Assert.Throws(Of ArgumentException)(Sub() ds.tbemp.FindByemp_id("E1").emp_email = New String("a"c, 256))
        ' timeout is limited too, even though it starts out null.
        Assert.Throws(Of ArgumentException)(Sub() ds.tbin_out.FindBycustomer_id("C1").timeout = New String("a"c, 256))
        Assert.Throws(Of ArgumentException)(Sub() ds.tbproduct.FindByproduct_id("P1").product_name = New String("a"c, 256))
        Assert.Throws(Of ArgumentException)(Sub() ds.tbbill.FindBybillno("B1").totalprice = New String("a"c, 256))
        ' The refused write leaves the earlier 255-character value in place.
        Assert.Equal(255, m.address.Length)
    End Sub

    <Fact>
    Public Sub ANullFieldThrowsOnReadAndIsSetAndSeenThroughItsOwnCalls()
        Dim ds = JobTests.Filled()
        Dim m = ds.tbcustomer.FindBycustomer_id("C1")
        Assert.False(m.IsexpdateNull())
        ' Set…Null marks only that one field null, which is why birthday still reads as not null.
        m.SetexpdateNull()
        m.SetemailNull()
        Assert.True(m.IsexpdateNull())
        Assert.True(m.IsemailNull())
        Assert.False(m.IsbirthdayNull())
        ' Reading a null field through its typed property throws StrongTypingException, whose
        ' message quotes the column name; Is…Null is the way to test first.
        Dim thrown = Assert.Throws(Of StrongTypingException)(Function() m.expdate)
        Assert.Contains("'expdate'", thrown.Message)
        Assert.Throws(Of StrongTypingException)(Function() m.email)

        Dim e = ds.tbemp.FindByemp_id("E1")
        e.Setemp_birthdayNull()
        Assert.True(e.Isemp_birthdayNull())
        Assert.Throws(Of StrongTypingException)(Function() e.emp_birthday)
        Dim visit = ds.tbin_out.FindBycustomer_id("C1")
        ' timeout needs no Set call here because Filled passed Nothing for it.
        Assert.Throws(Of StrongTypingException)(Function() visit.timeout)
        Dim p = ds.tbproduct.FindByproduct_id("P1")
        ' Numeric and text columns take nulls the same way as dates.
        p.Setproduct_numNull()
        Assert.True(p.Isproduct_numNull())
        Assert.Throws(Of StrongTypingException)(Function() p.product_num)
        Dim b = ds.tbbill.FindBybillno("B1")
        b.SettotalpriceNull()
        Assert.True(b.IstotalpriceNull())
        Assert.Throws(Of StrongTypingException)(Function() b.totalprice)
    End Sub
End Class
