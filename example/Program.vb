Imports System.Globalization
Imports DevExpress.XtraReports.UI
Imports Fennoren.PO.Transaction
Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Does the host's part: prints one purchase order through the plug-in and shows what the report holds.
''' Arguments: store code, order date (yyyy-MM-dd), order number, series, pending (true/false).
''' </summary>
Module Program
  Function Main(ByVal args As String()) As Integer
    Try
      Dim print As IPOPrint = New TalroTro()
      print.StoreCode = CInt(args(0))
      print.TransactionDate = Date.ParseExact(args(1), "yyyy-MM-dd", CultureInfo.InvariantCulture)
      print.TransactionNumber = CInt(args(2))
      print.TransactionSeries = args(3)
      print.IsPending = Boolean.Parse(args(4))
      Dim report As XtraReport = CType(print.CreatePrint(), XtraReport)

      PrintBands(report)

      Dim depts As DetailReportBand = report.Bands.OfType(Of DetailReportBand)().First()
      Dim lines As DetailReportBand = depts.Bands.OfType(Of DetailReportBand)().First()
      Dim data As DataSet = CType(depts.DataSource, DataSet)
      Dim relation As String = lines.DataMember.Split("."c).Last()
      Dim deptColumns As String() = BoundColumns(depts).ToArray()
      Dim lineColumns As String() = BoundColumns(lines).ToArray()
      Console.WriteLine("== Departments and their lines")
      For Each dept As DataRow In data.Tables(depts.DataMember).Rows
        Console.WriteLine(String.Join(" ", deptColumns.Select(Function(c) dept(c))))
        For Each line As DataRow In dept.GetChildRows(relation)
          Console.WriteLine("  " & String.Join(" | ", lineColumns.Select(Function(c) line(c))))
        Next
      Next
      Return 0
    Catch ex As Exception
      Console.WriteLine(ex.Message)
      Return 1
    End Try
  End Function

  ''' <summary>The Text of each label and table cell, band by band.</summary>
  Sub PrintBands(ByVal parent As XtraReportBase)
    For Each band As Band In parent.Bands
      Console.WriteLine("== " & band.Name)
      For Each label As XRLabel In Labels(band)
        If label.Text <> "" Then Console.WriteLine(label.Text)
      Next
      If TypeOf band Is XtraReportBase Then PrintBands(CType(band, XtraReportBase))
    Next
  End Sub

  Function Labels(ByVal band As Band) As IEnumerable(Of XRLabel)
    Dim cells = band.Controls.OfType(Of XRTable)().SelectMany(Function(t) t.Rows).SelectMany(Function(r) r.Cells)
    Return band.Controls.OfType(Of XRLabel)().Concat(cells)
  End Function

  ''' <summary>The columns that the labels of the band's own detail band are bound to.</summary>
  Function BoundColumns(ByVal band As DetailReportBand) As IEnumerable(Of String)
    Return band.Bands.OfType(Of DetailBand)().SelectMany(AddressOf Labels) _
      .SelectMany(Function(l) l.DataBindings).Select(Function(b) b.DataMember.Split("."c).Last())
  End Function
End Module
