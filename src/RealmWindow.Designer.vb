<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RealmWindow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RealmWindow))
        Me.pnlPlaceholder = New System.Windows.Forms.Panel()
        Me.lstRealmList = New System.Windows.Forms.ListBox()
        Me.ilOk = New System.Windows.Forms.ImageList(Me.components)
        Me.ilCancel = New System.Windows.Forms.ImageList(Me.components)
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.ilPlus = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAddRealm = New System.Windows.Forms.Button()
        Me.mmTop = New Legacy_Launcher_Control.moveme()
        Me.pnlPlaceholder.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlPlaceholder
        '
        Me.pnlPlaceholder.BackColor = System.Drawing.Color.Transparent
        Me.pnlPlaceholder.Controls.Add(Me.lstRealmList)
        Me.pnlPlaceholder.Location = New System.Drawing.Point(21, 37)
        Me.pnlPlaceholder.Name = "pnlPlaceholder"
        Me.pnlPlaceholder.Size = New System.Drawing.Size(415, 298)
        Me.pnlPlaceholder.TabIndex = 1
        '
        'lstRealmList
        '
        Me.lstRealmList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstRealmList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstRealmList.FormattingEnabled = True
        Me.lstRealmList.Location = New System.Drawing.Point(0, 0)
        Me.lstRealmList.Name = "lstRealmList"
        Me.lstRealmList.Size = New System.Drawing.Size(415, 298)
        Me.lstRealmList.TabIndex = 0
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
        Me.btnOk.BackgroundImage = Global.Legacy_Launcher_Control.My.Resources.Resources.ok
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.FlatAppearance.BorderSize = 0
        Me.btnOk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnOk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.ForeColor = System.Drawing.Color.Black
        Me.btnOk.ImageIndex = 0
        Me.btnOk.ImageList = Me.ilOk
        Me.btnOk.Location = New System.Drawing.Point(264, 362)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(87, 28)
        Me.btnOk.TabIndex = 2
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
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
        Me.btnCancel.Location = New System.Drawing.Point(356, 363)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(87, 28)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.lblStatus.Location = New System.Drawing.Point(18, 347)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(30, 13)
        Me.lblStatus.TabIndex = 3
        Me.lblStatus.Text = "等待.."
        '
        'ilPlus
        '
        Me.ilPlus.ImageStream = CType(resources.GetObject("ilPlus.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilPlus.TransparentColor = System.Drawing.Color.Transparent
        Me.ilPlus.Images.SetKeyName(0, "UI-PlusButton-Up.png")
        Me.ilPlus.Images.SetKeyName(1, "UI-PlusButton-Down.png")
        '
        'btnAddRealm
        '
        Me.btnAddRealm.BackColor = System.Drawing.Color.Transparent
        Me.btnAddRealm.FlatAppearance.BorderSize = 0
        Me.btnAddRealm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAddRealm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAddRealm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddRealm.ImageIndex = 0
        Me.btnAddRealm.ImageList = Me.ilPlus
        Me.btnAddRealm.Location = New System.Drawing.Point(21, 375)
        Me.btnAddRealm.Name = "btnAddRealm"
        Me.btnAddRealm.Size = New System.Drawing.Size(16, 16)
        Me.btnAddRealm.TabIndex = 4
        Me.btnAddRealm.UseVisualStyleBackColor = False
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
        'RealmWindow
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Legacy_Launcher_Control.My.Resources.Resources.altwindow
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(458, 409)
        Me.Controls.Add(Me.btnAddRealm)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.pnlPlaceholder)
        Me.Controls.Add(Me.mmTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "RealmWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AltWindow"
        Me.pnlPlaceholder.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend mmTop As Legacy_Launcher_Control.moveme
    Public pnlPlaceholder As System.Windows.Forms.Panel
    Friend WithEvents ilOk As System.Windows.Forms.ImageList
    Friend WithEvents ilCancel As System.Windows.Forms.ImageList
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lstRealmList As System.Windows.Forms.ListBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents ilPlus As System.Windows.Forms.ImageList
    Friend WithEvents btnAddRealm As System.Windows.Forms.Button

End Class
