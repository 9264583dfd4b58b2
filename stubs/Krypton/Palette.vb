' Stand-in for the Krypton Toolkit control suite (ComponentFactory.Krypton.Toolkit), built on plain
' WinForms controls. This file holds the value, state and palette objects and the enums that the
' StatManager forms set; most of them only store what they are given.
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit

    ''' <summary>Text and images of a label, button, check box or radio button. Text is the control's Text.</summary>
    Public Class ContentValues
        Private ReadOnly mOwner As Control

        Friend Sub New(ByVal owner As Control)
            mOwner = owner
        End Sub

        Public Property Text() As String
            Get
                Return mOwner.Text
            End Get
            Set(ByVal value As String)
                mOwner.Text = value
            End Set
        End Property

        ''' <summary>
        ''' ExtraText and Image are stored only, so the control shows just its Text, unlike Krypton,
        ''' which draws the image and extra text beside it.
        ''' </summary>
        Public Property ExtraText() As String
        Public Property Image() As Image
    End Class

    ''' <summary>Button values, with the (stored only) images for the checked states.</summary>
    Public Class ButtonValues
        Inherits ContentValues

        Friend Sub New(ByVal owner As Control)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property ImageStates() As New ButtonImageStates
    End Class

    Public Class ButtonImageStates
        Public Property ImageCheckedNormal() As Image
        Public Property ImageCheckedPressed() As Image
        Public Property ImageCheckedTracking() As Image
    End Class

    ''' <summary>Heading values. Heading is the owner's Text when there is an owner.</summary>
    Public Class HeaderValues
        Private ReadOnly mOwner As Control

        Friend Sub New(ByVal owner As Control)
            mOwner = owner
        End Sub

        Public Property Heading() As String
            Get
                Return mOwner.Text
            End Get
            Set(ByVal value As String)
                mOwner.Text = value
            End Set
        End Property

        Public Property Description() As String
        Public Property Image() As Image
    End Class

    Public Class PaletteBorder
        Public Property Draw() As InheritBool
        Public Property DrawBorders() As PaletteDrawBorders
        Public Property GraphicsHint() As PaletteGraphicsHint
        Public Property Rounding() As Integer
        Public Property Width() As Integer
    End Class

    Public Class PaletteBorderState
        Public ReadOnly Property Border() As New PaletteBorder
    End Class

    Public Class PaletteGridState
        Public Property BackStyle() As PaletteBackStyle
    End Class

    Public Class PaletteLabelState
        Public ReadOnly Property ShortText() As PaletteContentText
        ''' <summary>
        ''' LongText has no owner label, so its settings never reach the control, unlike Krypton,
        ''' which applies them to the extra text.
        ''' </summary>
        Public ReadOnly Property LongText() As New PaletteContentText(Nothing)

        Friend Sub New(ByVal owner As Label)
            ShortText = New PaletteContentText(owner)
        End Sub
    End Class

    ''' <summary>Text settings. With an owner label, Font and TextH/TextV are applied to it.</summary>
    Public Class PaletteContentText
        Private ReadOnly mOwner As Label
        Private mFont As Font
        Private mTextH As PaletteRelativeAlign
        Private mTextV As PaletteRelativeAlign

        Friend Sub New(ByVal owner As Label)
            mOwner = owner
        End Sub

        Public Property Font() As Font
            Get
                Return mFont
            End Get
            Set(ByVal value As Font)
                mFont = value
                If mOwner IsNot Nothing AndAlso value IsNot Nothing Then mOwner.Font = value
            End Set
        End Property

        Public Property TextH() As PaletteRelativeAlign
            Get
                Return mTextH
            End Get
            Set(ByVal value As PaletteRelativeAlign)
                mTextH = value
                ' Unlike Krypton, which aligns text in its own drawing, this rewrites the label's
                ' TextAlign. Far on a MiddleLeft label gives MiddleRight, and a later TextV of
                ' Near then makes it TopRight.
                Align(If(value = PaletteRelativeAlign.Far, 2, 0), -1)
            End Set
        End Property

        Public Property TextV() As PaletteRelativeAlign
            Get
                Return mTextV
            End Get
            Set(ByVal value As PaletteRelativeAlign)
                mTextV = value
                Align(-1, If(value = PaletteRelativeAlign.Far, 2, 0))
            End Set
        End Property

        Public Property MultiLine() As InheritBool
        Public Property MultiLineH() As PaletteRelativeAlign
        Public Property Trim() As PaletteTextTrim
        Public Property Prefix() As PaletteTextHotkeyPrefix
        Public Property ImageStyle() As PaletteImageStyle

        ' Sets the owner's column (0 left, 2 right) and/or row (0 top, 2 bottom); -1 keeps the current one.
        Private Sub Align(ByVal column As Integer, ByVal row As Integer)
            If mOwner Is Nothing Then Return
            Dim current As Integer = CInt(mOwner.TextAlign)
            Dim currentRow As Integer = If(current >= 256, 2, If(current >= 16, 1, 0))
            Dim bit As Integer = current >> (4 * currentRow)
            If column < 0 Then column = If(bit = 4, 2, bit \ 2)
            If row < 0 Then row = currentRow
            mOwner.TextAlign = CType((1 << column) << (4 * row), ContentAlignment)
        End Sub
    End Class

    <Flags()>
    Public Enum PaletteDrawBorders
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum PaletteRelativeAlign
        Near
        Far
    End Enum

    Public Enum PaletteBackStyle
        ButtonForm
        GridBackgroundLowProfile
        GridBackgroundSheet
        GroupBackRibbon
        GroupBackStack
        HeaderSecondary
        InputControlStandard
        PanelClient
    End Enum

    Public Enum PaletteBorderStyle
        GroupBorderSystem
        GroupPanel
        HeaderForm
        HeaderPrimary
    End Enum

    Public Enum ButtonStyle
        LowProfile
    End Enum

    Public Enum HeaderStyle
        DockInactive
        Form
    End Enum

    Public Enum PaletteGraphicsHint
        AntiAlias
    End Enum

    Public Enum InheritBool
        [True]
    End Enum

    Public Enum PaletteTextTrim
        None
    End Enum

    Public Enum PaletteTextHotkeyPrefix
        None
    End Enum

    Public Enum PaletteImageStyle
        Normal
    End Enum

End Namespace
