''' <summary>
''' Lets the user drag the form that holds this control by holding the left button on it. MouseDown
''' records where the press hit. MouseMove moves the parent form by the pointer's distance from that
''' point, and MouseUp ends the drag.
''' </summary>
Public Class moveme

    Private IsFormBeingDragged As Boolean = False
    Private MouseDownX As Integer
    Private MouseDownY As Integer

    Public Sub moveme_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Public Sub moveme_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub

    Public Sub moveme_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        If IsFormBeingDragged Then
            Dim myPoint As Point
            myPoint = New Point
            ' e is relative to this control, which moves with the form. So a press at X 10 and a
            ' move to X 14 shift the form 4 pixels right and put the pointer back at X 10.
            myPoint.X = Me.ParentForm.Location.X + (e.X - MouseDownX)
            myPoint.Y = Me.ParentForm.Location.Y + (e.Y - MouseDownY)
            Me.ParentForm.Location = myPoint
        End If
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub moveme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
