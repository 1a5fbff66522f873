''' <summary>
''' Stands in for the program that loads print formats: makes a Teldatec as an IIndentPrint, sets its
''' properties from the command line, calls CreatePrint and writes the report to FilePath.
''' Arguments: date series number store-code region-code pending(True|False) type output-path
''' </summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        Try
            Dim print As Shopaid.Interfaces.IIndentPrint = New Fennoren.Indent.Transaction.Teldatec With {
                .TransactionDate = Date.Parse(args(0), Globalization.CultureInfo.InvariantCulture),
                .TransactionSeries = args(1), .TransactionNumber = CInt(args(2)), .StoreCode = CInt(args(3)),
                .RegionCode = CInt(args(4)), .IsPending = CBool(args(5)), .Type = args(6), .FilePath = args(7)}
            Dim report As DevExpress.XtraReports.UI.XtraReport = print.CreatePrint()
            report.ExportToHtml(print.FilePath)
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

End Module
