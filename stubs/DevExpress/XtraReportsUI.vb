' Stand-in for DevExpress XtraReports (DevExpress.XtraReports.UI): no rendering, export, preview or
' designer. It keeps the bands, controls, texts, bindings and summaries that the report is given,
' in the order given, so that a host can walk them.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

  Public Class XRControl
    Inherits Component

    Public Property Name As String
    Public Property Text As String
    Public Property Font As Font
    Public Property BackColor As Color
    Public Property BorderColor As Color
    Public Property Borders As BorderSide
    Public Property Location As Point
    Public Property Size As Size
    Public Property Padding As PaddingInfo
    Public Property TextAlignment As TextAlignment
    Public ReadOnly Property StylePriority As New StylePriority
    Public ReadOnly Property DataBindings As New XRBindingCollection
    Public ReadOnly Property Controls As New List(Of XRControl)
  End Class

  Public Class StylePriority
    Public Property UseBackColor As Boolean = True
    Public Property UseBorderColor As Boolean = True
    Public Property UseBorders As Boolean = True
    Public Property UseFont As Boolean = True
    Public Property UseTextAlignment As Boolean = True
  End Class

  Public Class XRLabel
    Inherits XRControl

    Public Property Multiline As Boolean
    Public Property Summary As XRSummary
  End Class

  Public Class XRTableCell
    Inherits XRLabel
  End Class

  Public Class XRTableRow
    Inherits XRControl

    Public ReadOnly Property Cells As New List(Of XRTableCell)
  End Class

  Public Class XRTable
    Inherits XRControl
    Implements ISupportInitialize

    Public ReadOnly Property Rows As New List(Of XRTableRow)

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
  End Class

  Public Class XRPageInfo
    Inherits XRControl

    Public Property Format As String
  End Class

  Public Class XRBinding
    Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
      Me.PropertyName = propertyName
      Me.DataSource = dataSource
      Me.DataMember = dataMember
    End Sub

    Public ReadOnly Property PropertyName As String
    Public ReadOnly Property DataSource As Object
    Public ReadOnly Property DataMember As String
  End Class

  Public Class XRBindingCollection
    Inherits List(Of XRBinding)

    Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
      Add(New XRBinding(propertyName, dataSource, dataMember))
    End Sub
  End Class

  Public Enum SummaryFunc
    Sum
  End Enum

  Public Enum SummaryRunning
    None
    Group
  End Enum

  Public Class XRSummary
    Public Property Func As SummaryFunc
    Public Property Running As SummaryRunning
    Public Property FormatString As String
  End Class

  Public Class Band
    Inherits XRControl

    Public Property Height As Integer
  End Class

  Public Class DetailBand
    Inherits Band
  End Class

  Public Class PageHeaderBand
    Inherits Band
  End Class

  Public Class PageFooterBand
    Inherits Band
  End Class

  Public Class ReportFooterBand
    Inherits Band
  End Class

  Public Class GroupHeaderBand
    Inherits Band
  End Class

  Public Class GroupFooterBand
    Inherits Band
  End Class

  ''' <summary>A band that holds bands of its own, walked over DataSource and DataMember.</summary>
  Public Class XtraReportBase
    Inherits Band

    Public ReadOnly Property Bands As New List(Of Band)
    Public Property DataSource As Object
    Public Property DataMember As String
  End Class

  Public Class DetailReportBand
    Inherits XtraReportBase
  End Class

  Public Class XtraReport
    Inherits XtraReportBase
    Implements ISupportInitialize

    Public Property Margins As Printing.Margins
    Public Property PageWidth As Integer
    Public Property PaperKind As Printing.PaperKind
    Public Property Version As String

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
  End Class

End Namespace
