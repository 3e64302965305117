''' <summary>
''' Los datos de un medio de media:group, tal y como los guarda GuardaMedio y los muestra MuestraMedio
''' </summary>
Public Structure mediagroupmedio
    Public url As String
    Public filesize As String
    Public type As String
    Public medium As String
    Public expression As String
    Public bitrate As String
    Public framerate As String
    Public samplingrate As String
    Public channels As String
    Public duration As String
    Public height As String
    Public width As String
    Public lang As String
    Public isDefault As Boolean
End Structure
