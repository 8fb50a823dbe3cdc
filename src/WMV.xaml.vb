' User control that adds no code-behind beyond loading its markup.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation

Public Class WMV
    Inherits UserControl

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
