''' <summary>
''' Holds an enabled switch and an adjustment factor for control fonts, and AdjustFont checks the
''' enabled switch and a needs-adjusting flag before acting on a control collection.
''' </summary>
Public Class FontDPIAdjuster

#Region "Member Variables"

    ''' <summary>PrivateMember</summary>
    Private mFontNeedsAdjusted As Boolean
    ''' <summary>
    ''' Starts as True, so AdjustFont's enabled check passes until SetEnabled or Enabled turns it
    ''' off.
    ''' </summary>
    Private mEnabled As Boolean = True
    Private mAdjustmentValue As Single = 1.0

#End Region

#Region "Constructor"

    ''' <summary>Public Creation</summary>
    Public Sub New()
    End Sub

#End Region

#Region "Helper Methods"

    ''' <summary>
    ''' Writes the same field as the Enabled property setter, so either route has the same effect.
    ''' </summary>
    Public Sub SetEnabled(ByVal enabled As Boolean)
        mEnabled = enabled
    End Sub

    ''' <summary>CalculateFontAdjustmentValue</summary>
    Public Sub CalculateFontAdjustmentValue()
    End Sub

#End Region

#Region "Public Properties"

    ''' <summary>Enabled</summary>
    Public Property Enabled() As Boolean
        Get
            Return mEnabled
        End Get
        Set(ByVal value As Boolean)
            mEnabled = value
        End Set
    End Property

#End Region

#Region "Public Methods"

    Public Sub AdjustFont(ByVal c As Control.ControlCollection)
        ' Both flags must be True; if either is False the call returns without touching the
        ' collection.
        If mFontNeedsAdjusted AndAlso mEnabled Then
        End If
    End Sub

#End Region

End Class
