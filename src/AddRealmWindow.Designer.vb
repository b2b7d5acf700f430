<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddRealmWindow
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.Container

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddRealmWindow))
        Me.pnlPlaceholder = New System.Windows.Forms.Panel()
        Me.txtPatch = New System.Windows.Forms.TextBox()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.txtRealmName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.pnlPlaceholder.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlPlaceholder.BackColor = System.Drawing.Color.Transparent
        Me.pnlPlaceholder.Controls.Add(Me.txtPatch)
        Me.pnlPlaceholder.Controls.Add(Me.txtAddress)
        Me.pnlPlaceholder.Controls.Add(Me.txtRealmName)
        Me.pnlPlaceholder.Controls.Add(Me.Label3)
        Me.pnlPlaceholder.Controls.Add(Me.Label2)
        Me.pnlPlaceholder.Controls.Add(Me.Label1)
        Me.pnlPlaceholder.Location = New System.Drawing.Point(21, 25)
        Me.pnlPlaceholder.Name = "pnlPlaceholder"
        Me.pnlPlaceholder.Size = New System.Drawing.Size(366, 110)
        Me.pnlPlaceholder.TabIndex = 1
        '
        'txtPatch
        '
        Me.txtPatch.Location = New System.Drawing.Point(119, 71)
        Me.txtPatch.Name = "txtPatch"
        Me.txtPatch.Size = New System.Drawing.Size(238, 20)
        Me.txtPatch.TabIndex = 1
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(119, 39)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(238, 20)
        Me.txtAddress.TabIndex = 1
        '
        'txtRealmName
        '
        Me.txtRealmName.Location = New System.Drawing.Point(119, 7)
        Me.txtRealmName.Name = "txtRealmName"
        Me.txtRealmName.Size = New System.Drawing.Size(238, 20)
        Me.txtRealmName.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(3, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "服务器更新地址："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(3, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "服务器地址："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "服务器名称："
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
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.BackgroundImage = Global.Legacy_Launcher_Control.My.Resources.Resources.ok
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.FlatAppearance.BorderSize = 0
        Me.btnOk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnOk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.ForeColor = System.Drawing.Color.Black
        Me.btnOk.ImageIndex = 0
        Me.btnOk.ImageList = Me.ilOk
        Me.btnOk.Location = New System.Drawing.Point(222, 188)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(87, 28)
        Me.btnOk.TabIndex = 2
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.BackgroundImage = Global.Legacy_Launcher_Control.My.Resources.Resources.cancel
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.ilCancel
        Me.btnCancel.Location = New System.Drawing.Point(309, 188)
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
        Me.mmTop.Size = New System.Drawing.Size(409, 31)
        Me.mmTop.TabIndex = 0
        '
        'AddRealmWindow
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Legacy_Launcher_Control.My.Resources.Resources.altwindow
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(409, 221)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.pnlPlaceholder)
        Me.Controls.Add(Me.mmTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AddRealmWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AltWindow"
        Me.pnlPlaceholder.ResumeLayout(False)
        Me.pnlPlaceholder.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend mmTop As Legacy_Launcher_Control.moveme
    Public pnlPlaceholder As System.Windows.Forms.Panel
    Friend WithEvents ilOk As System.Windows.Forms.ImageList
    Friend WithEvents ilCancel As System.Windows.Forms.ImageList
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRealmName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPatch As System.Windows.Forms.TextBox

End Class
