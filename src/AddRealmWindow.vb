''' <summary>
''' A dialog that collects a server's name, address and patch address into newrealm, which
''' RealmWindow.btnAddRealm_Click reads once ShowDialog returns OK. The buttons swap ImageIndex as
''' the pointer enters, leaves or presses.
''' </summary>
Public Class AddRealmWindow


    ''' <summary>
    ''' Created with the window and filled only by btnOk_Click, from the text boxes.
    ''' </summary>
    Friend newrealm As New realm
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' For both buttons, image 0 is the resting look, 1 the hover look and 2 the pressed look.
    ''' </summary>
    Public Sub btnCancel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseEnter
        btnCancel.ImageIndex = 1
    End Sub
    Public Sub btnCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseLeave
        btnCancel.ImageIndex = 0
    End Sub
    Public Sub btnCancel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCancel.MouseDown
        btnCancel.ImageIndex = 2
    End Sub

    Public Sub btnOk_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.MouseEnter
        btnOk.ImageIndex = 1
    End Sub
    Public Sub btnOk_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.MouseLeave
        btnOk.ImageIndex = 0
    End Sub
    Public Sub btnOk_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnOk.MouseDown
        btnOk.ImageIndex = 2
    End Sub

    Public Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Public Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Text is copied as typed; RealmWindow saves the three values joined by spaces and reads
        ' back only the first two words.
        newrealm.Name = txtRealmName.Text
        newrealm.RealmAddress = txtAddress.Text
        newrealm.PatchAddress = txtPatch.Text
    End Sub
End Class
