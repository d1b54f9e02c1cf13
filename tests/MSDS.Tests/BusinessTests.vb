Imports MSDS.Business

''' <summary>The business classes as the pages call them, on a database made from the shipped schema.</summary>
Public Class BusinessTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this constructor runs before
    ''' every test. Each test then works against the database this call prepares.
    ''' </summary>
    Public Sub New()
        TestDatabase.EnsureCreated()
    End Sub

    ''' <summary>A key of this run's own.</summary>
    Private Shared Function K(ByVal name As String) As String
        ' Every product number a test makes goes through here, so rows from separate runs sharing
        ' the database do not collide. The tests never delete their own rows. For example,
        ' K("NR-1") gives Run followed by "-NR-1".
        Return Run & "-" & name
    End Function

    ''' <summary>A sheet through the 70-argument NewRecord, with the named values and the rest empty.</summary>
    Private Shared Function NewSheet(ByVal values As Dictionary(Of String, String)) As BaseClasses.Data.KeyValue
        ' GetMethod finds NewRecord by name alone, which only works while the table has one
        ' NewRecord.
        Dim m = GetType(MaterialSafetyDataSheetTable).GetMethod("NewRecord")
        ' Each parameter name loses "Value" to find its key, so a parameter ProductNumberValue
        ' takes values("ProductNumber"). Parameters with no key get Nothing.
        Dim args = m.GetParameters().Select(Function(p) CObj(If(values.ContainsKey(p.Name.Replace("Value", "")), values(p.Name.Replace("Value", "")), Nothing))).ToArray()
        ' Invoke wraps any exception NewRecord throws in a TargetInvocationException, which the
        ' duplicate-key test relies on.
        Return CType(m.Invoke(MaterialSafetyDataSheetTable.Instance, args), BaseClasses.Data.KeyValue)
    End Function

    ''' <summary>
    ''' The default category "2" is the one the tree test reads as "Acids", and it is the 2 the
    ''' export test expects after the product name.
    ''' </summary>
    Private Shared Function Sheet(ByVal number As String, ByVal name As String, Optional ByVal category As String = "2") As BaseClasses.Data.KeyValue
        Return NewSheet(New Dictionary(Of String, String) From {{"ProductNumber", number}, {"ProductName", name}, {"CategoryID", category}})
    End Function

    <Fact> Public Sub NewRecordThenGetRecordByKey()
        Dim key = NewSheet(New Dictionary(Of String, String) From {
            {"ProductNumber", K("NR-1")}, {"ProductName", "Acetone"}, {"CategoryID", "1"}, {"DateofMSDS", "2024-03-05"},
            {"Health", "2"}, {"VentilationMechanical", "true"}, {"FirstAidMeasures", "Rinse with water."}})
        ' The key of a single-column table prints as just the product number.
        Assert.Equal(K("NR-1"), key.ToString())

        Dim rec As MaterialSafetyDataSheetRecord = MaterialSafetyDataSheetTable.Instance.GetRecord(key.ToString(), False)
        Assert.Equal("Acetone", rec.ProductName)
        Assert.Equal(1, rec.CategoryID)
        Assert.Equal(New DateTime(2024, 3, 5), rec.DateofMSDS)
        Assert.Equal(CShort(2), rec.Health)
        Assert.True(rec.VentilationMechanical)
        ' A boolean never given a value reads as False, but its column value stays null, as the
        ' next line checks.
        Assert.False(rec.VentilationLocalExhaust)
        Assert.True(rec.GetVentilationLocalExhaustValue().IsNull)
        Assert.Equal("Rinse with water.", rec.FirstAidMeasures)
        ' A key with no row gives Nothing rather than an exception.
        Assert.Null(MaterialSafetyDataSheetTable.Instance.GetRecord(K("NR-none"), False))
    End Sub

    <Fact> Public Sub ChangedRecordIsSavedAndReadOnlyRecordIsNot()
        Sheet(K("SV-1"), "Before")
        ' True asks for a record that can be saved; the False record below refuses Save with an
        ' InvalidOperationException.
        Dim rec = MaterialSafetyDataSheetTable.Instance.GetRecord(K("SV-1"), True)
        rec.ProductName = "After"
        rec.Save()
        Assert.Equal("After", MaterialSafetyDataSheetTable.GetRecord("ProductNumber = '" & K("SV-1") & "'").ProductName)

        Dim readOnlyRec = MaterialSafetyDataSheetTable.Instance.GetRecord(K("SV-1"), False)
        Assert.Throws(Of InvalidOperationException)(Sub() readOnlyRec.Save())
    End Sub

    <Fact> Public Sub GetRecordsWithWhereOrderAndPage()
        ' The rows go in as C, A, B, D, so only the sort order can produce the order checked
        ' below.
        For Each n In {"C", "A", "B", "D"}
            Sheet(K("GR-") & n, "Paged " & n)
        Next
        Sheet(K("GX-1"), "Other")
        Dim order As New BaseClasses.Data.SqlBuilderSortOrder()
        order.Add(MaterialSafetyDataSheetTable.Instance.ProductNameColumn, False)

        Dim all = MaterialSafetyDataSheetTable.GetRecords("ProductNumber LIKE '" & K("GR-%") & "'", order)
        ' Sorting descending by name gives D, C, B, A.
        Assert.Equal({"Paged D", "Paged C", "Paged B", "Paged A"}, all.Select(Function(r) r.ProductName).ToArray())
        ' Page index 1 with page size 3 skips D, C and B, leaving only A, so page indexes start at
        ' 0.
        Dim page1 = MaterialSafetyDataSheetTable.GetRecords("ProductNumber LIKE '" & K("GR-%") & "'", order, 1, 3)
        Assert.Equal({"Paged A"}, page1.Select(Function(r) r.ProductName).ToArray())
        Assert.Equal(4L, MaterialSafetyDataSheetTable.GetRecordCount("ProductNumber LIKE '" & K("GR-%") & "'"))
        ' An empty where counts every row, which includes at least the five added above.
        Assert.True(MaterialSafetyDataSheetTable.GetRecordCount("") >= 5)
    End Sub

    <Fact> Public Sub GetRecordByWhereGivesFirstOrNothing()
        Sheet(K("GW-1"), K("Where one"))
        Assert.Equal(K("GW-1"), MaterialSafetyDataSheetTable.GetRecord("ProductName = '" & K("Where one") & "'").ProductNumber)
        Assert.Null(MaterialSafetyDataSheetTable.GetRecord("ProductName = 'nobody'"))
    End Sub

    ''' <summary>
    ''' The 70 columns match the 70 arguments of NewRecord.
    ''' </summary>
    <Fact> Public Sub GetDataTableHoldsTheColumnsAndRows()
        Sheet(K("DT-1"), "Table one", "3")
        Dim dt = MaterialSafetyDataSheetTable.GetDataTable("ProductNumber = '" & K("DT-1") & "'")
        Assert.Equal(70, dt.Columns.Count)
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("Table one", dt.Rows(0)("ProductName"))
        ' CategoryID comes out of the data table as a Long, so the expected value must be 3L, not
        ' 3.
        Assert.Equal(3L, dt.Rows(0)("CategoryID"))
    End Sub

    <Fact> Public Sub ExportGivesCsvWithHeaderRow()
        ' The name Comma, "quoted" holds a comma and quotes. The next lines expect CSV to wrap it
        ' in quotes and double the inner ones.
        Sheet(K("EX-1"), "Comma, ""quoted""")
        Dim lines = MaterialSafetyDataSheetTable.Export("ProductNumber = '" & K("EX-1") & "'").Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(2, lines.Length)
        Assert.StartsWith("ProductNumber,ProductName,CategoryID,DateofMSDS", lines(0))
        Assert.StartsWith(K("EX-1") & ",""Comma, """"quoted"""""",2,", lines(1))
    End Sub

    <Fact> Public Sub DeleteRecordsDeletesWhatTheWhereSelectsAndNothingForBlank()
        Sheet(K("DL-1"), "Delete me")
        Sheet(K("DL-2"), "Keep me")
        Dim before = MaterialSafetyDataSheetTable.GetRecordCount(Nothing)
        ' A where of only spaces deletes nothing rather than every row.
        MaterialSafetyDataSheetTable.DeleteRecords("  ")
        Assert.Equal(before, MaterialSafetyDataSheetTable.GetRecordCount(Nothing))
        MaterialSafetyDataSheetTable.DeleteRecords("ProductNumber = '" & K("DL-1") & "'")
        Assert.Null(MaterialSafetyDataSheetTable.GetRecord("ProductNumber = '" & K("DL-1") & "'"))
        Assert.NotNull(MaterialSafetyDataSheetTable.GetRecord("ProductNumber = '" & K("DL-2") & "'"))
    End Sub

    <Fact> Public Sub IngredientIsFoundByItsTwoColumnKey()
        Sheet(K("IN-1"), "Mixture")
        Dim t = MaterialSafetyDataSheetIngredientTable.Instance
        ' The key of an ingredient is its product number plus its CAS number. "true", "false" and
        ' Nothing fill the flag columns.
        Dim k1 = t.NewRecord(K("IN-1"), "64-17-5", "Ethanol", "40", Nothing, Nothing, Nothing, "true", Nothing, "false")
        t.NewRecord(K("IN-1"), "67-64-1", "Acetone", "60", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        Dim rec = t.GetRecord(k1, False)
        Assert.Equal("Ethanol", rec.IngredientName)
        Assert.True(rec.Sara313)
        Assert.False(rec.OzoneDepletingChemical)
        ' A two-part key built element by element prints to the text that GetRecord accepts.
        Dim k2 As New BaseClasses.Data.KeyValue()
        k2.AddElement("ProductNumber", K("IN-1"))
        k2.AddElement("IngredientCASNo", "67-64-1")
        Assert.Equal("Acetone", t.GetRecord(k2.ToString(), False).IngredientName)
        ' Passing only the product number, one part of the two-column key, throws an
        ' ArgumentException.
        Assert.Throws(Of ArgumentException)(Sub() t.GetRecord(K("IN-1"), False))
        Assert.Equal(2L, MaterialSafetyDataSheetIngredientTable.GetRecordCount("ProductNumber = '" & K("IN-1") & "'"))
    End Sub

    <Fact> Public Sub SaveStoresAFractionAsTheWholeNumberReadBackAndRefusesANumberOutsideTheIntRange()
        Dim rec = CType(MaterialSafetyDataSheetTable.Instance.CreateRecord(), MaterialSafetyDataSheetRecord)
        rec.ProductNumber = K("OV-1")
        ' 10000000000 lies beyond the Int32 range (largest 2147483647), so Save throws. The next
        ' line confirms no row was written.
        rec.SetHealthFieldValue(10000000000L)
        Assert.Throws(Of OverflowException)(Sub() rec.Save())
        Assert.Null(MaterialSafetyDataSheetTable.Instance.GetRecord(K("OV-1"), False))

        ' The setter takes the fraction 2.5. The where below finds the row only with Health = 2,
        ' and the record reads back as 2.
        rec.SetHealthFieldValue(2.5)
        rec.Save()
        Dim where As String = "ProductNumber = '" & K("OV-1") & "' AND Health = 2"
        Assert.Equal(1L, MaterialSafetyDataSheetTable.GetRecordCount(where))
        Dim stored = MaterialSafetyDataSheetTable.Instance.GetRecord(K("OV-1"), True)
        Assert.Equal(CShort(2), stored.Health)
        ' The failed save must leave the stored row as it was: Health still 2 and CategoryID still
        ' null, since it was never set.
        stored.SetCategoryIDFieldValue(10000000000L)
        Assert.Throws(Of OverflowException)(Sub() stored.Save())
        Assert.Equal(1L, MaterialSafetyDataSheetTable.GetRecordCount(where & " AND CategoryID IS NULL"))
    End Sub

    <Fact> Public Sub CategoriesAreInTheTree()
        Dim cats = MSDSTreeTable.GetRecords(Nothing)
        Assert.True(cats.Length >= 3)
        Assert.Equal("Acids", MSDSTreeTable.Instance.GetRecord("2", False).Category)
        Assert.Equal("ID", MSDSTreeTable.ID0Name)
    End Sub

    <Fact> Public Sub SetStringRefusesTextOfTheWrongTypeAndCreateRefusesASecondKey()
        Dim rec = MaterialSafetyDataSheetTable.Instance.CreateRecord()
        ' Unlike SetHealthFieldValue(2.5) above, SetString refuses text that is not a whole number
        ' for Health, so "2.5" throws a FormatException too.
        Assert.Throws(Of FormatException)(Sub() rec.SetString("abc", MaterialSafetyDataSheetTable.Instance.HealthColumn))
        Assert.Throws(Of FormatException)(Sub() rec.SetString("2.5", MaterialSafetyDataSheetTable.Instance.HealthColumn))
        Assert.Throws(Of FormatException)(Sub() rec.SetString("not a date", MaterialSafetyDataSheetTable.Instance.DateofMSDSColumn))

        Sheet(K("DK-1"), "First")
        ' Sheet calls NewRecord through Invoke, so the InvalidOperationException for the repeated
        ' key arrives as the inner exception of a TargetInvocationException.
        Dim ex = Assert.Throws(Of System.Reflection.TargetInvocationException)(Sub() Sheet(K("DK-1"), "Second"))
        Assert.IsType(Of InvalidOperationException)(ex.InnerException)
        ' The refused second insert leaves the first row's name unchanged.
        Assert.Equal("First", MaterialSafetyDataSheetTable.GetRecord("ProductNumber = '" & K("DK-1") & "'").ProductName)
    End Sub
End Class
