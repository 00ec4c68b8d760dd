Imports System.Data.Common
Imports System.IO
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Xunit

''' <summary>
''' Prints orders through TalroTro as its host does, against the database that .ci/run prepares.
''' Each test starts from the example's sample rows: store 1, 2026-03-01, order 1001, series A.
''' </summary>
Public Class PrintTests
  Public Sub New()
    Exec(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sample.sql")))
  End Sub

  Private Shared Sub Exec(ByVal sql As String, ByVal ParamArray values As Object())
    Using con As DbConnection = Helper.GetConnection()
      con.Open()
      Using cmd As DbCommand = con.CreateCommand()
        cmd.CommandText = sql
        For i As Integer = 0 To values.Length - 1
          cmd.Parameters.Add(Factory.CreateParameter(con, "p" & i, values(i)))
        Next
        cmd.ExecuteNonQuery()
      End Using
    End Using
  End Sub

  Private Shared Function Print(Optional ByVal storeCode As Integer = 1, Optional ByVal pending As Boolean = False) As RPrint4TalroTro
    Dim po As IPOPrint = New TalroTro()
    po.StoreCode = storeCode
    po.TransactionDate = New Date(2026, 3, 1)
    po.TransactionNumber = 1001
    po.TransactionSeries = "A"
    po.IsPending = pending
    Return CType(po.CreatePrint(), RPrint4TalroTro)
  End Function

  ''' <summary>Each department's name with the product codes of its lines.</summary>
  Private Shared Function Departments(ByVal rep As RPrint4TalroTro) As String()
    Dim ds As DataSet = CType(rep.DetailReport.DataSource, DataSet)
    Return ds.Tables(rep.DetailReport.DataMember).Rows.Cast(Of DataRow)() _
      .Select(Function(d) CStr(d("DeptName")) & ":" & String.Join(",", d.GetChildRows("Dept_Products").Select(Function(l) CStr(l("ProductCode"))))) _
      .ToArray()
  End Function

  <Fact>
  Public Sub PrintsTheOrderFromTheDatabase()
    Dim rep As RPrint4TalroTro = Print()

    Assert.Equal("Talro Tro" & vbCrLf & "Purchase Order", rep.lblStoreName.Text)
    Assert.Equal("Fennoren Retail", rep.lblClientName.Text)
    Assert.Equal("12 MG Road," & vbCrLf & "Ashok Nagar," & vbCrLf & "Near Metro," & vbCrLf & "bangalore 560001." & vbCrLf & "Phone : 080-2555000", rep.lblStAddress.Text)
    Assert.Equal("TIN : TIN-29001" & vbCrLf & "CST No : CST-77001", rep.lblStTINCST.Text)
    Assert.Equal("Supplier Code=S001" & vbCrLf & "Supplier Name=Kaveri & Sons", rep.lblSupplier.Text)
    Assert.Equal("4 Mount Road," & vbCrLf & "Anna Salai," & vbCrLf & "Chennai 600002," & vbCrLf & "Phone : 044-2811000", rep.lblSupAddress.Text)
    Assert.Equal("TIN : TIN-33002" & vbCrLf & "CST No : CST-88002" & vbCrLf & "Credit Terms : 30 days", rep.lblSupTINCST.Text)
    Assert.Equal("PO No : 1001" & vbCrLf & "PO Date : 01/03/2026" & vbCrLf & "Booked By : Ravi Kumar", rep.lblPONoDate.Text)
    Assert.Equal({"25.00", "10000.50", "500.03", "10500.53"}, {rep.lblTotalQty.Text, rep.lblTotalValue.Text, rep.lblTotalTax.Text, rep.lblTotalTotValue.Text})
    Assert.Equal("{0:n2}", rep.cellGrAmount.Summary.FormatString)
    Assert.Equal("DeptClass.DeptName", rep.cellDeptName.DataBindings.Single().DataMember)
    Assert.Equal({"Apparel:P100,P200", "Footwear:P300"}, Departments(rep))
  End Sub

  <Fact>
  Public Sub CancelledOrderSaysSoInTheHeading()
    Exec("UPDATE POHeader SET TransactionValidity = @p0", 1)

    Assert.Equal("Talro Tro" & vbCrLf & "Purchase Order Cancelled", Print().lblStoreName.Text)
  End Sub

  <Fact>
  Public Sub StoreDetailsLeaveOutWhatTheStoreLacks()
    Exec("UPDATE Store SET StoreBrandName = @p0, Address2 = NULL, Address3 = @p1, CityCode = @p2, TINNumber = NULL", "Talro & ""Tro"" <1>", "", 0)
    Dim rep As RPrint4TalroTro = Print()

    Assert.Equal("12 MG Road 560001." & vbCrLf & "Phone : 080-2555000", rep.lblStAddress.Text)
    Assert.Equal(vbCrLf & "CST No : CST-77001", rep.lblStTINCST.Text)
    Assert.Equal("Talro & ""Tro"" <1>" & vbCrLf & "Purchase Order", rep.lblStoreName.Text)
  End Sub

  <Fact>
  Public Sub PendingFlagChoosesBetweenOrdersOfTheSameNumber()
    Exec("INSERT INTO POHeader (StoreCode, POSeries, PONumber, PODate, IsPending, SupplierCode, TotalQty, BookedBy, TotalAmount, TotalVAT)" &
         " VALUES (1, 'A', 1001, '2026-03-01', TRUE, 'S001', 2, @p0, 100, 5);" &
         " INSERT INTO POLine VALUES (1, 'A', 1001, '2026-03-01', TRUE, 1, 'P300', 2, 50, 5, 100)", "Anita Rao")

    Dim pending As RPrint4TalroTro = Print(pending:=True)
    Assert.EndsWith("Booked By : Anita Rao", pending.lblPONoDate.Text)
    Assert.Equal("105.00", pending.lblTotalTotValue.Text)
    Assert.Equal({"Footwear:P300"}, Departments(pending))

    Dim booked As RPrint4TalroTro = Print(pending:=False)
    Assert.EndsWith("Booked By : Ravi Kumar", booked.lblPONoDate.Text)
    Assert.Equal({"Apparel:P100,P200", "Footwear:P300"}, Departments(booked))
  End Sub

  <Fact>
  Public Sub UnknownStoreOrSupplierEndsInApplicationException()
    Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Sub() Print(storeCode:=9))
    Assert.EndsWith("-ssp_GetStoreDetails4PrintOut", ex.Message)

    Exec("UPDATE POHeader SET SupplierCode = @p0", "S999")
    ex = Assert.Throws(Of ApplicationException)(Sub() Print())
    Assert.EndsWith("-ssp_GetSupplierDetails4PrintOut", ex.Message)
  End Sub

  <Fact>
  Public Sub StoreDecimalPlacesReachTheAmounts()
    Exec("UPDATE Store SET DecimalPlaces = @p0", 1)
    Dim rep As RPrint4TalroTro = Print()

    Assert.Equal("500.00", rep.lblTotalTax.Text)
    Dim lines As DataTable = CType(rep.DetailReport.DataSource, DataSet).Tables("Products")
    Assert.Equal({400.3D, 600D, 299.8D}, lines.Rows.Cast(Of DataRow)().Select(Function(l) CDec(l("PurchasePrice"))))
  End Sub
End Class
