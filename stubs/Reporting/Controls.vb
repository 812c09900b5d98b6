' Stand-in for DevExpress (DevExpress.XtraReports.UI controls), written from the callers in src/.
' Looks (fonts, borders, padding, StylePriority, Dpi...) are plain properties; what prints is the
' control's text, worked out by the report's printer (Engine.vb).
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Enum SummaryFunc
        Sum
        DMin
        Custom
    End Enum

    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    Public Enum LineDirection
        Slant
    End Enum

    Public Enum VerticalAnchorStyles
        Top
    End Enum

    Public Enum WinControlDrawMethod
        [Default]
        UseWMPaint
    End Enum

    Public Enum WinControlImageType
        Metafile
    End Enum

    Public Enum WinControlPrintMode
        [Default]
    End Enum

    ''' <summary>Children of a control, band, table or row; adding one sets its Parent.</summary>
    Public Class XRControlCollection(Of T As XRControl)
        Inherits Collection(Of T)
        Private ReadOnly owner As XRControl
        Friend Sub New(ByVal owner As XRControl)
            Me.owner = owner
        End Sub
        Public Sub AddRange(ByVal items As T())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            item.Parent = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>A data binding: PropertyName "Text", DataMember "TABLE.column" (the table part is
    ''' optional) or a Parameter, FormatString "{0:n2}" style.</summary>
    Public Class XRBinding
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.New(propertyName, dataSource, dataMember, "")
        End Sub
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
        ''' <summary>Binds to a report parameter: prints its Value.</summary>
        Public Sub New(ByVal parameter As Global.DevExpress.XtraReports.Parameters.Parameter, ByVal propertyName As String, ByVal formatString As String)
            Me.New(propertyName, Nothing, "", formatString)
            Me.Parameter = parameter
        End Sub
        Friend Property Parameter As Global.DevExpress.XtraReports.Parameters.Parameter
        Friend Property PropertyName As String
        Friend Property DataMember As String
        Friend Property FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)
        Public Sub AddRange(ByVal items As XRBinding())
            For Each i In items
                Add(i)
            Next
        End Sub
        Friend Function Find(ByVal propertyName As String) As XRBinding
            Return Me.FirstOrDefault(Function(b) String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    ''' <summary>Summary of a label over the rows of its Running scope. GetResult returns the value
    ''' worked out for the band now printing, so a BeforePrint handler can read it.</summary>
    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property FormatString As String = ""
        Public Property IgnoreNullValues As Boolean
        Friend Result As Object = DBNull.Value

        Public Function GetResult() As Object
            Return Result
        End Function

        ''' <summary>True when the summary, not the binding, gives the printed value: a running Sum,
        ''' the only function that the reports run.</summary>
        Friend ReadOnly Property Active As Boolean
            Get
                Return Running <> SummaryRunning.None AndAlso Func = SummaryFunc.Sum
            End Get
        End Property

        ''' <summary>Sum of the values as a Decimal; a null, or a text that is no number, adds nothing.</summary>
        Friend Function Compute(ByVal raw As IEnumerable(Of Object)) As Object
            Dim s As Decimal = 0
            For Each v In raw
                Dim d As Decimal
                If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso Decimal.TryParse(Convert.ToString(v), d) Then s += d
            Next
            Return s
        End Function
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
    End Class

    ''' <summary>Base of every report element (controls, bands, the report itself).</summary>
    Public Class XRControl
        Inherits Component

        Public Sub New()
            Controls = New XRControlCollection(Of XRControl)(Me)
        End Sub

        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Dpi As Single = 100.0!
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single = 1.0!
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Property CanGrow As Boolean = True
        Public Property Multiline As Boolean
        Public Property KeepTogether As Boolean
        Public Property AnchorVertical As VerticalAnchorStyles
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public ReadOnly Property Controls As XRControlCollection(Of XRControl)
        Friend Property Parent As XRControl
        ''' <summary>The "[column]" a running-summary label sums, kept from its first Text.</summary>
        Friend SummaryColumn As String

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(ByVal value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        ''' <summary>Raised just before the control prints; e.Cancel = True leaves it out.</summary>
        Public Event BeforePrint As PrintEventHandler

        Friend Sub OnBeforePrint(ByVal e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        ''' <summary>Font used to draw: the control's own, else its parent's.</summary>
        Friend Function EffectiveFont() As Font
            If Font IsNot Nothing Then Return Font
            If Parent IsNot Nothing Then Return Parent.EffectiveFont()
            Return Control.DefaultFont
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Summary As New XRSummary
    End Class

    Public Class XRTableCell
        Inherits XRLabel
        Public Property Weight As Double = 1
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public Sub New()
            Cells = New XRControlCollection(Of XRTableCell)(Me)
        End Sub
        Public ReadOnly Property Cells As XRControlCollection(Of XRTableCell)
        Public Property Weight As Double = 1
    End Class

    ''' <summary>A table: its rows share its height by Weight, a row's cells share its width by Weight.</summary>
    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize
        Public Sub New()
            Rows = New XRControlCollection(Of XRTableRow)(Me)
        End Sub
        Public ReadOnly Property Rows As XRControlCollection(Of XRTableRow)
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineDirection As LineDirection
        Public Property LineStyle As System.Drawing.Drawing2D.DashStyle
        Public Property LineWidth As Integer = 1
    End Class

    ''' <summary>Prints the page of total ("{0} / {1}", the default) or the date and time, through
    ''' Format when set.</summary>
    Public Class XRPageInfo
        Inherits XRControl
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
        Public Property Format As String = ""
    End Class

    ''' <summary>Prints its text (bound or set) instead of the bars.</summary>
    Public Class XRBarCode
        Inherits XRControl
        Public Property Symbology As BarCode.BarCodeGeneratorBase
        Public Property Alignment As TextAlignment
    End Class

    ''' <summary>Prints the document of ReportSource in place, below the band's own line.</summary>
    Public Class XRSubreport
        Inherits XRControl
        Public Property ReportSource As XtraReport
    End Class

    ''' <summary>Prints its WinControl's text (blank for a picture).</summary>
    Public Class WinControlContainer
        Inherits XRControl
        Public Property WinControl As Control
        Public Property PrintMode As WinControlPrintMode
        Public Property ImageType As WinControlImageType
        Public Property DrawMethod As WinControlDrawMethod
    End Class

End Namespace
