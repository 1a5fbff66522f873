Namespace Global.eShopaidIndentPrint

    ''' <summary>
    ''' Reads a stock request for printing as XML, on the open connection that it is handed. The element
    ''' and attribute names are the column names of each query.
    ''' </summary>
    Public NotInheritable Class IndentHelper

        Private Const IndentKey As String = " WHERE i.IndentDate = @gDate AND i.Series = @gSeries AND i.Number = @gNumber" &
            " AND i.StoreCode = @SCode AND i.RegionCode = @RCode AND i.Pending = @Pending"

        ''' <summary>
        ''' The header of the pending (True) or processed (False) request named by the table's gDate,
        ''' gSeries, gNumber, SCode and RCode, which are then cleared from the table.
        ''' </summary>
        Public Shared Function GetIndentCopyHeader4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal isPending As Boolean) As String
            Dim header = <IndentCopy/>
            Using reader = Query(con, params, isPending, "SELECT DATE_FORMAT(i.IndentDate, '%d/%m/%Y') AS IndentDate, s.StoreName, i.WarehouseName, i.Remarks" &
                                 " FROM Indent i JOIN Store s ON s.StoreCode = i.StoreCode" & IndentKey)
                While reader.Read()
                    header.Add(<Indent><%= From i In Enumerable.Range(0, reader.FieldCount) Select New XAttribute(reader.GetName(i), reader(i)) %></Indent>)
                End While
            End Using
            Return header.ToString()
        End Function

        ''' <summary>
        ''' The lines of the same request, one IndentDetail a line. Both callers pass 0 as the last
        ''' argument; it changes nothing.
        ''' </summary>
        Public Shared Function GetIndentCopyDetail4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal isPending As Boolean, ByVal selection As Integer) As String
            Dim details = <IndentDetails/>
            Using reader = Query(con, params, isPending, "SELECT l.Sno, l.ProductCode, l.ProductName, l.StockInHand, l.IndentQuantity, l.PendingQty, l.Sent, l.MRP, l.Remarks" &
                                 " FROM Indent i JOIN IndentLine l ON l.IndentId = i.IndentId" & IndentKey & " ORDER BY l.Sno")
                While reader.Read()
                    details.Add(<IndentDetail><Product><%= From i In Enumerable.Range(0, reader.FieldCount) Select New XElement(reader.GetName(i), reader(i)) %></Product></IndentDetail>)
                End While
            End Using
            Return details.ToString()
        End Function

        ''' <summary>
        ''' The name of the client, the company that runs the stores.
        ''' </summary>
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT ClientName FROM Client"
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Function

        ' Hands the table's entries and the pending flag to the query as parameters, then clears the
        ' table, since the callers add the same keys again for the next call.
        Private Shared Function Query(ByVal con As DbConnection, ByVal params As Hashtable, ByVal isPending As Boolean, ByVal sql As String) As DbDataReader
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.CommandText = sql
            params("Pending") = isPending
            For Each entry As DictionaryEntry In params
                Dim param As DbParameter = cmd.CreateParameter()
                param.ParameterName = "@" & CStr(entry.Key)
                param.Value = entry.Value
                cmd.Parameters.Add(param)
            Next
            params.Clear()
            Return cmd.ExecuteReader()
        End Function

    End Class

End Namespace
