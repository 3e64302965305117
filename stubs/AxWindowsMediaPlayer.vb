' Stand-in for the Windows Media Player ActiveX control, which needs COM and Windows and can't
' be had here. It plays nothing: setting URL opens the address through WebRequest and shows the
' url with what answered (content type and length) or the error's message.
Imports System.Net

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Label

        Private direccion As String

        Public Property URL() As String
            Get
                Return direccion
            End Get
            Set(ByVal value As String)
                direccion = value
                Try
                    Using respuesta As WebResponse = WebRequest.Create(value).GetResponse()
                        Text = value & ControlChars.NewLine & respuesta.ContentType & ", " & respuesta.ContentLength & " bytes"
                    End Using
                Catch ex As Exception
                    Text = value & ControlChars.NewLine & ex.Message
                End Try
            End Set
        End Property

    End Class

End Namespace
