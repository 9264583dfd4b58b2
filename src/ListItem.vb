''' <summary>
''' Holds a string value paired with the text shown for it, set through either constructor or the
''' two properties.
''' </summary>
Public Class ListItem
  Private mValue As String
  Private mDisplay As String

  Public Property Value() As String
    Get
      Return Me.mValue
    End Get
    Set(ByVal Value As String)
      Me.mValue = Value
    End Set
  End Property

  Public Property Display() As String
    Get
      Return Me.mDisplay
    End Get
    Set(ByVal Value As String)
      Me.mDisplay = Value
    End Set
  End Property

  Public Sub New()

  End Sub

  Public Sub New(ByVal Val As String, ByVal Display As String)
    Me.mValue = Val
    Me.mDisplay = Display

  End Sub
End Class
