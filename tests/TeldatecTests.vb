Public Class TeldatecTests

    Private Shared Function Print(ByVal storeCode As Integer, ByVal pending As Boolean) As XtraTeldatec
        Dim plugin As Shopaid.Interfaces.IIndentPrint = New Teldatec With {
            .TransactionDate = New Date(2026, 12, 1), .TransactionSeries = "IN", .TransactionNumber = 42,
            .StoreCode = storeCode, .RegionCode = 3, .IsPending = pending, .Type = "STOCK INDENT"}
        Return plugin.CreatePrint()
    End Function

    <Fact>
    Public Sub CreatePrintFillsTheReportFromTheRequest()
        SetStore(101, "Fennoren & Co", "12 Main Rd", "Block <B>", "600001")
        SetRequest(101, True, "Central WH", "Urgent")

        Dim report = Print(101, True)

        Assert.Equal("Fennoren & Co" & vbCrLf & "12 Main Rd," & vbCrLf & "Block <B>," & vbCrLf & "chennai-600001", report.XStore.Text)
        Assert.Equal("STOCK INDENT", report.XType.Text)
        Assert.Equal(": IN42", report.XIndentNo.Text)
        Assert.Equal(": 01/12/2026", report.XDate.Text)
        Assert.Equal(": Anna Nagar Store", report.XFrom.Text)
        Assert.Equal(": Central WH", report.XTo.Text)
        Assert.Equal(": Urgent", report.XRemarks.Text)
        Dim lines As DataTable = report.DataSource.Tables(report.DataMember)
        Assert.Equal({"1", "P001", "Rice 5kg", "10.00", "4.00", "2.00", "2.00", "250.00", "ok"}, lines.Rows(0).ItemArray.Take(9))
        Assert.Equal({"2", "P002", "Oil & Ghee 1L", "3.00", "6.00", "6.00", "0.00", "180.50", ""}, lines.Rows(1).ItemArray.Take(9))
    End Sub

    <Fact>
    Public Sub StoreBlockFallsBackToClientNameAndLeavesOutEmptyParts()
        Execute("DELETE FROM Client; INSERT INTO Client VALUES ('Fennoren Retail')")
        SetStore(102, "", "", "", "")
        SetRequest(102, True, "WH", "")

        Assert.Equal("Fennoren Retail" & vbCrLf & "chennai", Print(102, True).XStore.Text)
    End Sub

    <Fact>
    Public Sub IsPendingPicksTheRequestAndEmptyWarehouseKeepsXTo()
        SetStore(103, "Brand", "", "", "1")
        SetRequest(103, True, "", "pending one")
        SetRequest(103, False, "Processed WH", "processed one")

        Dim pending = Print(103, True)
        Assert.Equal(": pending one", pending.XRemarks.Text)
        Assert.Equal(New XtraTeldatec().XTo.Text, pending.XTo.Text)
        Dim processed = Print(103, False)
        Assert.Equal(": processed one", processed.XRemarks.Text)
        Assert.Equal(": Processed WH", processed.XTo.Text)
    End Sub

    <Fact>
    Public Sub UnknownStoreGivesErrChkNamingTheProcedure()
        Execute("DELETE FROM Store WHERE StoreCode = 199")

        Dim ex = Assert.Throws(Of ApplicationException)(Sub() Print(199, True))

        Assert.StartsWith("ErrChk : ", ex.Message)
        Assert.Contains("ssp_GetStoreDetails4PrintOut", ex.Message)
    End Sub

End Class
