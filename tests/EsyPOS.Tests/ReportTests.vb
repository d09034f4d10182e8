Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

''' <summary>
''' Runs reports through the plain-text export and compares the written lines. The first test sets
''' the six parameters of the SalesReturn report, gives it two rows and checks every line. The
''' second walks each cached component in turn, checking the report class it creates, the Site it
''' passes on once it is in a container, the five sections of its layout and the lines it exports
''' for a set holding one supplier and one transaction.
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' Writes the export to a fresh temporary file and returns its lines; the Finally block deletes
    ''' the file whether or not the export throws.
    ''' </summary>
    Private Shared Function Export(ByVal report As ReportDocument, ByVal ds As EsyPosDataSet) As String()
        Dim file As String = Path.GetTempFileName()
        Try
            ' The report shows the table its layout names; a layout naming no table, or a table
            ' with no rows, exports no data lines.
            report.SetDataSource(ds)
            report.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.Text, file)
            Return System.IO.File.ReadAllLines(file)
        Finally
            System.IO.File.Delete(file)
        End Try
    End Function

    <Fact>
    Public Sub SalesReturnReportShowsItsLayoutParametersAndRows()
        ' CreateReport is typed ReportDocument, so this assignment narrows implicitly and fails if
        ' the component makes any other class.
        Dim report As SalesReturn = New CachedSalesReturn().CreateReport()
        Assert.Equal({"Section1", "Section2", "Section3", "Section4", "Section5"},
                     {report.Section1.Name, report.Section2.Name, report.Section3.Name, report.Section4.Name, report.Section5.Name})
        Assert.Equal({"BusinessName", "SharedDate", "BusinessAddress", "Telephone", "Fax", "Email"},
                     {report.Parameter_BusinessName.Name, report.Parameter_SharedDate.Name, report.Parameter_BusinessAddress.Name,
                      report.Parameter_Telephone.Name, report.Parameter_Fax.Name, report.Parameter_Email.Name})

        Dim ds As New EsyPosDataSet()
        ds.SalesReturn.AddSalesReturnRow(7, New Date(2026, 12, 1), "Green tea", 2, 20, 31, 4, 10)
        ds.SalesReturn.AddSalesReturnRow(8, New Date(2026, 12, 2), "Rice", 1, 45, 32, 5, 45)
        report.SetParameterValue("BusinessName", "Corner Shop")
        report.SetParameterValue("SharedDate", "2026-12-15")
        report.SetParameterValue("BusinessAddress", "1 Main St")
        report.SetParameterValue("Telephone", "555-0100")
        report.SetParameterValue("Fax", "555-0101")
        report.SetParameterValue("Email", "shop@example.com")
        ' Parameter lines come first, then one line per row with its fields joined by tabs; dates
        ' are written in the invariant culture, so 1 December 2026 appears as 12/01/2026 00:00:00.
        Assert.Equal({"BusinessName: Corner Shop", "SharedDate: 2026-12-15", "BusinessAddress: 1 Main St",
                      "Telephone: 555-0100", "Fax: 555-0101", "Email: shop@example.com",
                      "7" & vbTab & "12/01/2026 00:00:00" & vbTab & "Green tea" & vbTab & "2" & vbTab & "20" & vbTab & "31" & vbTab & "4" & vbTab & "10",
                      "8" & vbTab & "12/02/2026 00:00:00" & vbTab & "Rice" & vbTab & "1" & vbTab & "45" & vbTab & "32" & vbTab & "5" & vbTab & "45"},
                     Export(report, ds))
    End Sub

    <Fact>
    Public Sub EveryComponentCreatesItsOwnReportInItsContainer()
        Dim ds As New EsyPosDataSet()
        ds.tbl_supplier.Addtbl_supplierRow("Acme", "1 Main St", "555-0100", New Date(2026, 1, 2), "active", Nothing)
        ds.tbl_Transaction.Addtbl_TransactionRow(New Date(2026, 12, 2), "Rent", "B-1", "R-1", 0, 300, "Cash")
        ' An empty expectation means the export writes neither parameter lines nor data lines.
        Dim none As String() = {}
        ' The supplier line ends in a tab because its last field, given Nothing, converts to an
        ' empty string; both expected rows start with the key -1 that their tables gave them.
        Dim cases = {Tuple.Create(CType(New CachedCustomer(), ICachedReport), GetType(Customer), none),
                     Tuple.Create(CType(New CachedEmployee(), ICachedReport), GetType(Employee), none),
                     Tuple.Create(CType(New CachedInvoice(), ICachedReport), GetType(Invoice), none),
                     Tuple.Create(CType(New CachedItemList(), ICachedReport), GetType(ItemList), none),
                     Tuple.Create(CType(New CachedItemWiseSales(), ICachedReport), GetType(ItemWiseSales), none),
                     Tuple.Create(CType(New CachedPOSRecipt(), ICachedReport), GetType(POSRecipt), none),
                     Tuple.Create(CType(New CachedSalesList(), ICachedReport), GetType(SalesList), none),
                     Tuple.Create(CType(New CachedSupplier(), ICachedReport), GetType(Supplier),
                                  {"-1" & vbTab & "Acme" & vbTab & "1 Main St" & vbTab & "555-0100" & vbTab & "01/02/2026 00:00:00" & vbTab & "active" & vbTab}),
                     Tuple.Create(CType(New CachedTransactionReport(), ICachedReport), GetType(TransactionReport),
                                  {"-1" & vbTab & "12/02/2026 00:00:00" & vbTab & "Rent" & vbTab & "B-1" & vbTab & "R-1" & vbTab & "0" & vbTab & "300" & vbTab & "Cash"})}
        ' Disposing the container at the end also disposes the components added to it.
        Using container As New System.ComponentModel.Container()
            For Each c In cases
                ' Before the component is added it has no Site, so the report it creates has none
                ' either.
                Assert.Null(c.Item1.CreateReport().Site)
                ' Adding the component to the container gives it a Site, and a report created
                ' afterwards must carry that same Site.
                container.Add(c.Item1)
                Dim report As ReportDocument = c.Item1.CreateReport()
                Assert.IsType(c.Item2, report)
                Assert.Same(CType(c.Item1, System.ComponentModel.IComponent).Site, report.Site)
                ' Every layout here declares five Section entries.
                Assert.Equal(5, report.ReportDefinition.Sections.Count)
                Assert.Equal(c.Item3, Export(report, ds))
            Next
        End Using
    End Sub

End Class
