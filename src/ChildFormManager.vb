''' <summary>
''' Opens the program's child windows inside the main window. A form that does not allow several
''' copies is brought forward when one of its kind (one per MultipleFormName, where it has one)
''' is already open.
''' </summary>
Public Class ChildFormManager
    Private mParent As Form
    Private mForms As New List(Of IChildForm)

    Public Sub New(ByVal Parent As Form)
        mParent = Parent
    End Sub

    Public Sub ShowForm(ByVal ChildForm As IChildForm)
        If Not ChildForm.AllowMultiple Then
            For Each openForm As IChildForm In mForms
                If openForm.GetType() Is ChildForm.GetType() AndAlso (String.IsNullOrEmpty(openForm.MultipleFormName) OrElse openForm.MutipleFormNameExists(ChildForm.MultipleFormName)) Then
                    CType(ChildForm, Form).Dispose()
                    CType(openForm, Form).Activate()
                    Return
                End If
            Next
        End If
        ChildForm.ChildFormManager = Me
        mForms.Add(ChildForm)
        AddHandler CType(ChildForm, Form).FormClosed, Sub() RemoveFormFromList(ChildForm)
        CType(ChildForm, Form).MdiParent = mParent
        CType(ChildForm, Form).Show()
    End Sub

    Public Sub RemoveFormFromList(ByVal ChildForm As IChildForm)
        mForms.Remove(ChildForm)
    End Sub
End Class
