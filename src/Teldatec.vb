' Builds a filled indent printout from the transaction, store and region values set through the
' properties, which CreatePrint reads only when it runs. It opens a database connection and
' fetches the header and detail XML through IndentHelper. It loads the detail XML into a DataSet
' and fetches store details through a stored procedure to compose the address block. It then sets
' the report's label texts and binds its detail labels to the DataSet columns. The errloc stage
' marker and the Finally block tie the steps together, so any failure reports its stage and the
' connection is closed.
Imports Fennoren.Web.Help
Imports System.Xml
Imports System.Drawing.Printing
Imports System.Data.Common
Imports System.Text
Imports eShopaidIndentPrint
Public Class Teldatec
    Implements Shopaid.Interfaces.IIndentPrint
#Region " Declaration Storage"
    ''' <summary>
    ''' Backing fields for the interface properties; CreatePrint reads the transaction, store,
    ''' region, type and pending fields, while Print_FilePath, Print_Mode and Print_Status are only
    ''' read back by their own properties.
    ''' </summary>
    Private Print_FilePath As String
    Private Print_ImagePath As String
    Private Print_Mode As String
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As Date
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_RegionCode As Integer
    Private Print_Status As String
    Private Print_IsPending As Boolean
#End Region

#Region " Create Print"
    ''' <summary>
    ''' Returns a filled XtraTeldatec report. The request's header, detail rows and store details
    ''' are read as XML. Any failure is rethrown as an ApplicationException whose message starts
    ''' with "ErrChk : " and the last stage reached.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Shopaid.Interfaces.IIndentPrint.CreatePrint
        Dim ShopOrStore As String
        Dim cnt As DbConnection
        ' Each stage overwrites errloc before its work, so a failure while reading store
        ' attributes is rethrown as "ErrChk : 4 " followed by the original message.
        Dim errloc As String = "0"
        Dim XDocHeader As XmlDocument
        Dim XDocDetail As XmlDocument
        Dim Ds As DataSet
        Try
            errloc = "1"
            Dim PendingOrProcessed As String
            If Print_IsPending = True Then
                PendingOrProcessed = "Pending"
            Else
                PendingOrProcessed = "Processed"
            End If
            Dim rptdraft As String
            Dim ht As New Hashtable

            ' cnt stays Nothing if GetConnection throws, which is why the Finally block tests it
            ' before calling Close; once open it serves the header, detail and client-name
            ' lookups.
            cnt = Helper.GetConnection    ' GetConnection
            cnt.Open()                    ' Open Connection


            errloc = "2"


            ' Keys the header lookup by transaction date, series, number, store and region; how
            ' each key is used is decided inside IndentHelper.
            ht.Add("gDate", Print_TransactionDate)
            ht.Add("gSeries", Print_TransactionSeries)
            ht.Add("gNumber", Print_TransactionNumber)
            ht.Add("SCode", Print_StoreCode)
            ht.Add("RCode", Print_RegionCode)

            ' The header is returned as an XML string, with Print_IsPending passed along
            ' unchanged.
            Dim strHeader As String = IndentHelper.GetIndentCopyHeader4Print(cnt, ht, Print_IsPending)

            ht.Add("gDate", Print_TransactionDate)
            ht.Add("gSeries", Print_TransactionSeries)
            ht.Add("gNumber", Print_TransactionNumber)
            ht.Add("SCode", Print_StoreCode)
            ht.Add("RCode", Print_RegionCode)


            Dim strdetail As String = IndentHelper.GetIndentCopyDetail4Print(cnt, ht, Print_IsPending, 0)

            ' LoadXml raises an XmlException on malformed helper output, which the Catch reports
            ' as stage 2.
            XDocHeader = New XmlDocument
            XDocHeader.LoadXml(strHeader)
            XDocDetail = New XmlDocument
            XDocDetail.LoadXml(strdetail)


            errloc = "3"
            ' The leading "//" searches the whole document, and SelectSingleNode returns only the
            ' first matching Indent element.
            Dim IndentHead As XmlNode = XDocHeader.DocumentElement.SelectSingleNode("//IndentCopy/Indent")
            Dim IndentDetailList As XmlNodeList = XDocDetail.DocumentElement.SelectNodes("//IndentDetails/IndentDetail")
            Dim indentReport As New XtraTeldatec
            ' The detail string is parsed a second time here so that DataSet.ReadXml can infer its
            ' tables and columns from the element and attribute names.
            Dim detaildr As System.IO.StringReader = New System.IO.StringReader(strdetail)
            Ds = New DataSet("Products")
            Ds.ReadXml(detaildr)               ' Reading Schema
            ' Store details come from a separate helper call keyed only by store code and do not
            ' use cnt.
            Dim xmlstore As String = Fennoren.Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)

            ' Any reply without a StoreDetails element is treated as an error text and thrown with
            ' the procedure name appended, so it surfaces as "ErrChk : 3 " plus that text.
            If xmlstore.Contains("<StoreDetails>") Then
                ' XDocHeader is reused for the store document; IndentHead was selected earlier and
                ' still points into the indent header document.
                XDocHeader = New XmlDocument
                XDocHeader.LoadXml(xmlstore)
            Else
                Throw New ApplicationException(xmlstore & "-ssp_GetStoreDetails4PrintOut")
            End If
            Dim Xstore As XmlNode = XDocHeader.SelectSingleNode("//StoreDetails/Store")

            errloc = "4"
            ' An empty brand name falls back to the client name read over the open connection.
            If Xstore.Attributes("StoreBrandName").Value <> String.Empty Then
                ShopOrStore = Xstore.Attributes("StoreBrandName").Value
            Else
                ShopOrStore = IndentHelper.GetClientName(cnt)
            End If
            ' With Address1 "12 Main St", Address2 empty, Address3 "Block B", CityName "PUNE" and
            ' Pincode "411001", the block reads the name, then "12 Main St,", then "Block B," on
            ' separate lines, then "pune-411001".
            Dim builder As StringBuilder = New StringBuilder
            builder.Append(ShopOrStore + vbCrLf)
            If Xstore.Attributes("Address1").Value <> "" And Not Xstore.Attributes("Address1").Value Is Nothing Then
                builder.Append(Xstore.Attributes("Address1").Value + "," & vbCrLf)
            End If
            ' Address2
            If Xstore.Attributes("Address2").Value <> "" And Not Xstore.Attributes("Address2").Value Is Nothing Then
                builder.Append(Xstore.Attributes("Address2").Value + "," & vbCrLf)
            End If
            ' Address3
            If Xstore.Attributes("Address3").Value <> "" And Not Xstore.Attributes("Address3").Value Is Nothing Then
                builder.Append(Xstore.Attributes("Address3").Value + "," & vbCrLf)
            End If
            ' The city always ends the block, lower-cased, with no trailing comma or line break.
            builder.Append(LCase(Xstore.Attributes("CityName").Value))
            If Xstore.Attributes("Pincode").Value <> "" Then
                builder.Append("-" & Xstore.Attributes("Pincode").Value)
            End If

            errloc = "5"

            With indentReport
                .XStore.Text = builder.ToString
                ' Type resolves to this class's Type property, so the label shows the value set by
                ' the caller.
                .XType.Text = Type
                ' Series and number are joined with no separator: "IN" and 42 give ": IN42".
                .XIndentNo.Text = ": " & Print_TransactionSeries & Print_TransactionNumber
                .XDate.Text = ": " & IndentHead.Attributes("IndentDate").Value
                .XFrom.Text = ": " & IndentHead.Attributes("StoreName").Value

                ' When WarehouseName is empty, XTo keeps whatever text the report already has.
                If IndentHead.Attributes("WarehouseName").Value <> "" Then
                    .XTo.Text = ": " & IndentHead.Attributes("WarehouseName").Value
                End If
                .XRemarks.Text = ": " & IndentHead.Attributes("Remarks").Value

                ' The detail band repeats once for each row of the member table named here.
                .DataSource = Ds
                .DataMember = "Product"                '' Naming in Xml Schema

                ' Each binding maps a label's Text to a column of the detail DataSet, so these
                ' column names must match the names in the detail XML.
                .XSNo.DataBindings.Add("Text", Ds, "Products.Sno")
                .XPCode.DataBindings.Add("Text", Ds, "Products.ProductCode")
                .XPName.DataBindings.Add("Text", Ds, "Products.ProductName")
                .XAvlStk.DataBindings.Add("Text", Ds, "Products.StockInHand")
                .XOrdQty.DataBindings.Add("Text", Ds, "Products.IndentQuantity")
                .XPendQty.DataBindings.Add("Text", Ds, "Products.PendingQty")
                .XSentQty.DataBindings.Add("Text", Ds, "Products.Sent")
                .XMRP.DataBindings.Add("Text", Ds, "Products.MRP")
                .XStatus.DataBindings.Add("Text", Ds, "Products.Remarks")

            End With

            Return indentReport

        Catch ex As Exception
            ' Only the original exception's message is carried into the new exception, prefixed by
            ' the stage marker.
            Throw New ApplicationException("ErrChk : " & errloc & " " & ex.Message)
        Finally
            If Not cnt Is Nothing Then   ' If Connection is Not Nothing
                cnt.Close()              ' Close.
            End If
        End Try
    End Function
#End Region

#Region " Properties"
    Public Property FilePath() As String Implements Shopaid.Interfaces.IIndentPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property
    Public Property Mode() As String Implements Shopaid.Interfaces.IBase.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property
    ''' <summary>
    ''' Supplies the SCode key and the store-details lookup.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Shopaid.Interfaces.IBase.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property
    Public Property RegionCode() As Integer Implements Shopaid.Interfaces.IBase.RegionCode
        Get
            Return Print_RegionCode
        End Get
        Set(ByVal value As Integer)
            Print_RegionCode = value
        End Set
    End Property
    Public Property Status() As String Implements Shopaid.Interfaces.IBase.Status
        Get
            Return Print_Status
        End Get
        Set(ByVal value As String)
            Print_Status = value
        End Set
    End Property
    ''' <summary>
    ''' Passed unchanged to both IndentHelper fetches.
    ''' </summary>
    Public Property IsPending() As Boolean Implements Shopaid.Interfaces.IBase.IsPending
        Get
            Return Print_IsPending
        End Get
        Set(ByVal value As Boolean)
            Print_IsPending = value
        End Set
    End Property
    Public Property TransactionDate() As Date Implements Shopaid.Interfaces.IBase.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property
    ''' <summary>
    ''' Series and number together key the lookups and are printed side by side as the indent
    ''' number.
    ''' </summary>
    Public Property TransactionNumber() As Integer Implements Shopaid.Interfaces.IBase.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property
    Public Property TransactionSeries() As String Implements Shopaid.Interfaces.IBase.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property
    ''' <summary>
    ''' Shown as the report's type label.
    ''' </summary>
    Public Property Type() As String Implements Shopaid.Interfaces.IBase.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property
#End Region

End Class
