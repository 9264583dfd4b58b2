''' <summary>
''' Edits the team name and manager name. Load builds a TeamInfo from DBConnection and fills both
''' text boxes. Save copies them back, calls Update, closes the form and then calls
''' getTeamVariables. As a single-instance IChildForm, the form leaves its ChildFormManager's list
''' when it closes.
''' </summary>
Public Class frmTeamInfo
    Implements IChildForm

    Dim mTeamInfo As TeamInfo
    Private mChildFormManager As ChildFormManager

    ''' <summary>
    ''' Both the Save and Cancel paths close the form, so each one drops it from the manager's list
    ''' when a manager was assigned.
    ''' </summary>
    Private Sub frmTeamInfo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not mChildFormManager Is Nothing Then
            mChildFormManager.RemoveFormFromList(Me)
        End If
    End Sub

    Private Sub frmTeamInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        mTeamInfo = New TeamInfo(DBConnection)
        txtTeamName.Text = mTeamInfo.TeamName
        txtManagerName.Text = mTeamInfo.ManagerName

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' mTeamInfo is only set in Load, so this handler relies on Load having run first.
        mTeamInfo.TeamName = txtTeamName.Text
        mTeamInfo.ManagerName = txtManagerName.Text
        mTeamInfo.Update()
        ' Close raises FormClosing, which removes this form from the manager before
        ' getTeamVariables runs.
        Me.Close()
        getTeamVariables()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

#Region "IChildForm"
    Public ReadOnly Property AllowMultiple() As Boolean Implements IChildForm.AllowMultiple
        Get
            Return False
        End Get
    End Property

    Public Property ChildFormManager() As ChildFormManager Implements IChildForm.ChildFormManager
        Get
            Return mChildFormManager
        End Get
        Set(ByVal value As ChildFormManager)
            mChildFormManager = value
        End Set
    End Property

    Public ReadOnly Property DisplayName() As String Implements IChildForm.DisplayName
        Get
            Return Me.Text
        End Get
    End Property

    Public ReadOnly Property ToolStrip() As System.Windows.Forms.ToolStrip Implements IChildForm.ToolStrip
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' With AllowMultiple False, instance-name lookups report no match and an empty name.
    ''' </summary>
    Public ReadOnly Property MutipleFormNameExists(ByVal formName As String) As Boolean Implements IChildForm.MutipleFormNameExists
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property MultipleFormName() As String Implements IChildForm.MultipleFormName
        Get
            Return ""
        End Get
    End Property
#End Region

End Class
