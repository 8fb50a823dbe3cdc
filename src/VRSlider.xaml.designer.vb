Option Strict On
Option Explicit On


Partial Public Class VRSlider
    Inherits System.Windows.Controls.UserControl
    
    '''<summary>
    '''VSlider_Container name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents VSlider_Container As System.Windows.Controls.Canvas
    
    '''<summary>
    '''VSlider_TrackBar_Visual name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents VSlider_TrackBar_Visual As System.Windows.Shapes.Rectangle
    
    '''<summary>
    '''Grad name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents Grad As System.Windows.Media.LinearGradientBrush
    
    '''<summary>
    '''Start name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents Start As System.Windows.Media.GradientStop
    
    '''<summary>
    '''Stop name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents [Stop] As System.Windows.Media.GradientStop
    
    '''<summary>
    '''VSlider_TrackBar name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents VSlider_TrackBar As System.Windows.Shapes.Rectangle
    
    '''<summary>
    '''VSlider_Scrubber name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents VSlider_Scrubber As System.Windows.Controls.Image
    
    Private _contentLoaded As Boolean
    
    '''<summary>
    '''InitializeComponent
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub InitializeComponent() 
        If _contentLoaded Then
            Return
        End If
        _contentLoaded = true
        System.Windows.Application.LoadComponent(Me, New System.Uri("/LorbeTro;component/VRSlider.xaml", System.UriKind.Relative))
        Me.VSlider_Container = CType(Me.FindName("VSlider_Container"),System.Windows.Controls.Canvas)
        Me.VSlider_TrackBar_Visual = CType(Me.FindName("VSlider_TrackBar_Visual"),System.Windows.Shapes.Rectangle)
        Me.Grad = CType(Me.FindName("Grad"),System.Windows.Media.LinearGradientBrush)
        Me.Start = CType(Me.FindName("Start"),System.Windows.Media.GradientStop)
        Me.Stop = CType(Me.FindName("Stop"),System.Windows.Media.GradientStop)
        Me.VSlider_TrackBar = CType(Me.FindName("VSlider_TrackBar"),System.Windows.Shapes.Rectangle)
        Me.VSlider_Scrubber = CType(Me.FindName("VSlider_Scrubber"),System.Windows.Controls.Image)
    End Sub
End Class
