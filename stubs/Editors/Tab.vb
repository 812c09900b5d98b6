' Stand-in for DevExpress (DevExpress.XtraTab and the XtraGauges component the screen declares),
' written from the callers: the tab control is a TabControl; the gauge layer is a bare component.
Imports System.ComponentModel

Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl

        Public ReadOnly Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
        End Property
    End Class

    Public Class XtraTabPage
        Inherits TabPage
    End Class

End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Digital

    Public Class DigitalBackgroundLayerComponent
        Inherits Component
    End Class

End Namespace
