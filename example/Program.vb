Imports CrystalDecisions.ReportSource

''' <summary>
''' Does with a report what the program's forms do: reads the data, creates the report through its
''' cached component, hands it the data and the parameter values, and exports it as text.
''' </summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: Example.exe <report> <data.xml> <out.txt> [parameter values, in the layout's order]")
            Return 1
        End If

        Dim component As ICachedReport
        Select Case args(0)
            Case "Customer" : component = New CachedCustomer()
            Case "Employee" : component = New CachedEmployee()
            Case "Invoice" : component = New CachedInvoice()
            Case "ItemList" : component = New CachedItemList()
            Case "ItemWiseSales" : component = New CachedItemWiseSales()
            Case "POSRecipt" : component = New CachedPOSRecipt()
            Case "SalesList" : component = New CachedSalesList()
            Case "SalesReturn" : component = New CachedSalesReturn()
            Case "Supplier" : component = New CachedSupplier()
            Case "TransactionReport" : component = New CachedTransactionReport()
            Case Else
                Console.Error.WriteLine("There is no report named " & args(0) & ".")
                Return 1
        End Select

        Dim data As New EsyPosDataSet()
        data.ReadXml(args(1))
        Dim report = component.CreateReport()
        report.SetDataSource(data)
        For i As Integer = 3 To args.Length - 1
            report.SetParameterValue(report.DataDefinition.ParameterFields(i - 3).Name, args(i))
        Next
        report.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.Text, args(2))
        Return 0
    End Function

End Module
