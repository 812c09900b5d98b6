' Stand-in for DevExpress (DevExpress.XtraBars and .Alerter), written from the callers: a bar is a
' ToolStrip in a docked panel, its buttons are ToolStrip buttons that raise ItemClick, and an alert is a
' small window that closes itself.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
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

        Public Sub New()
            TextImageRelation = Windows.Forms.TextImageRelation.ImageAboveText
        End Sub

        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)

        ''' <summary>Never takes the button off the bar.</summary>
        Public WriteOnly Property Visibility As BarItemVisibility
            Set(value As BarItemVisibility)
                Available = value = BarItemVisibility.Always
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs())
        End Sub
    End Class

    Public Class BarStaticItem
        Inherits ToolStripLabel
    End Class

End Namespace

Namespace DevExpress.XtraBars.Alerter

    ''' <summary>Show opens a small window at the bottom right of the screen, without waiting; it closes
    ''' itself after seven seconds.</summary>
    Public Class AlertControl
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Private Const CloseAfter As Integer = 7000

        Public Sub Show(owner As Form, caption As String, text As String, hotText As String, image As Image)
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
