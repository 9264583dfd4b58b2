' Stand-in for the Krypton Toolkit control suite (ComponentFactory.Krypton.Toolkit), built on plain
' WinForms controls. Each Krypton control derives from the WinForms control it stands for and adds
' only the members the StatManager forms use.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonLabel
        Inherits Label

        Public Sub New()
            AutoSize = True
            TextAlign = ContentAlignment.MiddleLeft
            Values = New ContentValues(Me)
            StateCommon = New PaletteLabelState(Me)
            StateNormal = New PaletteLabelState(Me)
            ' StateDisabled has no owner label, so its font and alignment are stored but never
            ' applied. A disabled label keeps the look set through StateCommon or StateNormal,
            ' unlike Krypton, which draws a disabled label from StateDisabled.
            StateDisabled = New PaletteLabelState(Nothing)
        End Sub

        Public ReadOnly Property Values() As ContentValues
        Public ReadOnly Property StateCommon() As PaletteLabelState
        Public ReadOnly Property StateNormal() As PaletteLabelState
        Public ReadOnly Property StateDisabled() As PaletteLabelState
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Property PanelBackStyle() As PaletteBackStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button

        Public Sub New()
            Values = New ButtonValues(Me)
        End Sub

        Public ReadOnly Property Values() As ButtonValues
    End Class

    ''' <summary>A check box drawn as a button. Inside a KryptonCheckSet a click does not uncheck it.</summary>
    Public Class KryptonCheckButton
        Inherits CheckBox

        Friend InCheckSet As Boolean

        Public Sub New()
            Appearance = Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values() As ContentValues
        Public Property ButtonStyle() As ButtonStyle
        Public ReadOnly Property StateCommon() As New PaletteBorderState
        Public ReadOnly Property StateCheckedNormal() As New PaletteBorderState
        Public ReadOnly Property StateCheckedTracking() As New PaletteBorderState

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If InCheckSet AndAlso Checked Then
                AutoCheck = False
                MyBase.OnClick(e)
                AutoCheck = True
            Else
                MyBase.OnClick(e)
            End If
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values() As ContentValues
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values() As ContentValues
    End Class

    Public Class KryptonDataGridView
        Inherits DataGridView

        ''' <summary>
        ''' BackStyle on StateCommon is stored only, and the grid keeps its plain WinForms look,
        ''' unlike Krypton, which paints the grid background in that style.
        ''' </summary>
        Public ReadOnly Property StateCommon() As New PaletteGridState
    End Class

    ''' <summary>A bold heading line; Values.Heading is its Text.</summary>
    Public Class KryptonHeader
        Inherits Label

        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
            Font = New Font(Font, FontStyle.Bold)
            Values = New HeaderValues(Me)
        End Sub

        Public ReadOnly Property Values() As HeaderValues
    End Class

    ''' <summary>A bordered container; child controls go into Panel.</summary>
    Public Class KryptonGroup
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            ' The border is always one fixed single line. GroupBorderStyle and the Border settings
            ' on StateCommon and StateNormal change nothing, unlike Krypton, which draws the
            ' border from them, including rounding and width.
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(Panel)
        End Sub

        Public ReadOnly Property Panel() As New KryptonPanel With {.Dock = DockStyle.Fill}
        Public Property GroupBackStyle() As PaletteBackStyle
        Public Property GroupBorderStyle() As PaletteBorderStyle
        Public ReadOnly Property StateCommon() As New PaletteBorderState
        Public ReadOnly Property StateNormal() As New PaletteBorderState

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A bordered container with a heading above and a second one below Panel.</summary>
    Public Class KryptonHeaderGroup
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly mPrimary As New KryptonHeader With {.Dock = DockStyle.Top}
        Private ReadOnly mSecondary As New KryptonHeader With {.Dock = DockStyle.Bottom}
        Private mHeaderVisibleSecondary As Boolean = True

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(Panel)
            Controls.Add(mPrimary)
            Controls.Add(mSecondary)
        End Sub

        Public ReadOnly Property Panel() As New KryptonPanel With {.Dock = DockStyle.Fill}
        Public Property GroupBorderStyle() As PaletteBorderStyle
        Public Property HeaderStylePrimary() As HeaderStyle

        ''' <summary>
        ''' Description and Image set through these header values are stored only, while Krypton
        ''' shows them on the header beside the heading.
        ''' </summary>
        Public ReadOnly Property ValuesPrimary() As HeaderValues
            Get
                Return mPrimary.Values
            End Get
        End Property

        Public ReadOnly Property ValuesSecondary() As HeaderValues
            Get
                Return mSecondary.Values
            End Get
        End Property

        Public Property HeaderVisibleSecondary() As Boolean
            Get
                Return mHeaderVisibleSecondary
            End Get
            Set(ByVal value As Boolean)
                mHeaderVisibleSecondary = value
                mSecondary.Visible = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Keeps exactly one of its check buttons checked.</summary>
    Public Class KryptonCheckSet
        Inherits Component

        Private mCheckedButton As KryptonCheckButton

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
            CheckButtons = New KryptonCheckButtonCollection(Me)
        End Sub

        Public ReadOnly Property CheckButtons() As KryptonCheckButtonCollection

        Public Property CheckedButton() As KryptonCheckButton
            Get
                Return mCheckedButton
            End Get
            Set(ByVal value As KryptonCheckButton)
                mCheckedButton = value
                For Each button As KryptonCheckButton In CheckButtons
                    button.Checked = button Is value
                Next
            End Set
        End Property

        Friend Sub OnButtonCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim button As KryptonCheckButton = DirectCast(sender, KryptonCheckButton)
            If button.Checked AndAlso button IsNot mCheckedButton Then CheckedButton = button
        End Sub
    End Class

    Public Class KryptonCheckButtonCollection
        Inherits Collection(Of KryptonCheckButton)

        Private ReadOnly mOwner As KryptonCheckSet

        Friend Sub New(ByVal owner As KryptonCheckSet)
            mOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As KryptonCheckButton)
            MyBase.InsertItem(index, item)
            item.InCheckSet = True
            AddHandler item.CheckedChanged, AddressOf mOwner.OnButtonCheckedChanged
            If item.Checked Then mOwner.CheckedButton = item
        End Sub
    End Class

End Namespace
