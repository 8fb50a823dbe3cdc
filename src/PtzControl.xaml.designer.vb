Option Strict On
Option Explicit On


Partial Public Class PtzControl
    Inherits System.Windows.Controls.UserControl
    
    '''<summary>
    '''LayoutRoot name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents LayoutRoot As System.Windows.Controls.Grid
    
    '''<summary>
    '''r2 name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents r2 As System.Windows.Controls.RowDefinition
    
    '''<summary>
    '''r3 name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents r3 As System.Windows.Controls.RowDefinition
    
    '''<summary>
    '''bm name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents bm As System.Windows.Shapes.Rectangle
    
    '''<summary>
    '''l name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents l As System.Windows.Shapes.Rectangle
    
    '''<summary>
    '''r name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents r As System.Windows.Shapes.Rectangle
    
    '''<summary>
    '''r20 name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents r20 As System.Windows.Shapes.Rectangle
    
    '''<summary>
    '''r22 name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents r22 As System.Windows.Shapes.Rectangle
    
    '''<summary>
    '''buttonCanvas name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents buttonCanvas As System.Windows.Controls.Canvas
    
    '''<summary>
    '''WMVbutton name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents WMVbutton As System.Windows.Controls.Button
    
    '''<summary>
    '''Imagebutton name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents Imagebutton As System.Windows.Controls.Button
    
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
        System.Windows.Application.LoadComponent(Me, New System.Uri("/LorbeTro;component/PtzControl.xaml", System.UriKind.Relative))
        Me.LayoutRoot = CType(Me.FindName("LayoutRoot"),System.Windows.Controls.Grid)
        Me.r2 = CType(Me.FindName("r2"),System.Windows.Controls.RowDefinition)
        Me.r3 = CType(Me.FindName("r3"),System.Windows.Controls.RowDefinition)
        Me.bm = CType(Me.FindName("bm"),System.Windows.Shapes.Rectangle)
        Me.l = CType(Me.FindName("l"),System.Windows.Shapes.Rectangle)
        Me.r = CType(Me.FindName("r"),System.Windows.Shapes.Rectangle)
        Me.r20 = CType(Me.FindName("r20"),System.Windows.Shapes.Rectangle)
        Me.r22 = CType(Me.FindName("r22"),System.Windows.Shapes.Rectangle)
        Me.buttonCanvas = CType(Me.FindName("buttonCanvas"),System.Windows.Controls.Canvas)
        Me.WMVbutton = CType(Me.FindName("WMVbutton"),System.Windows.Controls.Button)
        Me.Imagebutton = CType(Me.FindName("Imagebutton"),System.Windows.Controls.Button)
    End Sub
End Class
