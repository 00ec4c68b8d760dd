Imports System.Data.Common
Imports System.IO
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web.Help

Namespace Fennoren.Web.Util4POPrint
  ''' <summary>
  ''' The order's header and detail lines as DataSet XML with its schema, for the Hashtable's
  ''' PODate, PONumber, SCode, Status (pending flag) and POSeries. Amounts are rounded to the
  ''' given number of decimal places.
  ''' </summary>
  Public Class POPrintHelper
    Const OrderFilter As String = " WHERE StoreCode = @SCode AND POSeries = @POSeries AND PONumber = @PONumber" &
                                  " AND PODate = @PODate AND IsPending = @Status"

    ''' <summary>One row; the booker's name is its eighth column.</summary>
    Public Shared Function GetPOCopyHeader4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal precision As String) As String
      Return GetXml(con, "SELECT PONumber, POSeries, PODate, StoreCode, SupplierCode, TransactionValidity, TotalQty, BookedBy," &
                         " TotalAmount, TotalVAT FROM POHeader" & OrderFilter,
                    params, precision, "TotalAmount", "TotalVAT")
    End Function

    ''' <summary>A row a line, with the product's department as ID.</summary>
    Public Shared Function GetPOCopyDetail4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal precision As String) As String
      Return GetXml(con, "SELECT p.DepartmentID AS ID, p.ProductCode, p.EANCode, p.AlternateProductCodes, p.ProductName," &
                         " p.ToonLabel, p.Gender, p.Size, p.Color, p.Season, p.Class, p.SubClass, l.PurchasePrice," &
                         " l.StockOrdered, l.Vat, l.NetAmount FROM POLine l JOIN Product p ON p.ProductCode = l.ProductCode" &
                         OrderFilter & " ORDER BY l.LineNumber",
                    params, precision, "PurchasePrice", "Vat", "NetAmount")
    End Function

    Private Shared Function GetXml(ByVal con As DbConnection, ByVal query As String, ByVal params As Hashtable,
                                   ByVal precision As String, ByVal ParamArray amountColumns As String()) As String
      Dim ds As New DataSet
      Dim adp As DbDataAdapter = Helper.GetDataAdapter()
      adp.SelectCommand = con.CreateCommand()
      adp.SelectCommand.CommandText = query
      For Each entry As DictionaryEntry In params
        adp.SelectCommand.Parameters.Add(Factory.CreateParameter(con, CStr(entry.Key), entry.Value))
      Next
      adp.Fill(ds)
      For Each row As DataRow In ds.Tables(0).Rows
        For Each column As String In amountColumns
          row(column) = Math.Round(CDec(row(column)), CInt(precision), MidpointRounding.AwayFromZero)
        Next
      Next
      Using writer As New StringWriter
        ds.WriteXml(writer, XmlWriteMode.WriteSchema)
        Return writer.ToString()
      End Using
    End Function
  End Class
End Namespace
