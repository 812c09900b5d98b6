' Stand-in for DevExpress (XtraReport and its parameters), written from the callers in src/.
' CreateDocument prints the bands from the rows of DataSource/DataMember (Engine.vb); ExportToText
' writes the printed text; ShowPreview shows the printed pages in a window (Preview.vb).
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports
    Public Enum ScriptLanguage
        VisualBasic
    End Enum
End Namespace

Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Public Property Name As String = ""
        Public Property Type As Type = GetType(String)
        Public Property Value As Object
        Public Property Visible As Boolean = True
    End Class

    Public Class ParameterCollection
        Inherits Collection(Of Parameter)
        Public Sub AddRange(ByVal items As Parameter())
            For Each i In items
                Add(i)
            Next
        End Sub
        ''' <summary>The parameter of that name, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Parameter
            Get
                Return Me.FirstOrDefault(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraReports.UI

    ''' <summary>A report: bands, data and page settings. Sizes are in ReportUnit (hundredths of an
    ''' inch unless set to tenths of a millimetre). DataAdapter and ScriptsSource are kept but never
    ''' run: the caller fills DataSource.</summary>
    Public Class XtraReport
        Inherits XRControl
        Implements ISupportInitialize

        Private _pageHeight, _pageWidth As Integer
        Private _pages As New List(Of PrintedPage)

        Public Sub New()
            Bands = New XRControlCollection(Of Band)(Me)
        End Sub

        Public ReadOnly Property Bands As XRControlCollection(Of Band)
        ''' <summary>A DataSet (with DataMember naming its table; the first table when empty) or a DataTable.</summary>
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property DataAdapter As Object
        Public ReadOnly Property Parameters As New Global.DevExpress.XtraReports.Parameters.ParameterCollection
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property ReportUnit As ReportUnit
        Public Property Landscape As Boolean
        ''' <summary>True: pages break only at a band's PageBreak, never for height.</summary>
        Public Property RollPaper As Boolean
        Public Property SnapGridSize As Single
        Public Property Version As String = ""
        Public Property ScriptLanguage As ScriptLanguage
        Public Property ScriptsSource As String = ""
        Public ReadOnly Property ExportOptions As New ExportOptions

        ''' <summary>Page height; when never set, that of PaperKind (A4 or Letter) in ReportUnit.</summary>
        Public Property PageHeight As Integer
            Get
                Return If(_pageHeight > 0, _pageHeight, CInt(PaperSize().Height))
            End Get
            Set(ByVal value As Integer)
                _pageHeight = value
            End Set
        End Property

        Public Property PageWidth As Integer
            Get
                Return If(_pageWidth > 0, _pageWidth, CInt(PaperSize().Width))
            End Get
            Set(ByVal value As Integer)
                _pageWidth = value
            End Set
        End Property

        Private Function PaperSize() As SizeF
            Dim a4 = PaperKind = PaperKind.A4 OrElse PaperKind = PaperKind.A4Rotated
            Dim s = If(a4, New SizeF(827, 1169), New SizeF(850, 1100))
            If Landscape Xor PaperKind = PaperKind.A4Rotated Then s = New SizeF(s.Height, s.Width)
            If ReportUnit = ReportUnit.TenthsOfAMillimeter Then s = New SizeF(s.Width * 2.54!, s.Height * 2.54!)
            Return s
        End Function

        ''' <summary>The pages of the last CreateDocument.</summary>
        Friend ReadOnly Property Pages As IList(Of PrintedPage)
            Get
                Return _pages
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Prints the report into Pages (see Engine.vb for the order of the bands).</summary>
        Friend Sub CreateDocument()
            Dim p As New ReportPrinter(Me, False)
            p.Run()
            _pages = p.Pages
        End Sub

        ''' <summary>Prints the report again and writes its text: one line per printed band, holding the
        ''' texts of the band's controls from left to right (by left edge, then top; a table's cells,
        ''' a cell's own controls; a hidden or cancelled control is left out, an empty one kept),
        ''' separated by a tab (PrintedPage.ExportSeparator); a pivot grid or subreport in the band
        ''' adds its own lines after the band's line, and a band with nothing to say writes no line.
        ''' A line holding only a form feed (ChrW(12)) separates two pages. Lines end with CR LF;
        ''' the encoding is UTF-8 without a byte order mark.</summary>
        Public Sub ExportToText(ByVal path As String)
            CreateDocument()
            Using w As New IO.StreamWriter(path, False, New System.Text.UTF8Encoding(False))
                w.NewLine = vbCrLf
                For Each pg In _pages
                    If pg.PageNumber > 1 Then w.WriteLine(ChrW(12))
                    For Each l In pg.TextLines()
                        w.WriteLine(l)
                    Next
                Next
            End Using
        End Sub

        ''' <summary>Prints the report again and shows its pages in a window that stays open beside the
        ''' caller (Show, not ShowDialog).</summary>
        Public Sub ShowPreview()
            CreateDocument()
            Dim f As New ReportPreviewForm(Me)
            f.Show()
        End Sub

    End Class

End Namespace
