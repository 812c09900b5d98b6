' Stand-in for DevExpress (DevExpress.XtraBars and .Alerter), written from the callers: a bar is a
' ToolStrip in a docked panel, its items are ToolStrip items that raise ItemClick, and an alert is a
' small window that closes itself.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As ToolStripItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As ToolStripItem
    End Class

    ''' <summary>Holds the form's bars, its controller and the editors' settings.</summary>
    Public Class BarManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public Property Controller As BarAndDockingController
    End Class

    Public Class BarAndDockingController
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class Bar
        Inherits ToolStrip

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
        End Sub
    End Class

    ''' <summary>The panel on one edge of the form that holds the bars docked there.</summary>
    Public Class BarDockControl
        Inherits Panel
    End Class

    ''' <summary>A button with its caption under the glyph. PerformClick raises ItemClick.</summary>
    Public Class BarLargeButtonItem
        Inherits ToolStripButton
        Private visibilityValue As BarItemVisibility

        Public Sub New()
            TextImageRelation = Windows.Forms.TextImageRelation.ImageAboveText
        End Sub

        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)

        ''' <summary>Never and OnlyInCustomizing take the button off the bar.</summary>
        Public Property Visibility As BarItemVisibility
            Get
                Return visibilityValue
            End Get
            Set(value As BarItemVisibility)
                visibilityValue = value
                Available = value = BarItemVisibility.Always OrElse value = BarItemVisibility.OnlyInRuntime
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits ToolStripLabel
        Private visibilityValue As BarItemVisibility

        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)

        Public Property Visibility As BarItemVisibility
            Get
                Return visibilityValue
            End Get
            Set(value As BarItemVisibility)
                visibilityValue = value
                Available = value = BarItemVisibility.Always OrElse value = BarItemVisibility.OnlyInRuntime
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Alerter

    ''' <summary>One message that an AlertControl has shown.</summary>
    Public Class AlertInfo
        Public Sub New(caption As String, text As String, hotText As String, image As Image)
            Me.Caption = caption
            Me.Text = text
            Me.HotText = hotText
            Me.Image = image
        End Sub

        Public ReadOnly Property Caption As String
        Public ReadOnly Property Text As String
        Public ReadOnly Property HotText As String
        Public ReadOnly Property Image As Image
    End Class

    ''' <summary>Show opens a small window at the bottom right of the screen, without waiting; it closes
    ''' itself after seven seconds. ShownAlerts lists every message shown, oldest first.</summary>
    Public Class AlertControl
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property ShownAlerts As New List(Of AlertInfo)
        Private Const CloseAfter As Integer = 7000

        Public Sub Show(owner As Form, caption As String, text As String, hotText As String, image As Image)
            ShownAlerts.Add(New AlertInfo(caption, text, hotText, image))
            Dim window As New Form With {.Text = caption, .FormBorderStyle = FormBorderStyle.FixedToolWindow,
                .ShowInTaskbar = False, .TopMost = True, .StartPosition = FormStartPosition.Manual,
                .ClientSize = New Size(320, 90)}
            window.Controls.Add(New Label With {.Text = text, .Dock = DockStyle.Fill, .Padding = New Padding(4)})
            window.Controls.Add(New Label With {.Text = hotText, .Dock = DockStyle.Bottom, .Height = 34,
                .ForeColor = Color.Blue, .Padding = New Padding(4)})
            window.Controls.Add(New PictureBox With {.Image = image, .Dock = DockStyle.Left, .Width = 56,
                .SizeMode = PictureBoxSizeMode.CenterImage})
            Dim area = If(owner IsNot Nothing, Screen.FromControl(owner), Screen.PrimaryScreen).WorkingArea
            window.Location = New Point(area.Right - window.Width - 8, area.Bottom - window.Height - 8)
            Dim closer As New Timer With {.Interval = CloseAfter}
            AddHandler closer.Tick, Sub()
                                        closer.Dispose()
                                        window.Close()
                                    End Sub
            AddHandler window.FormClosed, Sub() closer.Dispose()
            closer.Start()
            If owner IsNot Nothing AndAlso Not owner.IsDisposed Then window.Show(owner) Else window.Show()
        End Sub
    End Class

End Namespace
