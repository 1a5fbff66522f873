''' <summary>
''' Writes the rows that a test reads: a store and a request of two lines, dated 2026-12-01, series IN,
''' number 42, region 3.
''' </summary>
Friend Module TestData

    Friend Sub SetStore(ByVal code As Integer, ByVal brand As String, ByVal address1 As String, ByVal address2 As String, ByVal pincode As String)
        Execute("REPLACE INTO Store VALUES (@p0, 3, 'Anna Nagar Store', @p1, @p2, @p3, '', 'Chennai', @p4)", code, brand, address1, address2, pincode)
    End Sub

    Friend Sub SetRequest(ByVal storeCode As Integer, ByVal pending As Boolean, ByVal warehouse As String, ByVal remarks As String)
        Execute("DELETE l FROM IndentLine l JOIN Indent i ON i.IndentId = l.IndentId WHERE i.StoreCode = @p0 AND i.Pending = @p1;" &
                "DELETE FROM Indent WHERE StoreCode = @p0 AND Pending = @p1;" &
                "INSERT INTO Indent (IndentDate, Series, Number, StoreCode, RegionCode, Pending, WarehouseName, Remarks) VALUES ('2026-12-01', 'IN', 42, @p0, 3, @p1, @p2, @p3);" &
                "INSERT INTO IndentLine VALUES (LAST_INSERT_ID(), 1, 'P001', 'Rice 5kg', 10, 4, 2, 2, 250, 'ok'), (LAST_INSERT_ID(), 2, 'P002', 'Oil & Ghee 1L', 3, 6, 6, 0, 180.5, '')",
                storeCode, pending, warehouse, remarks)
    End Sub

    Friend Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con = Helper.GetConnection(), cmd = con.CreateCommand()
            cmd.CommandText = sql
            For i = 0 To values.Length - 1
                Dim param = cmd.CreateParameter()
                param.ParameterName = "@p" & i
                param.Value = values(i)
                cmd.Parameters.Add(param)
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
