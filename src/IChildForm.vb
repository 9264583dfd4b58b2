''' <summary>
''' Contract that lets a ChildFormManager track a form: display name, whether copies may coexist, an
''' optional toolstrip, and instance-name checks.
''' </summary>
Public Interface IChildForm

    ReadOnly Property DisplayName() As String
    ReadOnly Property AllowMultiple() As Boolean
    Property ChildFormManager() As ChildFormManager
    ReadOnly Property ToolStrip() As System.Windows.Forms.ToolStrip
    ReadOnly Property MultipleFormName() As String
    ReadOnly Property MutipleFormNameExists(ByVal formName As String) As Boolean

End Interface
