Imports System.Text.RegularExpressions

Module utils

    'Avisos acumulados durante la generación del XML
    Private warnings As New List(Of String)

    ''' <summary>
    ''' Comprueba que el texto tiene la forma de una dirección de correo: usuario@dominio.ext
    ''' </summary>
    Public Function ValidaEmail(ByVal texto As String) As Boolean
        Return Regex.IsMatch(texto, "^[\w.+-]+@[\w-]+(\.[\w-]+)+$")
    End Function

    Public Sub addWarning(ByVal texto As String)
        warnings.Add(texto)
    End Sub

    Public Sub clearWarnings()
        warnings.Clear()
    End Sub

    ''' <summary>
    ''' Devuelve los avisos acumulados, uno por línea y en el orden en que se añadieron
    ''' </summary>
    Public Function showWarnings() As String
        Return String.Join(ControlChars.NewLine, warnings.ToArray)
    End Function

    ''' <summary>
    ''' Devuelve los tipos MIME de una extensión de fichero (sin el punto), el más habitual
    ''' primero, separados por "#". Una extensión desconocida devuelve una cadena vacía.
    ''' </summary>
    Public Function DevuelveTiposMIME(ByVal extension As String) As String
        Dim tipos As String
        Select Case extension.ToLower
            Case "mp3"
                tipos = "audio/mpeg#audio/mp3"
            Case "m4a"
                tipos = "audio/mp4#audio/x-m4a"
            Case "mp4"
                tipos = "video/mp4#audio/mp4"
            Case "m4v"
                tipos = "video/x-m4v#video/mp4"
            Case "mov"
                tipos = "video/quicktime"
            Case "wmv"
                tipos = "video/x-ms-wmv"
            Case "wma"
                tipos = "audio/x-ms-wma"
            Case "asf"
                tipos = "video/x-ms-asf"
            Case "avi"
                tipos = "video/x-msvideo#video/avi"
            Case "flv"
                tipos = "video/x-flv"
            Case "ogg"
                tipos = "audio/ogg#video/ogg#application/ogg"
            Case "wav"
                tipos = "audio/wav#audio/x-wav"
            Case "jpg", "jpeg"
                tipos = "image/jpeg"
            Case "png"
                tipos = "image/png"
            Case "gif"
                tipos = "image/gif"
            Case "pdf"
                tipos = "application/pdf"
            Case Else
                tipos = ""
        End Select

        Return tipos
    End Function

End Module
