Partial Public Class frmPrincipal

    ''' <summary>
    ''' Prepares what the form's steps read: the user file and its active entity, the folder of the
    ''' images, and the per-group table that the expected files fill (with the columns that
    ''' btnValidar_Click reads besides those of MapeaGrupoEntidad).
    ''' </summary>
    Private Sub frmPrincipal_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        dsAdministracionUsuario = objUsuario.LeeDataSet()
        lstEntidadActiva = objUsuario.VerificaEntidadActiva(dsAdministracionUsuario)
        strRutaDirectorioImagen = strRutaProyectoGlobal & "\"

        MapeaGrupoEntidad(dtGrupoEntidad)
        dtGrupoEntidad.Columns.Add("bEsVarios", GetType(Boolean)).DefaultValue = False
        dtGrupoEntidad.Columns.Add("TipoEntidad", GetType(String)).DefaultValue = strcTipoEntidad
    End Sub

End Class
