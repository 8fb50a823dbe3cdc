Option Strict On
Option Explicit On


Partial Public Class WMV
    Inherits System.Windows.Controls.UserControl
    
    '''<summary>
    '''WMVplayer name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents WMVplayer As System.Windows.Controls.UserControl
    
    '''<summary>
    '''LayoutRoot name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents LayoutRoot As System.Windows.Controls.Grid
    
    '''<summary>
    '''Media name field.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents Media As System.Windows.Controls.MediaElement
    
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
        System.Windows.Application.LoadComponent(Me, New System.Uri("/LorbeTro;component/WMV.xaml", System.UriKind.Relative))
        Me.WMVplayer = CType(Me.FindName("WMVplayer"),System.Windows.Controls.UserControl)
        Me.LayoutRoot = CType(Me.FindName("LayoutRoot"),System.Windows.Controls.Grid)
        Me.Media = CType(Me.FindName("Media"),System.Windows.Controls.MediaElement)
    End Sub
End Class
