''' <summary>
''' Shows a small message dialog with OK and Cancel buttons, and the constructor's title and text
''' fill its two labels. Both buttons only close the window. Each button changes its image through
''' ImageIndex: 0 at rest or after the pointer leaves, 1 while hovered and 2 when pressed.
''' </summary>
Public Class AltWindow
    Public Sub New(ByVal title As String, ByVal text As String)
        InitializeComponent()
        label1.Text = title
        label2.Text = text
    End Sub

    ''' <summary>
    ''' Index 1 is the hover image. MouseLeave returns the button to 0, and MouseDown selects 2.
    ''' </summary>
    Public Sub btnCancel_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.MouseEnter
        btnCancel.ImageIndex = 1
    End Sub

    Public Sub btnCancel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.MouseLeave
        btnCancel.ImageIndex = 0
    End Sub

    Public Sub btnCancel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCancel.MouseDown
        btnCancel.ImageIndex = 2
    End Sub

    Public Sub btnOk_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.MouseEnter
        btnOk.ImageIndex = 1
    End Sub

    Public Sub btnOk_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.MouseLeave
        btnOk.ImageIndex = 0
    End Sub

    Public Sub btnOk_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnOk.MouseDown
        btnOk.ImageIndex = 2
    End Sub

    Public Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
