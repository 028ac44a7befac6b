''' <summary>
''' Auto-property record of an entity: an integer key plus code, sigla, detail and type text.
''' </summary>
Public Class EntidadEntity

    Public Property cEntidad() As Integer
    Public Property cCodigoEntidad() As String
    Public Property tSiglaEntidad() As String
    Public Property tDetalleEntidad() As String
    Public Property cTipoEntidad() As String

End Class
