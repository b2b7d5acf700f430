<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AltWindow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    Friend WithEvents mmTop As moveme

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public pnlPlaceholder As System.Windows.Forms.Panel
    Friend WithEvents ilOk As System.Windows.Forms.ImageList
    Friend WithEvents ilCancel As System.Windows.Forms.ImageList
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AltWindow))
        Me.pnlPlaceholder = New System.Windows.Forms.Panel()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.textBox2 = New System.Windows.Forms.TextBox()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.ilOk = New System.Windows.Forms.ImageList(Me.components)
        Me.ilCancel = New System.Windows.Forms.ImageList(Me.components)
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.mmTop = New Legacy_Launcher_Control.moveme()
        Me.pnlPlaceholder.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlPlaceholder
        '
        Me.pnlPlaceholder.BackColor = System.Drawing.Color.Transparent
        Me.pnlPlaceholder.Controls.Add(Me.label2)
        Me.pnlPlaceholder.Controls.Add(Me.label1)
        Me.pnlPlaceholder.Controls.Add(Me.textBox2)
        Me.pnlPlaceholder.Controls.Add(Me.textBox1)
        Me.pnlPlaceholder.Location = New System.Drawing.Point(21, 37)
        Me.pnlPlaceholder.Name = "pnlPlaceholder"
        Me.pnlPlaceholder.Size = New System.Drawing.Size(415, 298)
        Me.pnlPlaceholder.TabIndex = 1
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.ForeColor = System.Drawing.Color.ForestGreen
        Me.label2.Image = My.Resources.Resources.altwindow
        Me.label2.Location = New System.Drawing.Point(61, 81)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(285, 205)
        Me.label2.TabIndex = 3
        Me.label2.Text = "Lable"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.Magenta
        Me.label1.Image = My.Resources.Resources.altwindow
        Me.label1.Location = New System.Drawing.Point(61, 12)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(115, 42)
        Me.label1.TabIndex = 2
        Me.label1.Text = "Lable"
        '
        'textBox2
        '
        Me.textBox2.BackColor = System.Drawing.SystemColors.Desktop
        Me.textBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textBox2.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox2.ForeColor = System.Drawing.Color.Chartreuse
        Me.textBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.textBox2.Location = New System.Drawing.Point(57, 81)
        Me.textBox2.Multiline = True
        Me.textBox2.Name = "textBox2"
        Me.textBox2.ReadOnly = True
        Me.textBox2.Size = New System.Drawing.Size(298, 205)
        Me.textBox2.TabIndex = 1
        '
        'textBox1
        '
        Me.textBox1.BackColor = System.Drawing.SystemColors.Desktop
        Me.textBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBox1.ForeColor = System.Drawing.Color.Red
        Me.textBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.textBox1.Location = New System.Drawing.Point(57, 12)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.ReadOnly = True
        Me.textBox1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.textBox1.Size = New System.Drawing.Size(273, 42)
        Me.textBox1.TabIndex = 0
        Me.textBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ilOk
        '
        Me.ilOk.ImageStream = CType(resources.GetObject("ilOk.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilOk.TransparentColor = System.Drawing.Color.Transparent
        Me.ilOk.Images.SetKeyName(0, "ok.png")
        Me.ilOk.Images.SetKeyName(1, "ok_hover.png")
        Me.ilOk.Images.SetKeyName(2, "ok_pressed.png")
        '
        'ilCancel
        '
        Me.ilCancel.ImageStream = CType(resources.GetObject("ilCancel.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilCancel.TransparentColor = System.Drawing.Color.Transparent
        Me.ilCancel.Images.SetKeyName(0, "cancel.png")
        Me.ilCancel.Images.SetKeyName(1, "cancel_hover.png")
        Me.ilCancel.Images.SetKeyName(2, "cancel_pressed.png")
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.BackgroundImage = My.Resources.Resources.ok
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.FlatAppearance.BorderSize = 0
        Me.btnOk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnOk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.ForeColor = System.Drawing.Color.Black
        Me.btnOk.ImageIndex = 0
        Me.btnOk.ImageList = Me.ilOk
        Me.btnOk.Location = New System.Drawing.Point(263, 363)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(87, 28)
        Me.btnOk.TabIndex = 2
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.BackgroundImage = My.Resources.Resources.cancel
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.ilCancel
        Me.btnCancel.Location = New System.Drawing.Point(356, 363)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(87, 28)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'mmTop
        '
        Me.mmTop.BackColor = System.Drawing.Color.Transparent
        Me.mmTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.mmTop.Location = New System.Drawing.Point(0, 0)
        Me.mmTop.Name = "mmTop"
        Me.mmTop.Size = New System.Drawing.Size(458, 31)
        Me.mmTop.TabIndex = 0
        '
        'AltWindow
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.altwindow
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(458, 409)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.pnlPlaceholder)
        Me.Controls.Add(Me.mmTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AltWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AltWindow"
        Me.pnlPlaceholder.ResumeLayout(False)
        Me.pnlPlaceholder.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
End Class
