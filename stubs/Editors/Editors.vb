' Stand-in for DevExpress (DevExpress.XtraEditors with .Controls, .Repository and .DXErrorProvider),
' written from the callers: each editor is a thin subclass of the Windows Forms control that does its
' work, with EditValue and Properties where the callers use them.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
    End Enum

    Public Enum ImageAlignToText
        None
    End Enum

    Public Enum LineLocation
        [Default]
    End Enum

    Public Enum LabelLineOrientation
        [Default]
    End Enum

    Public Class XtraForm
        Inherits Form
    End Class

    ''' <summary>The label takes the size of its text (AutoSizeMode Default), so a size measured with
    ''' other fonts does not cut the text off.</summary>
    Public Class LabelControl
        Inherits Label

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property ToolTipIconType As ToolTipIconType
        Public Property AutoSizeMode As LabelAutoSizeMode

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            Dim fit = GetPreferredSize(Drawing.Size.Empty)
            MyBase.SetBoundsCore(x, y, fit.Width, fit.Height, specified)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            FitText()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            FitText()
        End Sub

        Private Sub FitText()
            Size = GetPreferredSize(Drawing.Size.Empty)
        End Sub

        Public Property ImageAlignToText As ImageAlignToText
        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    Public Class TextEdit
        Inherits TextBox
    End Class

    Public Class CheckEdit
        Inherits CheckBox
    End Class

    Public Class GroupControl
        Inherits GroupBox
    End Class

    Public Class MarqueeProgressBarControl
        Inherits ProgressBar

        Public Sub New()
            Style = ProgressBarStyle.Marquee
        End Sub
    End Class

    ''' <summary>EditValue is the picker's date and time.</summary>
    Public Class DateEdit
        Inherits DateTimePicker

        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        Public Property EditValue As Object
            Get
                ' The getter always gives a Date here, so callers never see the Nothing that an
                ' empty DevExpress DateEdit returns.
                Return Value
            End Get
            Set(v As Object)
                ' CDate(Nothing) gives a date before 1753, which DateTimePicker refuses with an
                ' exception, so setting Nothing throws in this stub, whereas a DevExpress DateEdit
                ' accepts Nothing and shows an empty box.
                Value = CDate(v)
            End Set
        End Property
    End Class

    ''' <summary>A drop-down list over Properties.DataSource: EditValue is the ValueMember of the chosen
    ''' row, or Nothing while no row is chosen.</summary>
    Public Class LookUpEdit
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Properties = New RepositoryItemLookUpEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit

        ''' <summary>
        ''' Read-only in this stub, while the DevExpress LookUpEdit also lets code set EditValue to
        ''' choose a row.
        ''' </summary>
        Public ReadOnly Property EditValue As Object
            Get
                If SelectedIndex < 0 Then Return Nothing
                Return SelectedValue
            End Get
        End Property
    End Class

    ''' <summary>One radio button per Properties.Items entry; EditValue is the Value of the checked one.</summary>
    Public Class RadioGroup
        Inherits Panel
        Private valueField As Object

        Public Sub New()
            BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            Properties = New RepositoryItemRadioGroup(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup

        Public Property EditValue As Object
            Get
                Return valueField
            End Get
            Set(v As Object)
                valueField = v
                For Each b As RadioButton In Controls
                    b.Checked = Object.Equals(DirectCast(b.Tag, RadioGroupItem).Value, v)
                Next
            End Set
        End Property

        Friend Sub BuildButtons()
            Do While Controls.Count > 0
                Controls(0).Dispose()
            Loop
            For Each item As RadioGroupItem In Properties.Items
                Dim b As New RadioButton With {.Text = item.Description, .Tag = item,
                    .Checked = Object.Equals(item.Value, valueField)}
                AddHandler b.CheckedChanged, AddressOf ButtonCheckedChanged
                Controls.Add(b)
            Next
            PerformLayout()
        End Sub

        Private Sub ButtonCheckedChanged(sender As Object, e As EventArgs)
            Dim b = DirectCast(sender, RadioButton)
            If b.Checked Then valueField = DirectCast(b.Tag, RadioGroupItem).Value
        End Sub

        ''' <summary>The buttons share the width in one row.</summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If Controls.Count = 0 Then Return
            Dim w = ClientSize.Width \ Controls.Count
            For i = 0 To Controls.Count - 1
                Controls(i).SetBounds(i * w + 4, 0, w - 4, ClientSize.Height)
            Next
        End Sub
    End Class

    ''' <summary>EditValue is the picture.</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Public Sub New()
            Properties = New RepositoryItemPictureEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property ToolTipIconType As ToolTipIconType

        Public WriteOnly Property EditValue As Object
            Set(v As Object)
                ' Only an Image is shown here, and any other value such as a byte array clears the
                ' picture, while a DevExpress PictureEdit also loads images from byte arrays and
                ' lets EditValue be read back.
                Image = TryCast(v, Image)
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
    End Enum

    Public Enum PictureSizeMode
        Zoom
    End Enum

    Public Enum PictureStoreMode
        [Default]
    End Enum

    Public Class RadioGroupItem
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Friend ReadOnly Property Value As Object
        Friend ReadOnly Property Description As String
    End Class

    ''' <summary>Each item added rebuilds the owner's radio buttons.</summary>
    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Private ReadOnly owner As RadioGroup

        Friend Sub New(owner As RadioGroup)
            Me.owner = owner
        End Sub

        Public Sub AddRange(items As RadioGroupItem())
            For Each one In items
                Add(one)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            owner.BuildButtons()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Enum ExportMode
        [Default]
    End Enum

    ''' <summary>An editor's settings; the designers wrap their changes in BeginInit/EndInit.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemRichTextEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem
    End Class

    ''' <summary>DataSource, DisplayMember and ValueMember are those of the owner's list.</summary>
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItem
        Private ReadOnly owner As ComboBox

        Friend Sub New(owner As ComboBox)
            Me.owner = owner
        End Sub

        Public WriteOnly Property DisplayMember As String
            Set(value As String)
                owner.DisplayMember = value
            End Set
        End Property

        Public WriteOnly Property ValueMember As String
            Set(value As String)
                owner.ValueMember = value
            End Set
        End Property

        ''' <summary>A new list starts with no row chosen.</summary>
        Public WriteOnly Property DataSource As Object
            Set(value As Object)
                owner.DataSource = value
                owner.SelectedIndex = -1
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Friend Sub New(owner As RadioGroup)
            Items = New RadioGroupItemCollection(owner)
        End Sub

        Public ReadOnly Property Items As RadioGroupItemCollection
    End Class

    ''' <summary>SizeMode is the owner's; the rest are plain settings.</summary>
    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private ReadOnly owner As PictureBox

        Friend Sub New(owner As PictureBox)
            Me.owner = owner
        End Sub

        Public Property AccessibleRole As AccessibleRole
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public Property BorderStyle As BorderStyles
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property ExportMode As ExportMode
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property PictureAlignment As ContentAlignment
        Public Property PictureStoreMode As PictureStoreMode

        ''' <summary>Zoom, the only mode, fits the picture in the box.</summary>
        Public WriteOnly Property SizeMode As PictureSizeMode
            Set(value As PictureSizeMode)
                ' The value passed is ignored and Zoom is always applied, while DevExpress applies
                ' the mode that is set.
                owner.SizeMode = PictureBoxSizeMode.Zoom
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider

    Public Class DXValidationProvider
        Inherits ErrorProvider

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
