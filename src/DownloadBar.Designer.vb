<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DownloadBar
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.lblSetupLabel = New System.Windows.Forms.Label()
        Me.ProgressBar = New Legacy_Launcher_Control.ProgressBar()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picBackground
        '
        Me.picBackground.Image = My.Resources.Resources.downloadbar
        Me.picBackground.Location = New System.Drawing.Point(0, 0)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(602, 44)
        Me.picBackground.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBackground.TabIndex = 0
        Me.picBackground.TabStop = False
        '
        'lblSetupLabel
        '
        Me.lblSetupLabel.AutoSize = True
        Me.lblSetupLabel.BackColor = System.Drawing.Color.Transparent
        Me.lblSetupLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lblSetupLabel.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.lblSetupLabel.Location = New System.Drawing.Point(81, 15)
        Me.lblSetupLabel.Name = "lblSetupLabel"
        Me.lblSetupLabel.Size = New System.Drawing.Size(46, 13)
        Me.lblSetupLabel.TabIndex = 2
        Me.lblSetupLabel.Text = "请点击按钮检查更新..."
        '
        'ProgressBar
        '
        Me.ProgressBar.BarColor = System.Drawing.Color.Empty
        Me.ProgressBar.Location = New System.Drawing.Point(3, 31)
        Me.ProgressBar.Maximum = 100
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(594, 8)
        Me.ProgressBar.TabIndex = 1
        Me.ProgressBar.Value = 0R
        '
        'DownloadBar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.downloadbar
        Me.Controls.Add(Me.lblSetupLabel)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.picBackground)
        Me.Name = "DownloadBar"
        Me.Size = New System.Drawing.Size(602, 44)
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picBackground As System.Windows.Forms.PictureBox
    Public WithEvents ProgressBar As Legacy_Launcher_Control.ProgressBar
    Public WithEvents lblSetupLabel As System.Windows.Forms.Label

End Class
