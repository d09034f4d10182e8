''' <summary>
''' Checks the typed data set EsyPosDataSet through ADO.NET and XML serialization: the negative keys
''' it gives new rows, a round trip through WriteXml and ReadXml, the typed tables of a set made by
''' GetChanges, the order of the typed row events, and each typed table serialized on its own by
''' XmlSerializer together with the schema it exports. Each test builds its own set, so no state
''' passes between tests.
''' </summary>
Public Class EsyPosDataSetTests

    <Fact>
    Public Sub TypedRowsAreAddedAndCarriedThroughXml()
        Dim ds As New EsyPosDataSet()
        ' Barcode rows take no key argument; their auto_id is filled in by the table, which the
        ' first assertion below checks.
        Dim barcodes = {ds.Barcode.AddBarcodeRow("Tea", "111", "10", "Milk", "222", "20"),
                        ds.Barcode.AddBarcodeRow("Salt", "333", "5", "Rice", "444", "40")}
        ds.SalesReturn.AddSalesReturnRow(7, New Date(2026, 12, 1), "Tea", 2, 20, 31, 4, 10)
        Dim suppliers = {ds.tbl_supplier.Addtbl_supplierRow("Acme", "1 Main St", "555-0100", New Date(2026, 1, 2), "active", New Byte() {1, 2}),
                         ds.tbl_supplier.Addtbl_supplierRow("Bolt", "2 Main St", "555-0101", New Date(2026, 1, 3), "closed", New Byte() {3})}
        ds.ChartOfAccounts.AddChartOfAccountsRow(1, "Assets", 10, "Cash", 500, New Date(2026, 1, 1), "open")
        Dim transactions = {ds.tbl_Transaction.Addtbl_TransactionRow(New Date(2026, 12, 2), "Rent", "B-1", "R-1", 0, 300, "Cash"),
                            ds.tbl_Transaction.Addtbl_TransactionRow(New Date(2026, 12, 3), "Sale", "B-2", "R-2", 80, 0, "Cash")}

        ' The expected keys start at -1 and go down by one per row. The literal types matter: the
        ' values come back boxed as Object, so auto_id and supplier_id must be Long and ID
        ' Integer, because a boxed Long -1 does not equal a boxed Integer -1.
        Assert.Equal({-1L, -2L}, barcodes.Select(Function(r) r("auto_id")))
        Assert.Equal({-1L, -2L}, suppliers.Select(Function(r) r("supplier_id")))
        Assert.Equal({-1, -2}, transactions.Select(Function(r) r("ID")))

        Dim xml As New StringWriter()
        ds.WriteXml(xml)
        Dim copy As New EsyPosDataSet()
        copy.ReadXml(New StringReader(xml.ToString()))
        ' The copy is the same typed set, so every table of ds exists in it by name and the lookup
        ' cannot give Nothing; tables left without rows still compare their counts of zero.
        For Each table As DataTable In ds.Tables
            Dim copied As DataTable = copy.Tables(table.TableName)
            Assert.Equal(table.Rows.Count, copied.Rows.Count)
            For i = 0 To table.Rows.Count - 1
                ' IsType wants the exact row class, so ReadXml has to build the typed rows of each
                ' table rather than plain DataRows.
                Assert.IsType(table.Rows(i).GetType(), copied.Rows(i))
                ' ItemArray holds every column, keys included, so the negative keys, the dates and
                ' the supplier byte arrays must all come back from the XML text unchanged.
                Assert.Equal(table.Rows(i).ItemArray, copied.Rows(i).ItemArray)
            Next
        Next
    End Sub

    <Fact>
    Public Sub ChangesCopiedOutOfTheSetStandInItsTypedTables()
        Dim ds As New EsyPosDataSet()
        ds.SalesReturn.AddSalesReturnRow(7, New Date(2026, 12, 1), "Tea", 2, 20, 31, 4, 10)
        ' AcceptChanges marks the first row Unchanged, so GetChanges returns only the row added
        ' after it, the one with RETURN_ID 8.
        ds.AcceptChanges()
        ds.SalesReturn.AddSalesReturnRow(8, New Date(2026, 12, 2), "Rice", 1, 45, 32, 5, 45)

        Dim changes As EsyPosDataSet = ds.GetChanges()
        ' Same compares references: the typed SalesReturn property of the set made by GetChanges
        ' must point at the table inside its Tables collection, not at a separate empty table.
        Assert.Same(changes.Tables("SalesReturn"), changes.SalesReturn)
        ' Single throws unless exactly one row is in the changes, and the expected 8L means
        ' RETURN_ID holds Long values.
        Assert.Equal(8L, changes.SalesReturn.Single()(changes.SalesReturn.RETURN_IDColumn))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheirRowAndAction()
        Dim ds As New EsyPosDataSet()
        Dim seen As New List(Of Tuple(Of String, DataRow, DataRowAction))
        AddHandler ds.tbl_supplier.tbl_supplierRowChanging, Sub(s, e) seen.Add(Tuple.Create("Changing", CType(e.Row, DataRow), e.Action))
        AddHandler ds.tbl_supplier.tbl_supplierRowChanged, Sub(s, e) seen.Add(Tuple.Create("Changed", CType(e.Row, DataRow), e.Action))
        AddHandler ds.tbl_supplier.tbl_supplierRowDeleting, Sub(s, e) seen.Add(Tuple.Create("Deleting", CType(e.Row, DataRow), e.Action))
        AddHandler ds.tbl_supplier.tbl_supplierRowDeleted, Sub(s, e) seen.Add(Tuple.Create("Deleted", CType(e.Row, DataRow), e.Action))
        AddHandler ds.tbl_Transaction.tbl_TransactionRowChanging, Sub(s, e) seen.Add(Tuple.Create("Changing", CType(e.Row, DataRow), e.Action))
        AddHandler ds.tbl_Transaction.tbl_TransactionRowChanged, Sub(s, e) seen.Add(Tuple.Create("Changed", CType(e.Row, DataRow), e.Action))
        AddHandler ds.tbl_Transaction.tbl_TransactionRowDeleting, Sub(s, e) seen.Add(Tuple.Create("Deleting", CType(e.Row, DataRow), e.Action))
        AddHandler ds.tbl_Transaction.tbl_TransactionRowDeleted, Sub(s, e) seen.Add(Tuple.Create("Deleted", CType(e.Row, DataRow), e.Action))
        AddHandler ds.ChartOfAccounts.ChartOfAccountsRowChanging, Sub(s, e) seen.Add(Tuple.Create("Changing", CType(e.Row, DataRow), e.Action))
        AddHandler ds.ChartOfAccounts.ChartOfAccountsRowChanged, Sub(s, e) seen.Add(Tuple.Create("Changed", CType(e.Row, DataRow), e.Action))
        AddHandler ds.ChartOfAccounts.ChartOfAccountsRowDeleting, Sub(s, e) seen.Add(Tuple.Create("Deleting", CType(e.Row, DataRow), e.Action))
        AddHandler ds.ChartOfAccounts.ChartOfAccountsRowDeleted, Sub(s, e) seen.Add(Tuple.Create("Deleted", CType(e.Row, DataRow), e.Action))

        ' Each row is added and removed before the next one is made, so the events arrive four per
        ' row, in the same order the expected list repeats for each row.
        Dim supplier = ds.tbl_supplier.Addtbl_supplierRow("Acme", "1 Main St", "555-0100", New Date(2026, 1, 2), "active", Nothing)
        ds.tbl_supplier.Removetbl_supplierRow(supplier)
        Dim transaction = ds.tbl_Transaction.Addtbl_TransactionRow(New Date(2026, 12, 2), "Rent", "B-1", "R-1", 0, 300, "Cash")
        ds.tbl_Transaction.Removetbl_TransactionRow(transaction)
        Dim account = ds.ChartOfAccounts.AddChartOfAccountsRow(1, "Assets", 10, "Cash", 500, New Date(2026, 1, 1), "open")
        ds.ChartOfAccounts.RemoveChartOfAccountsRow(account)

        Dim expected As New List(Of Tuple(Of String, DataRow, DataRowAction))
        For Each row As DataRow In {supplier, transaction, account}
            expected.Add(Tuple.Create("Changing", row, DataRowAction.Add))
            expected.Add(Tuple.Create("Changed", row, DataRowAction.Add))
            expected.Add(Tuple.Create("Deleting", row, DataRowAction.Delete))
            expected.Add(Tuple.Create("Deleted", row, DataRowAction.Delete))
        Next
        ' The tuples compare their rows by reference, since DataRow keeps Object's equality, so
        ' each event must carry the very row object that the Add method returned.
        Assert.Equal(expected, seen)
        ' The rows are removed while still in the Added state, which takes them out of their
        ' tables, so all three tables end empty.
        Assert.Equal(0, ds.tbl_supplier.Count + ds.tbl_Transaction.Count + ds.ChartOfAccounts.Rows.Count)
    End Sub

    <Fact>
    Public Sub XmlSerializerWritesAndReadsEachTypedTable()
        Dim ds As New EsyPosDataSet()
        ds.Barcode.AddBarcodeRow("Tea", "111", "10", "Milk", "222", "20")
        ds.SalesReturn.AddSalesReturnRow(7, New Date(2026, 12, 1), "Tea", 2, 20, 31, 4, 10)
        ds.tbl_supplier.Addtbl_supplierRow("Acme", "1 Main St", "555-0100", New Date(2026, 1, 2), "active", New Byte() {1, 2})
        ds.ChartOfAccounts.AddChartOfAccountsRow(1, "Assets", 10, "Cash", 500, New Date(2026, 1, 1), "open")
        ds.tbl_Transaction.Addtbl_TransactionRow(New Date(2026, 12, 2), "Rent", "B-1", "R-1", 0, 300, "Cash")
        For Each table As DataTable In ds.Tables
            ' A copy stands outside the data set, as a typed table handed on by itself does.
            Dim alone As DataTable = table.Copy()
            ' DataTable implements IXmlSerializable, so the serializer hands both writing and
            ' reading over to the typed table itself.
            Dim serializer As New XmlSerializer(alone.GetType())
            Dim xml As New StringWriter()
            serializer.Serialize(xml, alone)
            ' Deserialize returns Object; the assignment relies on implicit narrowing to
            ' DataTable.
            Dim copy As DataTable = serializer.Deserialize(New StringReader(xml.ToString()))
            ' The result must be the typed table class, not a plain DataTable.
            Assert.IsType(table.GetType(), copy)
            ' Every table of the set was given exactly one row above; a table left empty would
            ' make Rows(0) throw, and Single fails if the copy holds more than one row.
            Assert.Equal(table.Rows(0).ItemArray, copy.Rows.Cast(Of DataRow).Single().ItemArray)

            ' Mono's serializer reaches GetTypedTableSchema when it exports the table's schema.
            Dim schemas As New XmlSchemas()
            ' Importing the table type and exporting its mapping fills schemas with the schema
            ' that the typed table supplies.
            Call New XmlSchemaExporter(schemas).ExportTypeMapping(New XmlReflectionImporter().ImportTypeMapping(alone.GetType()))
            Dim element = schemas(0).Items.OfType(Of XmlSchemaElement).Single(Function(e) e.Name = alone.GetType().Name)
            Dim tableTypeName = CType(element.SchemaType, XmlSchemaComplexType).Attributes.Cast(Of XmlSchemaAttribute).Single(Function(a) a.Name = "tableTypeName")
            ' The exported complex type must carry a tableTypeName attribute whose fixed value is
            ' the table's class name.
            Assert.Equal(alone.GetType().Name, tableTypeName.FixedValue)
        Next
    End Sub

End Class
