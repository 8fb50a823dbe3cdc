' Keeps the control horizontally centred on its parent Canvas, re-centring whenever its own size
' changes.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation

Partial Public Class PtzControl
    Inherits UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub center_box()
        ' Parent must be a Canvas; a parent 800 wide and a control 200 wide give left 300.
        Canvas.SetLeft(Me, CInt((CType(Parent, Canvas).ActualWidth - ActualWidth) / 2))
    End Sub

    Private Sub PtzControl_SizeChanged(ByVal sender As Object, ByVal e As SizeChangedEventArgs) Handles Me.SizeChanged
        center_box()
    End Sub
End Class
