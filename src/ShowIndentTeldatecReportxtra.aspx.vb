Imports Fennoren.Web.Help
Imports eShopaidIndentPrint
Imports System.Data
Imports System.Text

Partial Public Class ShowTeldatecXtraReport
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Builds a printable indent report for one indent, chosen by date, series, number and store
    ''' codes passed in the query string. Page_Load opens a connection and gets the indent header
    ''' and detail as XML strings from IndentHelper. It loads the detail XML into a DataSet that
    ''' feeds the XtraTeldatec report rows, and builds the address block from a store-details stored
    ''' procedure. Every fetched value lands in these page fields, which hold state for one request
    ''' only. Any exception hides the viewer and toolbars and writes a formatted error, and the
    ''' connection is closed in Finally.
    ''' </summary>
    Dim Con As System.Data.Common.DbConnection
    Dim RIndent As XtraTeldatec
    Dim IndNumber As String
    Dim IndNo As String
    Dim IndDate As String
    Dim IndSeries As String
    Dim IndSCode As String
    Dim IndRCode As String
    Dim StatusValue As Boolean
    Dim Status As String
    Dim Type As String
    Dim StoreInfo As StringBuilder
    Dim ParamTable As Collections.Hashtable
    Dim HeaderXML As Xml.XmlDocument
    Dim DetailXML As Xml.XmlDocument
    Dim IndentHeaderNode As Xml.XmlNode
    Dim ProductNode As Xml.XmlNode
    Dim ProductNodes As Xml.XmlNodeList
    Dim IndHeader, IndDetail As String
    Dim SR As System.IO.StringReader
    Dim DS As DataSet
    Dim ClientName As String
    Dim PCount As Integer
    Dim Pc As Integer
    Dim StoreDetails As String
    Dim StoreXML As Xml.XmlDocument
    Dim StoreNode As Xml.XmlNode

    'Inputs Indent Date, series & number

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            ' Without IndentDate the page shows a not-found message and returns before any
            ' connection exists, so Finally sees Con as Nothing and skips Close.
            If Request.QueryString("IndentDate") Is Nothing Then

                Response.Write("<h2 style='font-family: Verdana;font-weight: normal;font-size: 14pt;color: maroon;'><I>The resource cannot be found.</I></h2>")
                Me.rptViewer.Visible = False
                Me.rptToolbar.Visible = False
                Me.Reporttoolbar1.Visible = False
                Exit Sub

            End If

            IndDate = Request.QueryString("IndentDate")
            IndSeries = Request.QueryString("IndentSeries")
            IndNumber = Request.QueryString("IndentNo")

            IndSCode = Request.QueryString("SCode")
            IndRCode = Request.QueryString("RCode")
            ' CBool accepts boolean words or numeric text; a value it cannot convert throws, and
            ' the Catch block reports it as a page error.
            StatusValue = CBool(Request.QueryString("Status"))
            Type = Request.QueryString("Type")

            If StatusValue Then
                Status = "Pending"
            Else
                Status = "Processed"
            End If

            ' The same table instance is passed to both IndentHelper calls below, together with
            ' StatusValue.
            ParamTable = New Collections.Hashtable

            Con = Fennoren.Web.Help.Helper.GetConnection

            Con.Open()

            ParamTable.Add("gDate", IndDate)
            ParamTable.Add("gSeries", IndSeries)
            ParamTable.Add("gNumber", IndNumber)
            ParamTable.Add("SCode", IndSCode)
            ParamTable.Add("RCode", IndRCode)

            ' Returns the header as an XML string; it is parsed below and only its Indent
            ' element's attributes are used.
            IndHeader = IndentHelper.GetIndentCopyHeader4Print(Con, ParamTable, StatusValue)

            ParamTable.Add("gDate", IndDate)
            ParamTable.Add("gSeries", IndSeries)
            ParamTable.Add("gNumber", IndNumber)
            ParamTable.Add("SCode", IndSCode)
            ParamTable.Add("RCode", IndRCode)

            IndDetail = IndentHelper.GetIndentCopyDetail4Print(Con, ParamTable, StatusValue, 0)

            HeaderXML = New Xml.XmlDocument
            HeaderXML.LoadXml(IndHeader)
            DetailXML = New Xml.XmlDocument
            DetailXML.LoadXml(IndDetail)

            ' The paths begin with //, so they search the whole document, not just below
            ' DocumentElement; if no Indent node is found, the first attribute read throws and the
            ' Catch block reports it.
            IndentHeaderNode = HeaderXML.DocumentElement.SelectSingleNode("//IndentCopy/Indent")
            ProductNodes = DetailXML.DocumentElement.SelectNodes("//IndentDetails/IndentDetail")

            RIndent = New XtraTeldatec

            ' ReadXml infers tables and columns from the detail XML, so the binding paths below
            ' depend on the element and attribute names the helper emits.
            SR = New System.IO.StringReader(IndDetail)
            DS = New DataSet("Products")

            DS.ReadXml(SR)

            ' The procedure returns either store XML or message text; the Contains check tells
            ' them apart, and the text is rethrown with the procedure name so the Catch block
            ' shows it.
            StoreDetails = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", IndSCode)

            If StoreDetails.Contains("<StoreDetails>") Then
                StoreXML = New Xml.XmlDocument
                StoreXML.LoadXml(StoreDetails)
            Else
                Throw New ApplicationException(StoreDetails & "-ssp_GetStoreDetails4PrintOut")
            End If

            StoreNode = StoreXML.SelectSingleNode("//StoreDetails/Store")

            ' A non-empty StoreBrandName is preferred; otherwise the client name is read through
            ' the already open connection.
            If StoreNode.Attributes("StoreBrandName").Value <> String.Empty Then
                ClientName = StoreNode.Attributes("StoreBrandName").Value
            Else
                ClientName = IndentHelper.GetClientName(Con)
            End If

            ' Example: brand "Acme", Address1 "12 Main St", Address2 and Address3 empty, CityName
            ' "CITY", Pincode "400001" gives "Acme", "12 Main St," and "city-400001" on three
            ' lines.
            StoreInfo = New StringBuilder
            StoreInfo.Append(ClientName + vbCrLf)

            If (StoreNode.Attributes("Address1").Value <> "" And StoreNode.Attributes("Address1").Value IsNot Nothing) Then
                StoreInfo.Append(StoreNode.Attributes("Address1").Value + "," + vbCrLf)
            End If
            If (StoreNode.Attributes("Address2").Value <> "" And StoreNode.Attributes("Address2").Value IsNot Nothing) Then
                StoreInfo.Append(StoreNode.Attributes("Address2").Value + "," + vbCrLf)

            End If
            If (StoreNode.Attributes("Address3").Value <> "" And StoreNode.Attributes("Address3").Value IsNot Nothing) Then
                StoreInfo.Append(StoreNode.Attributes("Address3").Value + "," + vbCrLf)
            End If
            StoreInfo.Append(LCase(StoreNode.Attributes("CityName").Value))
            If StoreNode.Attributes("Pincode").Value <> "" Then
                StoreInfo.Append("-" + StoreNode.Attributes("Pincode").Value)
            End If
            RIndent.XStore.Text = StoreInfo.ToString

            RIndent.XType.Text = Type
            ' Series and number are joined with no separator, so "A" and "105" print as ": A105".
            RIndent.XIndentNo.Text = ": " & IndSeries & IndNumber
            RIndent.XDate.Text = ": " & IndentHeaderNode.Attributes("IndentDate").Value
            RIndent.XFrom.Text = ": " & IndentHeaderNode.Attributes("StoreName").Value
            ' When WarehouseName is empty, XTo keeps whatever text the report defines.
            If IndentHeaderNode.Attributes("WarehouseName").Value <> "" Then
                RIndent.XTo.Text = ": " & IndentHeaderNode.Attributes("WarehouseName").Value
            End If
            RIndent.XRemarks.Text = ": " & IndentHeaderNode.Attributes("Remarks").Value

            ' Each detail label binds a column of the DataSet, so the report repeats one band per
            ' detail row.
            RIndent.DataSource = DS
            RIndent.DataMember = "Product"

            RIndent.XSNo.DataBindings.Add("Text", DS, "Products.Sno")
            RIndent.XPCode.DataBindings.Add("Text", DS, "Products.ProductCode")
            RIndent.XPName.DataBindings.Add("Text", DS, "Products.ProductName")
            RIndent.XAvlStk.DataBindings.Add("Text", DS, "Products.StockInHand")
            RIndent.XOrdQty.DataBindings.Add("Text", DS, "Products.IndentQuantity")
            RIndent.XPendQty.DataBindings.Add("Text", DS, "Products.PendingQty")
            RIndent.XSentQty.DataBindings.Add("Text", DS, "Products.Sent")
            RIndent.XMRP.DataBindings.Add("Text", DS, "Products.MRP")
            RIndent.XStatus.DataBindings.Add("Text", DS, "Products.Remarks")
            Me.rptViewer.Report = RIndent
            Me.rptViewer.Visible = True

        Catch ex As Exception
            rptViewer.Visible = False
            Response.Write(Helper.FormatErrorMessage(ex, ErrorMsgFormat.Html))
            Me.rptToolbar.Visible = False
            Me.Reporttoolbar1.Visible = False

        Finally
            ' Runs on success, on error and after the early exit; Con is Nothing only if the
            ' failure came before GetConnection assigned it.
            If Not (Con Is Nothing) Then Con.Close()
        End Try

    End Sub

End Class
