''' <summary>
''' The page as host/start serves it on http://127.0.0.1:8080/.
''' </summary>
Public Class PageTests

    Private Shared Function Open(ByVal query As String) As String
        Using client As New Net.WebClient With {.Encoding = Text.Encoding.UTF8}
            Return client.DownloadString("http://127.0.0.1:8080/ShowIndentTeldatecReportxtra.aspx" & query)
        End Using
    End Function

    <Fact>
    Public Sub PageShowsTheRequestsReport()
        SetStore(201, "Fennoren & Co", "12 Main Rd", "", "600001")
        SetRequest(201, True, "Central WH", "Urgent")

        Dim page = Open("?IndentDate=2026-12-01&IndentSeries=IN&IndentNo=42&SCode=201&RCode=3&Status=True&Type=STOCK+INDENT")

        For Each shown In {"Fennoren &amp; Co<br/>12 Main Rd,<br/>chennai-600001", "STOCK INDENT", ": IN42", ": 01/12/2026",
                           ": Anna Nagar Store", ": Central WH", ": Urgent", "<td>P001</td><td>Rice 5kg</td><td>10.00</td>",
                           "<td>P002</td><td>Oil &amp; Ghee 1L</td><td>3.00</td>", "<td>180.50</td>"}
            Assert.Contains(shown, page)
        Next
    End Sub

    <Fact>
    Public Sub PageWithoutIndentDateIsNotFound()
        Dim page = Open("?IndentSeries=IN")

        Assert.Contains("The resource cannot be found.", page)
        Assert.DoesNotContain("class=""report""", page)
    End Sub

    <Fact>
    Public Sub PageWithUnknownStoreShowsTheError()
        Execute("DELETE FROM Store WHERE StoreCode = 299")

        Dim page = Open("?IndentDate=2026-12-01&IndentSeries=IN&IndentNo=42&SCode=299&RCode=3&Status=True&Type=STOCK+INDENT")

        Assert.Contains("<p>-ssp_GetStoreDetails4PrintOut</p>", page)
        Assert.DoesNotContain("class=""report""", page)
    End Sub

End Class
