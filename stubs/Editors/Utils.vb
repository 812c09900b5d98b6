' Stand-in for DevExpress (DevExpress.Utils appearance types and DevExpress.LookAndFeel), written from
' the callers: the designers set these as plain properties; an appearance that belongs to a control
' passes its font on to that control.
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
    End Enum

    Public Enum VertAlignment
        [Default]
    End Enum

    Public Enum WordWrap
        [Default]
    End Enum

    Public Enum Trimming
        [Default]
    End Enum

    Public Enum HKeyPrefix
        [Default]
    End Enum

    Public Enum ToolTipIconType
        None
    End Enum

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
        Public Property Trimming As Trimming
        Public Property HotkeyPrefix As HKeyPrefix
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
    End Class

    Public Class AppearanceObject
        Private ReadOnly owner As Control

        Friend Sub New()
        End Sub

        ''' <summary>An appearance of a control: its Font is the control's font.</summary>
        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public ReadOnly Property TextOptions As New TextOptions
        Public ReadOnly Property Options As New AppearanceOptions
        Public Property GradientMode As LinearGradientMode
        Public Property ImageAlign As ContentAlignment

        Public WriteOnly Property Font As Font
            Set(value As Font)
                If owner IsNot Nothing Then owner.Font = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle
    End Class

End Namespace
