''' <summary>
''' Shows a download bar whose background image depends on a stage number. Setting stage stores the
''' value and calls Refresh. The repaint reaches SetStage through the Paint handler, which also runs
''' on every resize.
''' </summary>
Public Class DownloadBar
    Enum Stages
        Setup = 0
        Available = 1
        Playable = 2
    End Enum

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private currentstage As Stages

    ''' <summary>
    ''' Accepts 0 to 100 and ignores any other value without error. Only 0, 1 and 2 match an image,
    ''' so a value of 5, for example, is kept and makes SetStage hide the bar.
    ''' </summary>
    Public Property stage As Integer
        Get
            Return currentstage
        End Get
        Set(ByVal value As Integer)
            If value >= 0 AndAlso value <= 100 Then
                currentstage = value
                Me.Refresh()
            End If
        End Set
    End Property

    Private Sub SetStage()
        Select Case currentstage
            Case Stages.Setup
                picBackground.Image = My.Resources.downloadbar
            Case Stages.Available
                picBackground.Image = My.Resources.downloadbar_available
            Case Stages.Playable
                picBackground.Image = My.Resources.downloadbar_playable
            ' Reached for stored values 3 to 100. The three cases above set only the image and do
            ' not set Visible.
            Case Else
                picBackground.Visible = False
                ProgressBar.Visible = False
                lblSetupLabel.Visible = False
        End Select
    End Sub

    Public Sub PictureProgressBar_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        SetStage()
    End Sub

    Public Sub PictureProgressBar_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        SetStage()
    End Sub


    Private Sub ProgressBar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar.Load

    End Sub
End Class
