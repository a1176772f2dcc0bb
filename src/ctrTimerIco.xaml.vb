Public Class ctrTimerIco
    Public Event Cancelar(ByVal controla As ctrTimerIco)
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub Cerrar()
        ' Passes itself so one handler can tell which control asked to cancel.
        RaiseEvent Cancelar(Me)
    End Sub


End Class
