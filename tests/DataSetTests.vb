' The typed data set and the table adapter that fills it from the sample database.
<Collection("Database")>
Public Class DataSetTests

    ''' <summary>
    ''' Two fills in a row return 15 each while the table still ends at 15 rows, so the adapter's
    ''' default clears the table before each fill rather than adding to it.
    ''' </summary>
    <Fact>
    Public Sub Fill_LoadsEveryProductThatHasASubcategoryOnce()
        Dim dataSet As New AdventureWorksDataSet()
        Dim adapter As New AdventureWorksDataSetTableAdapters.AdventureWorksDataSetTableAdapter()

        Assert.Equal(15, adapter.Fill(dataSet.AdventureWorksDataSetTable))
        Assert.Equal(15, adapter.Fill(dataSet.AdventureWorksDataSetTable))

        Dim table = dataSet.AdventureWorksDataSetTable
        Assert.Equal(15, table.Rows.Count)
        ' Single throws on zero or several matches, so this also proves the crankset is loaded
        ' exactly once.
        Dim crankset = table.Select("Product = 'HL Crankset'").Single()
        ' The item array is in column order: category, subcategory, product, list price. CObj
        ' makes the expected array an Object array so it compares element by element, with the
        ' price as a Decimal.
        Assert.Equal({"Components", "Cranksets", "HL Crankset", CObj(404.99D)}, crankset.ItemArray)
        ' The fill leaves this product out; going by the test name, it has no subcategory.
        Assert.Empty(table.Select("Product = 'Adjustable Race'"))
    End Sub

    <Fact>
    Public Sub Fill_KeepsTheRowsItHasWhenClearBeforeFillIsFalse()
        Dim dataSet As New AdventureWorksDataSet()
        Dim adapter As New AdventureWorksDataSetTableAdapters.AdventureWorksDataSetTableAdapter() With {.ClearBeforeFill = False}

        adapter.Fill(dataSet.AdventureWorksDataSetTable)
        adapter.Fill(dataSet.AdventureWorksDataSetTable)

        ' With ClearBeforeFill off, the second fill appends its rows instead of merging them into
        ' rows already there, so 15 + 15 = 30.
        Assert.Equal(30, dataSet.AdventureWorksDataSetTable.Rows.Count)
    End Sub

    <Fact>
    Public Sub Clone_KeepsItsOwnTypedTable()
        ' DataSet.Clone copies structure but no rows. The cast succeeds only if the clone is still
        ' the typed class.
        Dim clone = CType(New AdventureWorksDataSet().Clone(), AdventureWorksDataSet)

        Assert.IsType(Of AdventureWorksDataSetTable)(clone.AdventureWorksDataSetTable)
        ' The typed property must return the very table held in the Tables collection, not a
        ' separate instance.
        Assert.Same(clone.Tables("AdventureWorksDataSetTable"), clone.AdventureWorksDataSetTable)
    End Sub

    <Fact>
    Public Sub XmlSerializer_RoundTripsTheRowsIntoTheTypedTable()
        Dim dataSet As New AdventureWorksDataSet()
        ' Values go in column order, as in the item array checked below.
        dataSet.AdventureWorksDataSetTable.Rows.Add("Bikes", "Cargo Bikes", "Cargo-200 Black", 1899D)
        Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(AdventureWorksDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, dataSet)

        ' Deserializing must rebuild the typed table class, not a plain DataTable, for the
        ' assertions below to hold.
        Dim copy = CType(serializer.Deserialize(New StringReader(writer.ToString())), AdventureWorksDataSet)

        Assert.IsType(Of AdventureWorksDataSetTable)(copy.AdventureWorksDataSetTable)
        Assert.Equal({"Bikes", "Cargo Bikes", "Cargo-200 Black", CObj(1899D)}, copy.AdventureWorksDataSetTable.Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub SerializationConstructor_ReadsTheRowsIntoTheTypedTable()
        Dim dataSet As New AdventureWorksDataSet()
        dataSet.AdventureWorksDataSetTable.Rows.Add("Bikes", "Cargo Bikes", "Cargo-200 Black", 1899D)
        ' GetObjectData writes the data set into this info, which is then handed to the
        ' serialization constructor.
        Dim info As New System.Runtime.Serialization.SerializationInfo(GetType(AdventureWorksDataSet), New System.Runtime.Serialization.FormatterConverter())
        dataSet.GetObjectData(info, New System.Runtime.Serialization.StreamingContext())

        ' The (info, context) constructor is not public, so it is reached through reflection with
        ' NonPublic and Instance binding flags.
        Dim copy = CType(Activator.CreateInstance(GetType(AdventureWorksDataSet), System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, {info, New System.Runtime.Serialization.StreamingContext()}, Nothing), AdventureWorksDataSet)

        Assert.IsType(Of AdventureWorksDataSetTable)(copy.AdventureWorksDataSetTable)
        Assert.Equal({"Bikes", "Cargo Bikes", "Cargo-200 Black", CObj(1899D)}, copy.AdventureWorksDataSetTable.Rows(0).ItemArray)
    End Sub

End Class
