Imports System.Windows

Namespace LoadingControl.Control
Partial Public Class Block
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Initializes a new instance of the <see cref="Block"/> class.
    ''' </summary>
    Public Sub New()
        ' Required to initialize variables
        InitializeComponent()
    End Sub

End Class
End Namespace
