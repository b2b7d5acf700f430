''' <summary>
''' Draws a progress bar by stretching the picture box picProgress across part of the control's
''' width. Value holds a percentage and invalidates the control. The Paint and SizeChanged handlers
''' then resize the picture from that percentage, and BarColor picks the picture's colored image.
''' </summary>
Public Class ProgressBar
    Private max As Integer = 100
    Private percent As Double
    Private min As Integer
    Private bc As Color

    ''' <summary>
    ''' The width is the percentage of the client width, rounded to whole pixels. For example, Value
    ''' 50 on a 200-pixel-wide control gives 100 pixels. The height always fills the client area.
    ''' </summary>
    Private Sub UpdateProgressSize()
        Dim myProgress As Double = percent / 100
        Dim realProgressSize As Double = myProgress * Me.ClientRectangle.Width
        picProgress.Size = New Size(Convert.ToInt32(realProgressSize), Me.ClientRectangle.Height)
    End Sub

    Public Sub PictureProgressBar_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        UpdateProgressSize()
    End Sub

    Public Sub PictureProgressBar_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        UpdateProgressSize()
    End Sub

    Public Property BarColor As Color
        Get
            Return bc
        End Get
        Set(ByVal value As Color)
            bc = value
            If value = Color.Red Then
                picProgress.Image = My.Resources.progressbar_red
            ElseIf value = Color.Yellow Then
                picProgress.Image = My.Resources.progressbar_yellow
            ElseIf value = Color.Green Then
                picProgress.Image = My.Resources.progressbar_green
            Else
                picProgress.Image = My.Resources.progressbar_red
            End If
            Me.Invalidate()
        End Set
    End Property

    Public Property Value As Double
        Get
            Return percent
        End Get
        Set(ByVal newValue As Double)
            ' The 0 to 100 range is fixed and does not follow Maximum.
            If newValue >= 0 AndAlso newValue <= 100 Then
                percent = newValue
                Me.Invalidate()
            End If
        End Set
    End Property

    Public Property Maximum As Integer
        Get
            Return max
        End Get
        Set(ByVal value As Integer)
            If value < min Then
                min = value
            End If
            max = value
            If percent > max Then
                percent = max
            End If
            Me.Invalidate()
        End Set
    End Property

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
