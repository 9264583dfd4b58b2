' Draws hit placements as colored circles or as lines from a fixed origin, and in ViewandAdd mode
' lets clicks add or remove them. The items live in a HitPlacementItems collection that the
' constructor creates empty and the property can replace; its ItemsLoaded event triggers a
' repaint. AddItemStart arms add mode with a type and a cross cursor, and the next click goes to
' AddItem, which appends the item, repaints, leaves add mode and raises ItemAdded. Outside add
' mode, a click hit-tests with FindItem and opens a context menu whose Remove entry deletes that
' item. GetImage draws the lines onto a bitmap resource instead of the screen.
Option Explicit On
Option Strict On
Option Infer Off

Imports System.Drawing
Imports System.Drawing.Drawing2D

Public Class HitPlacementControl

    ''' <summary>
    ''' WithEvents keeps the ItemsLoaded handler attached even when the property setter assigns a
    ''' new collection.
    ''' </summary>
    Private WithEvents mHitPlacementItems As HitPlacementItems
    ''' <summary>
    ''' Controls both painting and click handling; ViewOnlyLines ignores clicks entirely.
    ''' </summary>
    Private mDisplayType As HitPlacementDisplayType = HitPlacementDisplayType.ViewandAdd
    Private mAddMode As Boolean = False
    Private mTypeToAdd As HitPlacementItem.HitPlacementType
    ''' <summary>
    ''' Set by a click that hits an item and read by the context menu's Remove entry.
    ''' </summary>
    Private mCurrentSelectedHPI As HitPlacementItem = Nothing

    Public Enum HitPlacementDisplayType
        ViewOnlyCircles
        ViewOnlyLines
        ViewandAdd
    End Enum
    Public Event ItemAdded()
    ''' <summary>
    ''' The setter does not repaint, so a new mode shows at the next paint.
    ''' </summary>
    Public Property DisplayType() As HitPlacementDisplayType
        Get
            Return mDisplayType
        End Get
        Set(ByVal value As HitPlacementDisplayType)
            mDisplayType = value
        End Set
    End Property
    Public Property HitPlacementItems() As HitPlacementItems
        Get
            Return mHitPlacementItems
        End Get
        Set(ByVal value As HitPlacementItems)
            mHitPlacementItems = value
        End Set
    End Property


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mHitPlacementItems = New HitPlacementItems("")
        DoubleBuffered = True
    End Sub
    Public Sub HitPlacementItemsLoaded() Handles mHitPlacementItems.ItemsLoaded
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Ignored unless the control is in ViewandAdd mode, so view-only displays never enter add
    ''' mode.
    ''' </summary>
    Public Sub AddItemStart(ByVal type As HitPlacementItem.HitPlacementType)
        If (mDisplayType = HitPlacementDisplayType.ViewandAdd) Then
            mAddMode = True
            mTypeToAdd = type
            Me.Cursor = Cursors.Cross
        End If
    End Sub
    Public Sub AddItemCancel()
        If (mAddMode) Then
            Me.Cursor = Cursors.Default
            mAddMode = False
        End If
    End Sub
    ''' <summary>
    ''' The context menu and tooltip appear 10 pixels right of the click so they do not cover the
    ''' circle that was hit.
    ''' </summary>
    Private Sub HitPlacementControl_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        If (mDisplayType = HitPlacementDisplayType.ViewandAdd) Then
            If (mAddMode = True) Then
                AddItem(e.X, e.Y, mTypeToAdd)
            Else
                Dim foundItem As HitPlacementItem = FindItem(e.X, e.Y)
                If (Not foundItem Is Nothing) Then
                    mCurrentSelectedHPI = foundItem
                    ContextMenuStrip1.Show(Me, New Point(e.X + 10, e.Y), ToolStripDropDownDirection.Right)
                End If
            End If
        ElseIf (mDisplayType = HitPlacementDisplayType.ViewOnlyCircles) Then
            Dim foundItem As HitPlacementItem = FindItem(e.X, e.Y)
            If (foundItem Is Nothing) Then
                Return
            End If
            If (Not foundItem Is Nothing) Then
                ' The tooltip stays for 3000 ms, i.e. three seconds.
                ToolTip1.Show(foundItem.PlayerName, Me, New Point(e.X + 10, e.Y), 3000)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Each AddItemStart allows exactly one item, because add mode is cleared here after the item
    ''' is stored. ItemAdded is raised only after the item is in the list and painted.
    ''' </summary>
    Private Sub AddItem(ByVal x As Integer, ByVal y As Integer, ByVal t As HitPlacementItem.HitPlacementType)
        Dim hpi As New HitPlacementItem()
        hpi.X = x
        hpi.Y = y
        hpi.Type = t
        mHitPlacementItems.Items.Add(hpi)
        Refresh()
        If (mAddMode) Then
            Me.Cursor = Cursors.Default
            mAddMode = False
        End If
        RaiseEvent ItemAdded()
    End Sub
    ''' <summary>
    ''' Returns the item whose center lies within 9 pixels of the point, matching the 18-pixel
    ''' circles from PaintCircle, or Nothing when none matches or the list is empty.
    ''' </summary>
    Private Function FindItem(ByVal X As Integer, ByVal Y As Integer) As HitPlacementItem
        Dim d1 As Integer
        Dim d2 As Integer
        Dim tempHPI As HitPlacementItem
        If (mHitPlacementItems.Items.Count = 0) Then
            Return Nothing
        End If

        ' Walks backwards so the newest item, which is painted last and sits on top, wins where
        ' circles overlap.
        For i As Integer = mHitPlacementItems.Items.Count - 1 To 0 Step -1

            tempHPI = mHitPlacementItems.Items(i)
            d1 = tempHPI.X - X
            d2 = tempHPI.Y - Y
            If (d1 <= 9 AndAlso d2 <= 9) Then
                ' For example, an item offset by (6, 6) gives about 8.49 and is hit, while one
                ' offset by (7, 7) gives about 9.90 and is not.
                If (Math.Sqrt(Math.Pow(d1, 2) + Math.Pow(d2, 2)) <= 9) Then
                    Return tempHPI
                End If
            End If

        Next

        Return Nothing
    End Function
    Private Sub HitPlacementControl_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim pic As Graphics
        pic = e.Graphics
        ' The line origin scales with the control's size; for example, a 500x400 control gives
        ' (253, 347.2).
        Dim middleX As Single = CSng(Me.Width * 0.506)
        Dim middleY As Single = CSng(Me.Height * 0.868)
        If (mDisplayType = HitPlacementDisplayType.ViewandAdd OrElse mDisplayType = HitPlacementDisplayType.ViewOnlyCircles) Then
            For Each hpi As HitPlacementItem In mHitPlacementItems.Items
                ' Ground balls are red; every other type is blue, in both the circle and line
                ' modes.
                If (hpi.Type = HitPlacementItem.HitPlacementType.GroundBall) Then
                    PaintCircle(pic, Color.Red, hpi.X, hpi.Y)
                Else
                    PaintCircle(pic, Color.Blue, hpi.X, hpi.Y)
                End If
            Next
        ElseIf (mDisplayType = HitPlacementDisplayType.ViewOnlyLines) Then
            Dim linePen As Pen
            For Each hpi As HitPlacementItem In mHitPlacementItems.Items
                ' A fresh pen is created for each item and disposed at the end of the loop.
                linePen = New Pen(Color.Red, 2)
                If (hpi.Type = HitPlacementItem.HitPlacementType.GroundBall) Then
                    linePen.Color = Color.Red
                    pic.DrawLine(linePen, middleX, middleY, hpi.X, hpi.Y)
                Else
                    linePen.Color = Color.Blue
                    pic.DrawLine(linePen, middleX, middleY, hpi.X, hpi.Y)
                End If
                linePen.Dispose()

            Next

        End If
    End Sub

    ''' <summary>
    ''' Uses a fixed pixel origin and first calls SetValuesAbsoluteToActual with a 1000x1000 size
    ''' before reading item coordinates. The caller owns the returned bitmap.
    ''' </summary>
    Public Function GetImage() As Image
        Dim b As Bitmap = New Bitmap(My.Resources.scatter_chart_image)
        Dim pic As Graphics = Graphics.FromImage(b)
        Dim middleX As Single = 507
        Dim middleY As Single = 862
        mHitPlacementItems.SetValuesAbsoluteToActual(New Size(1000, 1000))
        Dim linePen As Pen = New Pen(Color.Red, 4)
        For Each hpi As HitPlacementItem In mHitPlacementItems.Items
            If (hpi.Type = HitPlacementItem.HitPlacementType.GroundBall) Then
                linePen.Color = Color.Red
                pic.DrawLine(linePen, middleX, middleY, hpi.X, hpi.Y)
            Else
                linePen.Color = Color.Blue
                pic.DrawLine(linePen, middleX, middleY, hpi.X, hpi.Y)
            End If
        Next
        linePen.Dispose()
        pic.Dispose()
        Return b
    End Function
    ''' <summary>
    ''' Fills an 18-pixel circle centered on (x, y) and outlines it with a 3-pixel black pen.
    ''' </summary>
    Private Sub PaintCircle(ByVal g As Graphics, ByVal c As Color, ByVal x As Integer, ByVal y As Integer)
        Dim b As SolidBrush = New SolidBrush(c)
        Dim p As Pen = New Pen(Color.Black, 3)
        g.FillEllipse(b, New Rectangle(x - 9, y - 9, 18, 18))
        g.DrawEllipse(p, New Rectangle(x - 9, y - 9, 18, 18))
        b.Dispose()
        p.Dispose()
    End Sub

    Private Sub HitPlacementControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Clears through the collection's own method, then repaints so the circles disappear at once.
    ''' </summary>
    Public Sub ClearItems()
        mHitPlacementItems.ClearItems()
        Me.Refresh()
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    ''' <summary>
    ''' Removes whichever item the last hit-testing click selected.
    ''' </summary>
    Private Sub RemoveItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveItemToolStripMenuItem.Click
        mHitPlacementItems.Items.Remove(mCurrentSelectedHPI)
        Me.Refresh()
    End Sub
End Class
