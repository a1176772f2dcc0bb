' Builds the XAML content, then fills txtLoad with Palabra's result for "Cargando...".
Partial Public Class LoadingAnimation

    Public Sub New()

        ' Required to initialize variables
        InitializeComponent()

        txtLoad.Text = Traductor.Diccionario.Traduccion.Palabra("Cargando...")

    End Sub


End Class
