<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class moveme
    Inherits System.Windows.Forms.UserControl

    'UserControl esiasaa kohteen tyhjensemaan. Liita kaikki puhdistus tahan.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.Container

    ' Vaaditaan Windows Form Designer esitila tarvitta alueelta luoda kulutettaja avulla.
    'Ei vlittmsti muuttaa kytttjille koodin editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'moveme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Name = "moveme"
        Me.Size = New System.Drawing.Size(770, 90)
        Me.ResumeLayout(False)

    End Sub
End Class
