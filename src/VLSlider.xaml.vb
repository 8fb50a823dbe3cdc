' Vertical slider that clamps a value into a min–max range and positions a 15-pixel scrubber on a
' Canvas in proportion to it; resizing re-fits the track and re-applies the stored value.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation

Public Class VLSlider
    Inherits UserControl

    Private max, min, value As Double

    Public Sub New()
        InitializeComponent()
        max = 100.0
        min = 0.0
        value = 50.0

    End Sub

    Private Sub VSlider_SizeChanged(ByVal sender As Object, ByVal e As SizeChangedEventArgs) Handles Me.SizeChanged
        Dim Height = CInt(ActualHeight)
        VSlider_TrackBar_Visual.Height = Height
        VSlider_TrackBar.Height = Height
        VSlider_Scrubber.Height = 15
        ' Re-positions the scrubber for the new track height.
        SetSlider(value)
    End Sub

    Public Sub SetProperties(ByVal min As Double, ByVal max As Double, ByVal value As Double)
        Me.min = min
        Me.max = max
        Me.value = value
        SetSlider(value)
    End Sub

    Public Sub SetSlider(ByVal value)
        value = Math.Max(min, value)
        value = Math.Min(max, value)
        Me.value = value
        ' Equal bounds give 0, avoiding division by zero and pinning the scrubber at the top.
        Dim percent As Double = If(max = min, 0.0, (value - min) / (max - min))
        ' Track 215, scrubber 15, value 25 in 0–100: 200 × 0.25 = 50 pixels from the top.
        Dim PixTop As Integer = (VSlider_TrackBar.Height - VSlider_Scrubber.Height) * percent

        Canvas.SetTop(VSlider_Scrubber, PixTop)
    End Sub

    Public Sub SetGradient(ByVal BrushStart As Point, ByVal BrushEnd As Point, ByVal GradStart As Double, ByVal GradStop As Double)
        Grad.StartPoint = BrushStart
        Grad.EndPoint = BrushEnd
        Start.Offset = GradStart
        [Stop].Offset = GradStop
    End Sub
End Class
