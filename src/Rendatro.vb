' Builds a printable stock transfer-out document for one transaction and returns it as an
' RTOPrint4Rendatro report. The caller sets the transaction properties, then calls CreatePrint,
' which opens a database connection and fetches four pieces of XML: the header, the detail rows,
' and the store details of both the logged-in store and the destination store. CreatePrint writes
' these into the report's cells, labels, parameters and data bindings. The detail rows are loaded
' into a DataSet that is bound to the report. The same rows are summed for the total amount, the
' amount in words and the case-quantity total, and the connection held in a class field is closed
' before the call ends.
Imports System.Text
Imports System.Data.SqlClient
Imports Fennoren
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Interfaces
Imports System.Xml
Imports System.IO
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraPrinting
Imports System.Web
Imports Fennoren.Web
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4TOPrint

''' <summary>
''' Holds the transaction keys as plain properties. CreatePrint reads StoreCode, ToStoreCode,
''' TransactionNumber, TransactionSeries, TransactionDate and Type, so these must be set before
''' calling it. Type must not be Nothing, because its lower-case form is searched.
''' </summary>
Public Class Rendatro
    Implements ITOPrint

    ''' <summary>
    ''' Assigned and opened at the start of each CreatePrint call and closed in its Finally block;
    ''' because it is a field, two overlapping calls on one instance would replace each other's
    ''' connection.
    ''' </summary>
    Dim Con As Common.DbConnection

    Private Print_FilePath As String
    Public Property FilePath() As String Implements Interfaces.ITOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property
    Private Print_ImagePath As String
    Public Property ImagePath() As String Implements Interfaces.ITOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property
    Private Print_Mode As String
    Public Property Mode() As String Implements Interfaces.ITOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property
    Private Print_StoreCode As Integer
    Public Property StoreCode() As Integer Implements Interfaces.ITOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property
    Private Print_TransactionDate As Date
    Public Property TransactionDate() As Date Implements Interfaces.ITOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property
    Private Print_TransactionNumber As Integer
    Public Property TransactionNumber() As Integer Implements Interfaces.ITOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property
    Private Print_TransactionSeries As String
    Public Property TransactionSeries() As String Implements Interfaces.ITOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property
    Private Print_TerminalNumber As Integer
    Public Property TerminalNumber() As Integer Implements Interfaces.ITOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property
    Private Print_ToStoreCode As Integer
    Public Property ToStoreCode() As Integer Implements Interfaces.ITOPrint.ToStoreCode
        Get
            Return Print_ToStoreCode
        End Get
        Set(ByVal value As Integer)
            Print_ToStoreCode = value
        End Set
    End Property
    Private Print_Type As String
    Public Property Type() As String Implements Interfaces.ITOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property
    ''' <summary>
    ''' Returns an RTOPrint4Rendatro report. Any failure comes back as an ApplicationException
    ''' prefixed "TO Print-", and the connection is closed on both success and failure.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Interfaces.ITOPrint.CreatePrint
        Dim _clientName As String = ""
        Dim FromStoreBrandName As String
        Dim FromStoreName As String
        Dim FromAddress1 As String
        Dim FromAddress2 As String
        Dim FromAddress3 As String
        Dim FromStoreGSTIN As String
        Dim FromCIN As String
        Dim FromCityName As String
        Dim FromPincode As String

        Try
            Dim _fromStoreCode As String
            Dim RepT As RTOPrint4Rendatro
            Dim _Store As Store

            Dim _footerMsg As String

            Dim _dsDetail As DataSet
            'added on 04-Jul-2018
            'IN GST the no of decimals are different for amount and quantity
            'Also the columns to displayed for amount and quantity are different
            'for amount in some cases,  in some cases - not displayed at all
            'for quantity in some cases,  in some cases - both NOS and WT displayed
            Dim _pricePrecision As String
            Dim _qtyPrecision As String
            Dim str_ToGSTStateCode As String
            Dim str_ToStateName As String
            Dim ColumnConfiguration As Integer

            Dim HTParameterValues As Hashtable

            Dim str_AllDetails4HeaderXML As String
            Dim xmldoc As XmlDocument
            Dim str_AllDetails4DetailsXML As String
            Dim str_StoreDtls As String
            Dim xmldocForRegdStore As XmlDocument
            Dim xmlNodeForRegdStore As XmlNode
            Dim xmldocForToStore As XmlDocument
            Dim xmlNodeForToStore As XmlNode
            Dim CstStoreName As String
            Dim FromLandLine As String
            Dim CstGSTNumber As String
            Dim CstGSTStateCode As String
            Dim CstStateName As String
            Dim CstCityName As String
            Dim CstPinCode As String
            Dim ToAddress1 As String
            Dim ToAddress2 As String
            Dim ToAddress3 As String
            Dim StoreLandLine As String
            Dim ToStoreBrandName As String
            Dim CST_CIN As String

            Dim TaxType As Integer
            ' Opened inside the Try, so the Finally block closes it whether or not a later step
            ' throws.
            Con = Helper.GetConnection
            Con.Open()
            Dim iTONumber As String
            Dim sTOSeries As String
            Dim iTOStoreCode As String
            Dim iLoggedInStoreCode As String
            Dim sTransactionType As String

            Dim strFinalStoreToDocNumber As String
            ' The Integer properties are converted to String implicitly. The document number is
            ' the series followed by the number with no separator, e.g. series "TO" and number 125
            ' give "TO125".
            iTONumber = Print_TransactionNumber
            sTOSeries = Print_TransactionSeries
            iTOStoreCode = Print_ToStoreCode
            iLoggedInStoreCode = Print_StoreCode
            sTransactionType = Print_Type
            strFinalStoreToDocNumber = sTOSeries & iTONumber
            _fromStoreCode = iLoggedInStoreCode
            _Store = New Store("StoreCode=" & iLoggedInStoreCode, Con)

            ' Price precision comes from the logged-in store's Precision. It is passed to both XML
            ' helper calls and is also used as the format string for the total amount and the
            ' report's Precision parameter.
            _pricePrecision = Helper.GetPrecision4FormatFnc(_Store.Precision)

            _qtyPrecision = Helper.GetPrecision4XtraReportQty(Con, False, iLoggedInStoreCode, False, Nothing, False, Nothing)

            ColumnConfiguration = Helper.GetOptionValue4ParamKey("GSTPrintConfigColumn", Print_StoreCode, Con, Nothing)

            ' The header and detail queries take the same five keys. A fresh Hashtable is built
            ' for the detail call instead of reusing this one, because Hashtable.Add throws on a
            ' key already present.
            HTParameterValues = New Hashtable
            HTParameterValues.Add("ToDate", Print_TransactionDate)
            HTParameterValues.Add("ToNumber", Print_TransactionNumber)
            HTParameterValues.Add("ToStore", Print_ToStoreCode)
            HTParameterValues.Add("FromStore", Print_StoreCode)
            HTParameterValues.Add("ToSeries", Print_TransactionSeries)

            str_AllDetails4HeaderXML = ToPrintHelper.GetTransferOutCopyHeader4Print(Con, HTParameterValues, _pricePrecision, _qtyPrecision)

            HTParameterValues = New Hashtable
            HTParameterValues.Add("ToDate", Print_TransactionDate)
            HTParameterValues.Add("ToNumber", Print_TransactionNumber)
            HTParameterValues.Add("ToStore", Print_ToStoreCode)
            HTParameterValues.Add("FromStore", Print_StoreCode)
            HTParameterValues.Add("ToSeries", Print_TransactionSeries)

            str_AllDetails4DetailsXML = ToPrintHelper.GetTransferOutCopyDetail4Print(Con, HTParameterValues, 0, _pricePrecision, _qtyPrecision)

            ' The procedure returns either XML or a message. Output lacking the StoreDetails tag
            ' is raised with the procedure name appended, e.g. a result of "No data" reaches the
            ' caller as "TO Print-No data-ssp_GetStoreDetails4PrintOut" after the outer Catch.
            str_StoreDtls = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", iLoggedInStoreCode)

            If str_StoreDtls.Contains("<StoreDetails>") Then
                xmldocForRegdStore = New XmlDocument
                ' With no resolver, loading the returned XML does not fetch external DTDs or
                ' entities.
                xmldocForRegdStore.XmlResolver = Nothing
                xmldocForRegdStore.LoadXml(str_StoreDtls)
            Else
                Throw New ApplicationException(str_StoreDtls & "-ssp_GetStoreDetails4PrintOut")
            End If

            ' Each attribute read assumes the Store element and the named attribute exist. A
            ' missing attribute makes Attributes(...) return Nothing, so .Value throws and the
            ' outer Catch turns it into a TO Print- message.
            xmlNodeForRegdStore = xmldocForRegdStore.SelectSingleNode("//StoreDetails/Store")
            FromAddress1 = xmlNodeForRegdStore.Attributes("Address1").Value
            FromAddress2 = xmlNodeForRegdStore.Attributes("Address2").Value
            FromAddress3 = xmlNodeForRegdStore.Attributes("Address3").Value
            FromLandLine = xmlNodeForRegdStore.Attributes("LandLine").Value
            FromStoreBrandName = xmlNodeForRegdStore.Attributes("StoreBrandName").Value
            FromStoreName = xmlNodeForRegdStore.Attributes("StoreName").Value
            FromStoreGSTIN = xmlNodeForRegdStore.Attributes("GSTNumber").Value
            ' City and pincode are used only in this store's comma-style address.
            FromCityName = xmlNodeForRegdStore.Attributes("CityName").Value
            FromPincode = xmlNodeForRegdStore.Attributes("Pincode").Value
            FromCIN = xmlNodeForRegdStore.Attributes("CIN").Value

            ' The same procedure is called again for the destination store; its values feed the
            ' blocks built into sb and sbcst below.
            str_StoreDtls = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", iTOStoreCode)
            If str_StoreDtls.Contains("<StoreDetails>") Then
                xmldocForToStore = New XmlDocument
                xmldocForToStore.XmlResolver = Nothing
                xmldocForToStore.LoadXml(str_StoreDtls)
            Else
                Throw New ApplicationException(str_StoreDtls & "-ssp_GetStoreDetails4PrintOut")
            End If

            xmlNodeForToStore = xmldocForToStore.SelectSingleNode("//StoreDetails/Store")
            ToAddress1 = xmlNodeForToStore.Attributes("Address1").Value
            ToAddress2 = xmlNodeForToStore.Attributes("Address2").Value
            ToAddress3 = xmlNodeForToStore.Attributes("Address3").Value
            CstStoreName = xmlNodeForToStore.Attributes("StoreName").Value
            StoreLandLine = xmlNodeForToStore.Attributes("LandLine").Value
            ToStoreBrandName = xmlNodeForToStore.Attributes("StoreBrandName").Value
            CstGSTNumber = xmlNodeForToStore.Attributes("GSTNumber").Value
            CstStateName = xmlNodeForToStore.Attributes("StateName").Value
            CstGSTStateCode = xmlNodeForToStore.Attributes("GSTStateCode").Value
            CstCityName = xmlNodeForToStore.Attributes("CityName").Value
            CstPinCode = xmlNodeForToStore.Attributes("Pincode").Value
            CST_CIN = xmlNodeForToStore.Attributes("CIN").Value


            ' Same guard as for store details: non-XML header output is raised with the header
            ' procedure's name.
            If str_AllDetails4HeaderXML.Contains("<TransferOutCopy>") Then
                xmldoc = New XmlDocument
                xmldoc.XmlResolver = Nothing
                xmldoc.LoadXml(str_AllDetails4HeaderXML)
            Else
                Throw New ApplicationException(str_AllDetails4HeaderXML & " - ssp_TransferOutCopyHeaderXML4Print")
            End If

            'All header details in the xml are retrieved from the xml and set in the local variables
            Dim xmlnodeForHeaderDetails As XmlNode
            ' The XPath starts with //, so it searches the whole document. If no TransferOut
            ' element exists, the node is Nothing and the first attribute read below fails.
            xmlnodeForHeaderDetails = xmldoc.DocumentElement.SelectSingleNode("//TransferOutCopy/TransferOut")
            ' The footer message is an option looked up for the logged-in store.
            _footerMsg = Helper.GetOptionValue4ParamKey("TOutFooterMsg", _fromStoreCode, Con, Nothing)
            RepT = New RTOPrint4Rendatro
            Dim sb As StringBuilder = New StringBuilder
            Dim sbcst As StringBuilder = New StringBuilder
            Dim sbFromStore As StringBuilder
            Dim sbcstFromStore As StringBuilder

            ' sb collects the destination store's multi-line block: brand, name, address lines,
            ' phone, GSTIN and CIN. sbcst holds a comma-terminated address ending in city and
            ' pincode. Blank parts are skipped, so no empty lines appear.
            If ToStoreBrandName IsNot Nothing Then
                If ToStoreBrandName <> "" Then
                    sb.Append(ToStoreBrandName)
                    sb.Append(vbCrLf)
                End If
            End If
            sb.Append(CstStoreName)
            sb.Append(vbCrLf)
            If ToAddress1 <> String.Empty Then
                sb.Append(ToAddress1)
                sb.Append(vbCrLf)
                sbcst.Append(ToAddress1 & ",")
                sbcst.Append(vbCrLf)
            End If
            If ToAddress2 <> "" Then
                sb.Append(ToAddress2)
                sb.Append(vbCrLf)
                sbcst.Append(ToAddress2 & ",")
                sbcst.Append(vbCrLf)
            End If
            If ToAddress3 <> "" Then
                sb.Append(ToAddress3)
                sb.Append(vbCrLf)
                sbcst.Append(ToAddress3 & ",")
                sbcst.Append(vbCrLf)
            End If
            ' City and pincode print as "City-Pin.", a city alone prints as "City.", and a pincode
            ' without a city is dropped; e.g. Pune and 411001 give "Pune-411001.".
            If CstCityName <> "" And CstPinCode <> "" Then
                sbcst.Append(CstCityName & "-" & CstPinCode & ".")
                sbcst.Append(vbCrLf)
            ElseIf CstCityName <> "" Then
                sbcst.Append(CstCityName & ".")
                sbcst.Append(vbCrLf)
            End If
            If StoreLandLine <> "" Then
                sb.Append(Trim("Phone : " & StoreLandLine))
                sb.AppendLine()
            End If
            ' The GSTIN printed here comes from the header XML's GSTTINNumber attribute, not from
            ' the destination store details read earlier.
            If xmlnodeForHeaderDetails.Attributes("GSTTINNumber").Value <> "" Then
                sb.Append(Trim("GSTIN  : " & xmlnodeForHeaderDetails.Attributes("GSTTINNumber").Value))
                sb.AppendLine()
            End If
            If CST_CIN <> "" Then
                sb.Append(Trim("CIN   : " & CST_CIN))
                sb.AppendLine()
            End If

            ' The destination store's block is placed in CellFromStore, while the logged-in
            ' store's block built next goes into CellToStore.
            RepT.CellFromStore.Text = sb.ToString

            sbFromStore = New StringBuilder
            sbcstFromStore = New StringBuilder

            '29-03-2024
            If FromStoreBrandName IsNot Nothing Then
                If FromStoreBrandName <> "" Then
                    sbFromStore.Append(FromStoreBrandName)
                    sbFromStore.Append(vbCrLf)
                End If
            End If
            ' Mirrors the destination block for the logged-in store, with sbcstFromStore holding
            ' its comma-style address.
            sbFromStore.Append(FromStoreName)
            sbFromStore.Append(vbCrLf)
            If FromAddress1 <> String.Empty Then
                sbFromStore.Append(FromAddress1)
                sbFromStore.Append(vbCrLf)
                sbcstFromStore.Append(FromAddress1 & ",")
                sbcstFromStore.Append(vbCrLf)
            End If
            If FromAddress2 <> "" Then
                sbFromStore.Append(FromAddress2)
                sbFromStore.Append(vbCrLf)
                sbcstFromStore.Append(FromAddress2 & ",")
                sbcstFromStore.Append(vbCrLf)
            End If
            If FromAddress3 <> "" Then
                sbFromStore.Append(FromAddress3)
                sbFromStore.Append(vbCrLf)
                sbcstFromStore.Append(FromAddress3 & ",")
                sbcstFromStore.Append(vbCrLf)
            End If
            If FromCityName <> "" And FromPincode <> "" Then
                sbcstFromStore.Append(FromCityName & "-" & FromPincode & ".")
                sbcstFromStore.Append(vbCrLf)
            ElseIf FromCityName <> "" Then
                sbcstFromStore.Append(FromCityName & ".")
                sbcstFromStore.Append(vbCrLf)
            End If
            If FromLandLine <> "" Then
                sbFromStore.Append(Trim("Phone : " & FromLandLine))
                sbFromStore.AppendLine()
            End If
            ' As with the destination block, the GSTIN here is taken from the header's StoreGSTIN
            ' attribute.
            If xmlnodeForHeaderDetails.Attributes("StoreGSTIN").Value <> "" Then
                sbFromStore.Append(Trim("GSTIN  : " & xmlnodeForHeaderDetails.Attributes("StoreGSTIN").Value))
                sbFromStore.AppendLine()
            End If
            If FromCIN <> "" Then
                sbFromStore.Append(Trim("CIN   : " & FromCIN))
                sbFromStore.AppendLine()
            End If


            RepT.CellToStore.Text = sbFromStore.ToString


            ' Header attributes are strings converted implicitly to Integer; a blank or
            ' non-numeric value throws and is rewrapped by the Catch.
            TaxType = xmlnodeForHeaderDetails.Attributes("TaxType").Value
            Dim TransactionValidity As Integer

            TransactionValidity = xmlnodeForHeaderDetails.Attributes("TransactionValidity").Value

            ' A TransactionValidity of 1 always gives the CANCELLED heading. Otherwise a Type
            ' containing "copy" in any case, e.g. "Reprint Copy", gives "Stock Transfer Out Copy",
            ' and any other Type gives "Stock Transfer Out " with a trailing space.
            If Print_Type.ToLower.Contains("copy") Then
                sTransactionType = IIf(TransactionValidity = 1, "Stock Transfer Out CANCELLED", "Stock Transfer Out Copy")
            Else
                sTransactionType = IIf(TransactionValidity = 1, "Stock Transfer Out CANCELLED", "Stock Transfer Out ")

            End If
            ' The heading uses the logged-in store's brand name when it is not blank, and falls
            ' back to the client name from setup.
            _clientName = ""
            If xmlNodeForRegdStore.Attributes("StoreBrandName").Value <> "" Then
                _clientName = xmlNodeForRegdStore.Attributes("StoreBrandName").Value
            Else
                _clientName = Shopaid.Data4Sql.Setup.GetClientName(Con)
            End If
            ' The heading is framed by line breaks: a blank first line, the client name, then the
            ' document title.
            RepT.cellHead.Text = vbCrLf & _clientName & vbCrLf & sTransactionType & vbCrLf

            'Populating the To and From details of the document
            RepT.lblTODate.Text = ": " & xmlnodeForHeaderDetails.Attributes("TransferOutDate").Value
            RepT.lblTOTime.Text = " " & xmlnodeForHeaderDetails.Attributes("TransferOutTime").Value
            ' These labels also cross over: lblFrmStore and lblFromScode show the destination
            ' store, while XrLabel121 and lblToStore1 show the logged-in store.
            RepT.lblTONo1.Text = ": " & strFinalStoreToDocNumber
            RepT.lblFrmStore.Text = ": " & CstStoreName
            RepT.XrLabel121.Text = ": " & iLoggedInStoreCode
            RepT.lblFromScode.Text = ": " & iTOStoreCode
            RepT.lblToStore1.Text = ": " & FromStoreName

            RepT.lblFromAddress.Text = sbcst.ToString
            RepT.lblToAddres1.Text = sbcstFromStore.ToString

            str_ToStateName = xmlnodeForHeaderDetails.Attributes("StateName").Value
            str_ToGSTStateCode = xmlnodeForHeaderDetails.Attributes("GSTStateCode").Value

            ' A name and code print as "name & code", and if only one is present it prints alone.
            ' If both are blank, the label keeps whatever text it already had.
            If str_ToStateName <> "" And str_ToGSTStateCode <> "" Then
                RepT.lblToStatename1.Text = ": " & str_ToStateName & " & " & str_ToGSTStateCode
            ElseIf str_ToStateName <> "" Then
                RepT.lblToStatename1.Text = ": " & str_ToStateName
            ElseIf str_ToGSTStateCode <> "" Then
                RepT.lblToStatename1.Text = ": " & str_ToGSTStateCode
            End If


            'Setting the  Detail Records and all the associated data bound columns in the report
            _dsDetail = New DataSet("ProductDetail")
            ' The detail XML is read into a DataSet whose table must be named ProductDetail, since
            ' DataMember and every binding below use that name. The summing loop reads Tables(0),
            ' taking it to be that same table.
            If str_AllDetails4DetailsXML.Contains("<TransferOutDetails>") Then
                Dim sreader As StringReader = New StringReader(str_AllDetails4DetailsXML)
                _dsDetail.ReadXml(sreader)
            Else
                Throw New ApplicationException(str_AllDetails4DetailsXML & "-ssp_TransferOutCopyDetailXML4Print")
            End If
            RepT.DataSource = _dsDetail
            RepT.DataMember = "ProductDetail"
            'code added for gst changes on 04-jul-2018
            Dim _rowDetail As DataRow
            Dim _configColumnName As String = ""
            Dim _configColumnHead As String = ""
            Dim _CGSTAmount As Double = 0
            Dim _SGSTAmount As Double = 0
            Dim _IGSTAmount As Double = 0
            Dim _CessAmount As Double = 0
            Dim _TaxAmount As Double = 0
            Dim _caseQuantity As Double = 0
            Dim _MRPTotalValue As Double = 0

            ' Only the MRP total and the case quantity from these sums reach the report. CDbl on a
            ' DBNull value throws, so each row needs these columns filled. E.g. MRPTotal values
            ' 100.50 and 49.50 sum to 150, which is then formatted and spelled out.
            For Each _rowDetail In _dsDetail.Tables(0).Rows
                _configColumnName = _rowDetail("ConfigColName")
                _configColumnHead = _rowDetail("PriceConfigName")


                _CGSTAmount = _CGSTAmount + CDbl(_rowDetail("CGSTAmount"))
                _SGSTAmount = _SGSTAmount + CDbl(_rowDetail("SGSTAmount"))
                _IGSTAmount = _IGSTAmount + CDbl(_rowDetail("IGSTAmount"))
                _CessAmount = _CessAmount + CDbl(_rowDetail("CESSAmount"))
                _TaxAmount = _TaxAmount + CDbl(_rowDetail("TaxAmount"))
                _caseQuantity = _caseQuantity + CDbl(_rowDetail("QuantityPB"))
                _MRPTotalValue = _MRPTotalValue + CDbl(_rowDetail("MRPTotal"))
            Next

            'Binding Data to Report*************************************************07-05-2018
            RepT.cellSNo.DataBindings.Add("Text", _dsDetail, "ProductDetail.SNo")
            RepT.cellPName.DataBindings.Add("Text", _dsDetail, "ProductDetail.ProductName")
            RepT.cellMRP.DataBindings.Add("Text", _dsDetail, "ProductDetail.UnitMRP")
            RepT.cellTaxDescription.DataBindings.Add("Text", _dsDetail, "ProductDetail.TaxDescription")
            RepT.cellTaxAmount.DataBindings.Add("Text", _dsDetail, "ProductDetail.TaxAmount")
            RepT.cellQuantity.DataBindings.Add("Text", _dsDetail, "ProductDetail.Quantity")
            RepT.cellAmount.DataBindings.Add("Text", _dsDetail, "ProductDetail.MRPTotal")
            RepT.CellBilledUOMQty.DataBindings.Add("Text", _dsDetail, "ProductDetail.QuantityPB")
            RepT.Parameters("Precision").Value = _pricePrecision


            Dim _UseMRPColumn As Boolean
            _UseMRPColumn = Helper.GetOptionValue(1, 20, Convert.ToInt32(_fromStoreCode), Con, Nothing)
            ' The total is formatted with the price precision string; with no detail rows it
            ' formats zero.
            RepT.cellTotalAmount.Text = Format(_MRPTotalValue, _pricePrecision)
            'newly added on 02_03_2017

            RepT.cellTotQty.Text = Math.Abs(CDbl(xmlnodeForHeaderDetails.Attributes("NetQuantity").Value))
            ' The case-quantity sum is assigned unformatted, so 2.5 prints as "2.5".
            RepT.cellTotalCaseQty.Text = _caseQuantity

            RepT.lblAmtInWords.Text = Helper.AmountInWords(_MRPTotalValue)


            ' The heading is set again with the same value. It must stay before the next line,
            ' which replaces _clientName with the setup client name.
            RepT.cellHead.Text = vbCrLf & _clientName & vbCrLf & sTransactionType & vbCrLf

            ' The terms lookup always uses the setup client name as its folder, even when the
            ' heading used a brand name. A file named after StoreCode, e.g. 12.rtf, takes priority
            ' over the shared Terms.rtf, and if neither exists lblTerms is left unchanged.
            ' HttpContext.Current must exist, so this step only works inside a web request.
            _clientName = Shopaid.Data4Sql.Setup.GetClientName(Con)
            If File.Exists(HttpContext.Current.Server.MapPath("/shopaid/transferoutpages/transferout/Terms/" & _clientName & "/" & Print_StoreCode & ".rtf")) Then
                RepT.lblTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/transferoutpages/transferout/Terms/" & _clientName & "/" & Print_StoreCode & ".rtf"))
            Else
                If File.Exists(HttpContext.Current.Server.MapPath("/shopaid/transferoutpages/transferout/Terms/" & _clientName & "/Terms.rtf")) Then
                    RepT.lblTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/transferoutpages/transferout/Terms/" & _clientName & "/Terms.rtf"))
                End If
            End If

            RepT.lblSign.Text = "Store Keeper/Authorised Officer"
            RepT.lblGreetings.Text = _footerMsg
            ' Remarks get a prefix only when present; otherwise the label is cleared explicitly.
            If xmlnodeForHeaderDetails.Attributes("Remarks").Value <> "" Then
                RepT.lblRemarks.Text = "Remarks :" & xmlnodeForHeaderDetails.Attributes("Remarks").Value
            Else
                RepT.lblRemarks.Text = ""
            End If

            Return RepT
        Catch ex As Exception
            ' Every failure, including the ApplicationExceptions thrown above, is rewrapped with
            ' only its message, so the original exception type and stack trace are not carried to
            ' the caller.
            Throw New ApplicationException("TO Print-" & ex.Message)

        Finally
            ' Con can still be Nothing if GetConnection failed, hence the check before closing.
            If Con IsNot Nothing AndAlso Con.State <> ConnectionState.Closed Then
                Con.Close()
            End If
        End Try
    End Function
End Class
