' Stand-in for DevExpress (DevExpress.XtraReports.UI bands), written from the callers in src/.
' How the bands print (order, grouping, pages) is in Engine.vb.
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraReports.UI

    Public Enum PageBreak
        None
        BeforeBand
        BeforeBandExceptFirstEntry
    End Enum

    <Flags()> Public Enum PrintOnPages
        AllPages = 0
        NotWithReportHeader = 1
    End Enum

    Public Enum XRColumnSortOrder
        None
        Ascending
    End Enum

    Public Enum GroupUnion
        None
        WithFirstDetail
    End Enum

    Public Enum GroupFooterUnion
        None
    End Enum

    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum

    ''' <summary>A grouping or sorting column of a group header or of the detail band.</summary>
    Public Class GroupField
        Public Sub New(ByVal fieldName As String, ByVal sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
        Friend ReadOnly Property FieldName As String
        Friend ReadOnly Property SortOrder As XRColumnSortOrder
    End Class

    Public Class GroupFieldCollection
        Inherits Collection(Of GroupField)
        Public Sub AddRange(ByVal items As GroupField())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>A band: its HeightF is the height it takes on the page (more when a pivot grid or
    ''' subreport in it grows).</summary>
    Public MustInherit Class Band
        Inherits XRControl
        Public Property PageBreak As PageBreak
        Public Property Expanded As Boolean = True
    End Class

    Public Class DetailBand
        Inherits Band
        ''' <summary>Sorts the rows inside the innermost group.</summary>
        Public ReadOnly Property SortFields As New GroupFieldCollection
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public MustInherit Class PageBand
        Inherits Band
        Public Property PrintOn As PrintOnPages
    End Class

    Public Class PageHeaderBand
        Inherits PageBand
    End Class

    Public Class PageFooterBand
        Inherits PageBand
    End Class

    ''' <summary>Group bands of the same Level belong together; a higher Level is an outer group.</summary>
    Public MustInherit Class GroupBand
        Inherits Band
        Public Property Level As Integer
    End Class

    Public Class GroupHeaderBand
        Inherits GroupBand
        Public ReadOnly Property GroupFields As New GroupFieldCollection
        Public Property GroupUnion As GroupUnion
    End Class

    Public Class GroupFooterBand
        Inherits GroupBand
        Public Property GroupUnion As GroupFooterUnion
    End Class

End Namespace
