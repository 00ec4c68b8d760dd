' Builds a printable purchase-order report for one store and one PO number. CreatePrint opens a
' connection and gets header and detail XML through POPrintHelper. It adds a department/category
' table from a stored procedure and reads store and supplier details as XML. It then fills labels
' of an RPrint4TalroTro report, binds a department-then-products master-detail with per-department
' sums, and sets totals and footer terms. The properties must be set first, because they supply
' the store code, date, number, series and pending flag for every query. The shared connection is
' closed in Finally on both success and failure.
Imports System.Data.Common
Imports System.Xml
Imports System.IO

Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Fennoren.Shopaid.Data4Sql
Imports System.Text
''' <summary>
''' Callers set the IPOPrint properties and then call CreatePrint, which returns the finished report
''' as an Object.
''' </summary>
Public Class TalroTro : Implements IPOPrint

#Region " Constructor - Properties - Methods "

#Region " Properties "
  Dim Print_StoreCode As Integer                                      'Store Code
  Dim Print_TerminalNumber As Integer                                 'Terminal Number
  Dim Print_TransactionDate As Date                                   'TransactionDate Date
  Dim Print_TransactionNumber As Integer 								'TransactionNumber Integer
  Dim Print_TransactionSeries As String 								'TransactionSeries String
  Dim Print_Type As String										    'Type  String
  Dim Print_FilePath As String                                        'FilePath
  Dim Print_Mode As String										    'Mode String
  Dim Print_ImagePath As String                                       'ImagePath
  Dim Print_IsPending As Boolean
  ''' <summary>
  ''' Set at the start of CreatePrint and used by every database call in it; the Finally block
  ''' closes it.
  ''' </summary>
  Dim Con As DbConnection
  ''' <summary>
  ''' Reused for the category-link stored procedure; its parameters are added once per CreatePrint
  ''' call.
  ''' </summary>
  Dim Cmd As DbCommand
  Dim ParentFolderName As String
  Dim ParamTable As Hashtable
  Dim Adp As DbDataAdapter


#End Region
#Region " Methods "
  Public Function CreatePrint() As Object Implements IPOPrint.CreatePrint
    Dim strPOCopyHeader, strPOCopyDetail As String
    Dim dsPOCopyDetail, dsPOCopyHeader As DataSet
    Try
      Dim poParams As Hashtable = New Hashtable
      Con = Helper.GetConnection()
      If Con.State <> ConnectionState.Open Then
        Con.Open()
      End If
      Dim nPrecision As String
      nPrecision = Fennoren.Web.Help.Helper.GetPrecision4XtraReports(Con, False, Print_StoreCode, False, Nothing, False, Nothing)

      ' The same Hashtable drives both the header and the detail query. The keys are the parameter
      ' names those helpers expect, and IsPending travels as "Status".
      poParams.Add("PODate", Print_TransactionDate)
      poParams.Add("PONumber", Print_TransactionNumber)
      poParams.Add("SCode", Print_StoreCode)
      poParams.Add("Status", Print_IsPending)
      poParams.Add("POSeries", Print_TransactionSeries)
      strPOCopyHeader = Fennoren.Web.Util4POPrint.POPrintHelper.GetPOCopyHeader4Print(Con, poParams, nPrecision)
      strPOCopyDetail = Fennoren.Web.Util4POPrint.POPrintHelper.GetPOCopyDetail4Print(Con, poParams, nPrecision)

      Dim mr As System.IO.StringReader
      ' Each XML string is read into its own DataSet. The header's first table and first row are
      ' read throughout the rest of the method, so the header XML must hold at least one row.
      mr = New System.IO.StringReader(strPOCopyHeader)
      dsPOCopyHeader = New DataSet
      dsPOCopyHeader.ReadXml(mr)


      mr = New System.IO.StringReader(strPOCopyDetail)
      dsPOCopyDetail = New DataSet
      dsPOCopyDetail.ReadXml(mr)
      ' The product table is renamed before Fill so the relation path "DeptClass.Dept_Products"
      ' and the cell bindings can use a fixed name. It also means the adapter's rows go into a new
      ' table instead of this one.
      dsPOCopyDetail.Tables(0).TableName = "Products"

      Cmd = Helper.GetCommand()
      Adp = Helper.GetDataAdapter()
      Cmd.Connection = Con
      Cmd.CommandType = CommandType.StoredProcedure
      Cmd.CommandText = "ssp_CategorySubCategoryLink4PO"

      ' Unlike poParams, the PO series is not sent to this procedure; only store, date, number and
      ' status are.
      Cmd.Parameters.Add(Factory.CreateParameter(Con, "SCode", Print_StoreCode))
      Cmd.Parameters.Add(Factory.CreateParameter(Con, "PODate", Print_TransactionDate))
      Cmd.Parameters.Add(Factory.CreateParameter(Con, "PONumber", Print_TransactionNumber))
      Cmd.Parameters.Add(Factory.CreateParameter(Con, "Status", Print_IsPending))


      Adp.SelectCommand = Cmd
      ' Fill appends the procedure's result after Products, so the first result set lands at index
      ' 1 and is renamed DeptClass.
      Adp.Fill(dsPOCopyDetail)
      dsPOCopyDetail.Tables(1).TableName = "DeptClass"
      'Added for Precision
      nPrecision = Fennoren.Web.Help.Helper.GetPrecision4Reports()

      ''''For binding address of Store.....


      Dim strXML As String
      Dim xmlDoc As XmlDocument
      Dim storeNode As XmlNode
      Dim stAddress As StringBuilder = New StringBuilder
      strXML = Fennoren.Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
      ' Only text containing the StoreDetails root is parsed. Any other result is treated as an
      ' error message and thrown with the procedure name appended.
      If strXML.Contains("<StoreDetails>") Then
        xmlDoc = New XmlDocument
        xmlDoc.LoadXml(strXML)
      Else
        Throw New ApplicationException(strXML + "-ssp_GetStoreDetails4PrintOut")
      End If
      ' Only the first Store element is used. Every attribute read below must be present, because
      ' a missing one makes Attributes(...) return Nothing and the .Value access fails.
      storeNode = xmlDoc.SelectSingleNode("//StoreDetails/Store")
      ' Address lines are joined with "," plus a line break, skipping empty parts. For example,
      ' Address1 "12 Main St", Address2 "", Address3 "Block B", City 5, CityName "NORTHTOWN",
      ' Pincode "560001" and LandLine "123" give "12 Main St,\r\nBlock B,\r\nnorthtown
      ' 560001.\r\nPhone : 123".
      If storeNode.Attributes("Address1").Value <> "" Then
        stAddress.Append(storeNode.Attributes("Address1").Value)

      End If
      If storeNode.Attributes("Address2").Value <> "" Then
        stAddress.Append("," + vbCrLf + storeNode.Attributes("Address2").Value)

      End If
      If storeNode.Attributes("Address3").Value <> "" Then
        stAddress.Append("," + vbCrLf + storeNode.Attributes("Address3").Value)

      End If
      ' City is compared with 0 as a number through late binding, so a City of 0 leaves out the
      ' city line. The store's city name is lowercased, but the supplier's is not.
      If storeNode.Attributes("City").Value <> 0 Then
        stAddress.Append("," + vbCrLf + LCase(storeNode.Attributes("CityName").Value))

      End If
      If storeNode.Attributes("Pincode").Value <> String.Empty Then
        stAddress.Append(" " + storeNode.Attributes("Pincode").Value)
      End If
      If storeNode.Attributes("LandLine").Value <> String.Empty Then
        stAddress.Append("." + vbCrLf + "Phone : " + storeNode.Attributes("LandLine").Value)

      End If
      Dim rep As RPrint4TalroTro = New RPrint4TalroTro
      rep.lblStAddress.Text = stAddress.ToString()
      ' The one StringBuilder is reused for every label block, so it is cleared after each label
      ' takes its text.
      stAddress.Remove(0, stAddress.Length)
      rep.lblClientName.Text = Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con)
      ' A TransactionValidity of 1 in the header row switches the title to the cancelled wording;
      ' any other value prints the plain title.
      If dsPOCopyHeader.Tables(0).Rows(0).Item("TransactionValidity") = 1 Then
        rep.lblStoreName.Text = storeNode.Attributes("StoreBrandName").Value + vbCrLf + "Purchase Order Cancelled"

      Else
        rep.lblStoreName.Text = storeNode.Attributes("StoreBrandName").Value + vbCrLf + "Purchase Order"
      End If
      stAddress.Remove(0, stAddress.Length)

      ' TIN and CST appear only when non-empty. If TIN is empty and CST is present, the text
      ' starts with a line break.
      If storeNode.Attributes("TINNumber").Value <> "" Then
        stAddress.Append("TIN : " + storeNode.Attributes("TINNumber").Value)
      End If
      If storeNode.Attributes("CSTNumber").Value <> "" Then
        stAddress.Append(vbCrLf + "CST No : " + storeNode.Attributes("CSTNumber").Value)
      End If
      rep.lblStTINCST.Text = stAddress.ToString
      stAddress.Remove(0, stAddress.Length)

      Dim supxmlNode As XmlNode
      Dim supxmlDoc As XmlDocument
      Dim strSupXML As String
      'Supplier Details
      strSupXML = Fennoren.Web.Help.Helper.GetResult4StoredProcedure("ssp_GetSupplierDetails4PrintOut", dsPOCopyHeader.Tables(0).Rows(0).Item("SupplierCode"))
      ' The supplier is looked up by the SupplierCode in the first header row, with the same
      ' root-tag check and error rethrow used for the store.
      If strSupXML.Contains("<SupplierDetails>") Then
        supxmlDoc = New XmlDocument
        supxmlDoc.LoadXml(strSupXML)
      Else
        Throw New ApplicationException(strSupXML + "-ssp_GetSupplierDetails4PrintOut")
      End If

      supxmlNode = supxmlDoc.SelectSingleNode("//SupplierDetails/Supplier")

      ' This block always shows both code and name, each on its own line, as "key=value".
      stAddress.Append("Supplier Code=" + supxmlNode.Attributes("SupplierCode").Value + vbCrLf)
      stAddress.Append("Supplier Name=" + supxmlNode.Attributes("SupplierName").Value)
      rep.lblSupplier.Text = stAddress.ToString
      stAddress.Remove(0, stAddress.Length)

      If supxmlNode.Attributes("SPAddress1").Value <> String.Empty Then
        stAddress.Append(supxmlNode.Attributes("SPAddress1").Value)

      End If
      If supxmlNode.Attributes("SPAddress2").Value <> String.Empty Then
        stAddress.Append("," + vbCrLf + supxmlNode.Attributes("SPAddress2").Value)

      End If
      If supxmlNode.Attributes("SPAddress3").Value <> String.Empty Then
        stAddress.Append("," + vbCrLf + supxmlNode.Attributes("SPAddress3").Value)

      End If
      ' SPCity gets the same numeric zero test as the store's City. The supplier's phone is joined
      ' with "," and not ".".
      If supxmlNode.Attributes("SPCity").Value <> 0 Then
        stAddress.Append("," + vbCrLf + supxmlNode.Attributes("SPCityName").Value)

      End If
      If supxmlNode.Attributes("SPPinCode").Value <> String.Empty Then
        stAddress.Append(" " + supxmlNode.Attributes("SPPinCode").Value)

      End If
      If supxmlNode.Attributes("SPLandLine").Value <> String.Empty Then
        stAddress.Append("," + vbCrLf + "Phone : " + supxmlNode.Attributes("SPLandLine").Value)

      End If
      rep.lblSupAddress.Text = stAddress.ToString
      stAddress.Remove(0, stAddress.Length)

      ' Unlike the store's block, these three lines are always added, even when a value is empty,
      ' so the label always has three lines.
      stAddress.Append("TIN : " + supxmlNode.Attributes("TDTINNumber").Value)
      stAddress.Append(vbCrLf + "CST No : " + supxmlNode.Attributes("TDCSTNumber").Value)
      stAddress.Append(vbCrLf + "Credit Terms : " + supxmlNode.Attributes("PDCreditTerms").Value)
      rep.lblSupTINCST.Text = stAddress.ToString
      stAddress.Remove(0, stAddress.Length)

      stAddress.Append("PO No : " + CStr(Print_TransactionNumber))
      stAddress.Append(vbCrLf + "PO Date : " + Helper.GetDate(Print_TransactionDate.Date))
      ' "Booked By" is read by position as the eighth column of the header row, so it depends on
      ' the column order of the header XML.
      stAddress.Append(vbCrLf & "Booked By : " & dsPOCopyHeader.Tables(0).Rows(0).ItemArray(7))
      rep.lblPONoDate.Text = stAddress.ToString
      ' This links DeptClass.ID (parent) to Products.ID (child). Passing False adds no unique or
      ' foreign-key constraints, so duplicate department IDs or products without a matching
      ' department do not raise errors.
      dsPOCopyDetail.Relations.Add("Dept_Products", dsPOCopyDetail.Tables(1).Columns("ID"), dsPOCopyDetail.Tables(0).Columns("ID"), False)
      rep.DetailReport.DataSource = dsPOCopyDetail
      ' The outer band repeats once per DeptClass row.
      rep.DetailReport.DataMember = "DeptClass"
      rep.DetailReport1.DataSource = dsPOCopyDetail
      ' The inner band follows the relation, so for each department it lists only the products
      ' whose ID matches.
      rep.DetailReport1.DataMember = "DeptClass" + ".Dept_Products"
      ' Product cells use the full relation path, so they resolve against the inner band's current
      ' child row.
      rep.cellProductCode.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.ProductCode")
      rep.cellEANCode.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.EANCode")
      rep.cellStyleNo.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.AlternateProductCodes")
      rep.cellProductName.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.ProductName")
      rep.cellLabel.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.ToonLabel")
      rep.cellGender.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.Gender")
      rep.cellSize.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.Size")
      rep.cellColor.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.Color")
      rep.cellSeason.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.Season")
      rep.cellUnitPrice.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.PurchasePrice")
      rep.cellQty.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.StockOrdered")
      rep.cellTaxAmt.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.Vat")
      rep.cellAmount.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.NetAmount")
      rep.cellClassName.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.Class")
      rep.cellSubClassName.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.Dept_Products.SubClass")
      ' The department name binds to the parent table and therefore prints once per outer band.
      rep.cellDeptName.DataBindings.Add("Text", dsPOCopyDetail, "DeptClass.DeptName")
      ' Running = Group resets each sum for every department. For example, quantities 2 and 3
      ' under one department show 5, and the next department starts again from zero.
      Dim xrGrpSummary As DevExpress.XtraReports.UI.XRSummary
      xrGrpSummary = New DevExpress.XtraReports.UI.XRSummary()
      xrGrpSummary.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
      xrGrpSummary.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
      xrGrpSummary.FormatString = nPrecision
      rep.cellGrQty.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", dsPOCopyDetail, "DeptClass.Dept_Products.StockOrdered")})
      rep.cellGrQty.Summary = xrGrpSummary

      ' A new XRSummary is made for each cell, so the three group totals do not share one summary
      ' object.
      xrGrpSummary = New DevExpress.XtraReports.UI.XRSummary()
      xrGrpSummary.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
      xrGrpSummary.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
      xrGrpSummary.FormatString = nPrecision
      rep.cellGrTax.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", dsPOCopyDetail, "DeptClass.Dept_Products.VAT")})
      rep.cellGrTax.Summary = xrGrpSummary


      xrGrpSummary = New DevExpress.XtraReports.UI.XRSummary()
      xrGrpSummary.Func = DevExpress.XtraReports.UI.SummaryFunc.Sum
      xrGrpSummary.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
      xrGrpSummary.FormatString = nPrecision
      rep.cellGrAmount.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", dsPOCopyDetail, "DeptClass.Dept_Products.NetAmount")})
      rep.cellGrAmount.Summary = xrGrpSummary

      ' Grand totals come straight from the header row. The "Fixed" named format gives at least
      ' one whole digit and two decimals, so 1234.5 becomes "1234.50".
      rep.lblTotalQty.Text = Format(dsPOCopyHeader.Tables(0).Rows(0).Item("TotalQty"), "FIXED")
      rep.lblTotalTax.Text = Format(dsPOCopyHeader.Tables(0).Rows(0).Item("TotalVAT"), "FIXED")
      rep.lblTotalValue.Text = Format(dsPOCopyHeader.Tables(0).Rows(0).Item("TotalAmount"), "FIXED")

      ' The grand total is the amount plus VAT, each turned into a Double by Val. For example,
      ' 1000 and 50.5 give "1050.50".
      rep.lblTotalTotValue.Text = Format(Val(dsPOCopyHeader.Tables(0).Rows(0).Item("TotalAmount")) + Val(dsPOCopyHeader.Tables(0).Rows(0).Item("TotalVAT")), "FIXED")

      ' The footer terms are fixed text, and the same on every printout from this class.
      rep.lblFoot1.Text = "1. A DULY SIGNED AND STAMPED ORIGINAL INVOICE WITH P.O.NUMBER MENTIONED AND PO COPY MUST ACCOMPANY WTIH THE GOODS TO OUR WAREHOUSE ALWAYS.(PLEASE NOTE IF IT IS A COMPUTER GENERATED INVOICE,PLEASE MENTION THE INVOICE DOES NOT REQUIRE SIGNATURE CLEARLY."
      rep.lblFoot2.Text = "2. ALSO THE COUNTER FOIL OF WAYBILL/ROAD PERMIT (WITH ALL DETAILS MENTIONED) DULY SIGNED AND STAMPED BY THE AUTHORITY MUST ACCOMPANY WITH THE GOODS,WHEREEVER IT IS APPLICABLE."
      rep.lblFoot3.Text = "3. PPACKED GOODS/MERCHANDISE SHOULD BE STRICTLY AS PER OUR PURCHASE ORDER ONLY."
      rep.lblFoot4.Text = "4. EXCESS QUANTITY,ANY FORM OF MIS-MATCH AND DELAYED DELIVERY WILL BE RETURNED BACK AT SUPPLIER COST/RISK WITHOUT WAITING FOR ANY APPROVAL."
      rep.lblFoot5.Text = "5. ALL SUPPLIES SHOULD BE STRICTLY ACCORDING TO DELIVERY DATE MENTIONED ON THE P.O. THE DIFFERENCE BETWEEN DELIVERY DATE AND EXPIRY DATE IS FOR OUR WAREHOUSE TO PROCESS THE GOODS TO OUR STORE."
      rep.lblFoot6.Text = "6. WHEREEVER APPLICABLE, ALL REGULATORY COMPLAINCE MUST BE FULFILL RULES BEFORE DELIVERY OF GGODS TO OUR WAREHOUSE"
      rep.lblFoot7.Text = "7. ALL DISPUTES SUBJECT TO BANGALORE JURISDICTION"
      rep.lblFoot8.Text = "8. TO AVOID ANY DELAY IN PROCESSING THE GOODS,THERE SHOULD BE ONE IN "
      rep.lblFoot9.Text = "9. ONLY PO NUMBER SHOULD BE MENTIONED IN INVOICE/S AND NOT THE REFER"
      rep.lblFoot10.Text = "10. ALL THE CARTON BOXES SHOULD CARRY THE CONCERNED INVOICE AND PO NUMBER"
      rep.lblFoot11.Text = "11. DELIVERY TIMING 9.00 AM - 4.00 PM DURING WORKING DAYS"
      ' The report is returned fully bound. The DataSets stay referenced through the report's data
      ' sources, so rendering still works after the connection closes.
      Return rep
    Catch ex As Exception
      Throw ex
    Finally
      ' The connection is closed on both success and failure. It is closed even if GetConnection
      ' returned one that was already open.
      If Con IsNot Nothing Then
        Con.Close()
      End If
    End Try
  End Function

#End Region

#End Region

#Region "Property Implementation"
  Public Property FilePath() As String Implements IPOPrint.FilePath
    Get
      Return Print_FilePath
    End Get
    Set(ByVal Value As String)
      Print_FilePath = Value
    End Set
  End Property

  Public Property Mode() As String Implements IPOPrint.Mode
    Get
      Return Print_Mode
    End Get
    Set(ByVal Value As String)
      Print_Mode = Value
    End Set
  End Property

  ''' <summary>
  ''' The store code keys the precision lookup, both helper queries, the category procedure and the
  ''' store-details lookup.
  ''' </summary>
  Public Property StoreCode() As Integer Implements IPOPrint.StoreCode
    Get
      Return Print_StoreCode
    End Get
    Set(ByVal Value As Integer)
      Print_StoreCode = Value
    End Set
  End Property

  Public Property TerminalNumber() As Integer Implements IPOPrint.TerminalNumber
    Get
      Return Print_TerminalNumber
    End Get
    Set(ByVal Value As Integer)
      Print_TerminalNumber = Value
    End Set
  End Property

  ''' <summary>
  ''' Only the date part of this value is printed, via Helper.GetDate. The full value is passed to
  ''' the queries.
  ''' </summary>
  Public Property TransactionDate() As Date Implements IPOPrint.TransactionDate
    Get
      Return Print_TransactionDate
    End Get
    Set(ByVal Value As Date)
      Print_TransactionDate = Value
    End Set
  End Property

  ''' <summary>
  ''' The PO number is sent to every PO query and also printed as "PO No" on the report.
  ''' </summary>
  Public Property TransactionNumber() As Integer Implements IPOPrint.TransactionNumber
    Get
      Return Print_TransactionNumber
    End Get
    Set(ByVal Value As Integer)
      Print_TransactionNumber = Value
    End Set
  End Property

  ''' <summary>
  ''' The series reaches only the header and detail helpers through poParams.
  ''' </summary>
  Public Property TransactionSeries() As String Implements IPOPrint.TransactionSeries
    Get
      Return Print_TransactionSeries
    End Get
    Set(ByVal Value As String)
      Print_TransactionSeries = Value
    End Set
  End Property

  Public Property Type() As String Implements IPOPrint.Type
    Get
      Return Print_Type
    End Get
    Set(ByVal Value As String)
      Print_Type = Value
    End Set
  End Property
  ''' <summary>
  ''' This flag is sent as the "Status" parameter to both helpers and to the category procedure.
  ''' </summary>
  Public Property IsPending() As Boolean Implements IPOPrint.IsPending
    Get
      Return Print_IsPending
    End Get
    Set(ByVal Value As Boolean)
      Print_IsPending = Value
    End Set
  End Property
  Public Property ImagePath() As String Implements IPOPrint.ImagePath
    Get
      Return Print_ImagePath
    End Get
    Set(ByVal Value As String)
      Print_ImagePath = Value
    End Set
  End Property

#End Region

End Class
