<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmQuickStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Every WithEvents control field is Nothing until InitializeComponent runs, so no code in this
    ''' constructor may touch a control before that call. The DebuggerNonUserCode attribute makes
    ''' the debugger step over this method when only user code is shown.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form has to be constructed before InitializeComponent adds controls to it, so
        ' this call must stay first.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are disposed only when disposing is True, meaning Dispose was called
        ' explicitly rather than from the finalizer.
        If disposing Then
            ' components stays Nothing when the designer has added no non-visual components, so
            ' this check keeps Dispose from failing on such a form.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' MyBase.Dispose runs whether or not disposing is True, so the base form still releases
        ' its window handle and child controls on the finalizer path, where managed objects such
        ' as components must not be touched.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents KryptonLabel35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents G As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel27 As ComponentFactory.Krypton.Toolkit.KryptonLabel

#End Region

    ''' <summary>
    ''' These fields sit outside the designer region, so regenerating that region leaves them in
    ''' place. Each one starts as Nothing, and code that reads it before it is assigned gets a null
    ''' reference.
    ''' </summary>
    Private mStats As StatViewCollection
    Private mCurrentStat As StatView
    ''' <summary>
    ''' Like the other two fields, this one is declared here and not in the designer region.
    ''' </summary>
    Private mChildFormManager As ChildFormManager

End Class
