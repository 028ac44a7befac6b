' Reads the currently selected entity, meaning the mctrEntidad rows with bEntidadSeleccionada = 1,
' through clsGlobal.GetDataTable. It also checks through clsGlobal.ObtieneLosAdministrados whether
' a given entity administers others. Each method runs its own query and nothing is cached.
Imports System.Data
Public Class clsEntidad

    Private objGlobal As New clsGlobal

#Region " METODOS PRIVADOS "


#End Region

#Region " METODOS PUBLICOS "

    ''' <summary>
    ''' COUNT(*) always returns exactly one row, but the table from GetDataTable must not be
    ''' Nothing. The count goes through Convert.ToInt16, so more than 32767 selected rows overflows.
    ''' </summary>
    Public Function ContadorEntidadActiva() As Integer
        Dim dt As DataTable
        Dim strSQL As String
        Dim intCantidad As Integer

        strSQL = "SELECT COUNT(*) AS Contador FROM mctrEntidad AS ENT WHERE ENT.bEntidadSeleccionada = 1"

        dt = objGlobal.GetDataTable(strSQL)

        intCantidad = Convert.ToInt16(dt.Rows(0)("Contador").ToString)

        Return intCantidad

    End Function

    ''' <summary>
    ''' Returns tDetalleEntidad of the first returned row, or an empty string when the query yields
    ''' Nothing or no rows. The query sets no order, so with several selected entities the first one
    ''' is not fixed.
    ''' </summary>
    Public Function DescripcionEntidad() As String
        Dim dtEntidad As DataTable
        Dim tConsulta As String
        Dim tNombreEntidad As String = String.Empty

        tConsulta = "SELECT ENT.cEntidad, ENT.tSiglaEntidad, ENT.tDetalleEntidad " & _
                    "FROM mctrEntidad AS ENT " & _
                    "WHERE ENT.bEntidadSeleccionada = 1"

        dtEntidad = objGlobal.GetDataTable(tConsulta)

        If Not IsNothing(dtEntidad) Then
            If dtEntidad.Rows.Count > 0 Then
                tNombreEntidad = dtEntidad.Rows(0)("tDetalleEntidad").ToString
            End If
        End If

        Return tNombreEntidad

    End Function

    Public Function EntidadActiva() As DataTable
        Dim dtEntidad As DataTable
        Dim tConsulta As String

        tConsulta = "SELECT ENT.cEntidad, ENT.cCodigoEntidad, ENT.tSiglaEntidad, ENT.tDetalleEntidad, ENT.cTipoEntidad " & _
                    "FROM mctrEntidad AS ENT " & _
                    "WHERE ENT.bEntidadSeleccionada = 1"

        dtEntidad = objGlobal.GetDataTable(tConsulta)

        Return dtEntidad

    End Function

    ''' <summary>
    ''' Returns the given sigla when ObtieneLosAdministrados yields at least one row. Otherwise,
    ''' whether the result is an empty table or Nothing, it returns the literal "NNNNN".
    ''' </summary>
    Public Function EntidadPadreHijo(ByVal strtSiglaEntidad As String) As String
        Dim dtfechaEntidadesAdministradoras As DataTable
        Dim strEntidades As String = String.Empty

        dtfechaEntidadesAdministradoras = objGlobal.ObtieneLosAdministrados(strtSiglaEntidad)

        If Not dtfechaEntidadesAdministradoras Is Nothing Then
            If dtfechaEntidadesAdministradoras.Rows.Count > 0 Then
                strEntidades = strtSiglaEntidad
            Else
                strEntidades = "NNNNN"
            End If
        Else
            strEntidades = "NNNNN"
        End If

        Return strEntidades
    End Function


#End Region

End Class
