' Stand-in for DevExpress (DevExpress.Utils types the report layouts use), written from the callers
' in src/: plain values that the designers set and the printing code reads.
Namespace DevExpress.Utils

    ''' <summary>A control's location inside its band or cell, in the report's units.</summary>
    Public Structure PointFloat
        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x
            Me.Y = y
        End Sub
        Friend Property X As Single
        Friend Property Y As Single
    End Structure

    Public Enum DefaultBoolean
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        Numeric
    End Enum

    ''' <summary>Format of a pivot grid cell: FormatString is "f0" style or "{0:...}" style.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
    End Class

End Namespace
