' Implements the IChildForm members so that this form reports no multiple-form name:
' MutipleFormNameExists returns False for any name, and MultipleFormName returns an empty string.
Imports System.Data.OleDb
Imports ComponentFactory.Krypton.Toolkit
Imports VistaDB.Provider

Partial Public Class frmTeamStats
    Inherits System.Windows.Forms.Form
    Implements IChildForm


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

End Class
