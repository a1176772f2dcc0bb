' Stand-in for the Traductor library, a translation dictionary that no package registry serves.
' It holds only the member that TimerInfoC calls.
Namespace Diccionario
    Public Class Traduccion

        ''' <summary>
        ''' Returns the translation of texto for the current UI language, read from the file beside the
        ''' program that is named by the language's two letters (es.txt, en.txt...), one texto=traducción
        ''' a line; texto itself where there is no such file or no such entry.
        ''' </summary>
        Public Shared Function Palabra(texto As String) As String
            Dim archivo = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory,
                                          Globalization.CultureInfo.CurrentUICulture.TwoLetterISOLanguageName & ".txt")
            If Not IO.File.Exists(archivo) Then Return texto
            For Each linea In IO.File.ReadLines(archivo)
                Dim igual = linea.IndexOf("="c)
                If igual > 0 AndAlso linea.Substring(0, igual) = texto Then Return linea.Substring(igual + 1)
            Next
            Return texto
        End Function

    End Class
End Namespace
