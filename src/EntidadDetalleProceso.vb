''' <summary>
''' Auto-property holder that pairs a byte array named Enviado with file, entity and group text.
''' </summary>
Public Class EntidadDetalleProceso

    Public Property Enviado() As Byte()
    Public Property tArchivo() As String
    Public Property tEntidad() As String
    Public Property tGrupo() As String

End Class
