''' <summary>
''' Builds SQL lookups over the configuration tables and filters keys typed into controls; every
''' query runs through objGlobal.GetDataTable.
''' </summary>
Public Class clsValidacion

    Dim objGlobal As New clsGlobal

    ''' <summary>
    ''' Metodo que retorna los datos maestros validación según tabla
    ''' </summary>
    ''' <param name="strNombreTabla">Parámetro de tipo texto con el nombre de la tabla</param>
    ''' <param name="cGrupo">Parámetro de tipo entero con el código del grupo</param>
    ''' <returns>Tabla datos archivo</returns>
    ''' <remarks>Retorna Tabla columnas archivo</remarks>
    Function ObtienecVersioncArchivo(ByVal strNombreTabla As String, ByVal cGrupo As Integer) As DataTable

        Dim dtTablaColumnas As DataTable
        Dim strSQL As String

        ' Quotes in the table name are doubled so it stays one string literal; cGrupo is an
        ' Integer and needs no quoting. One row comes back per version and file pair linked to the
        ' group.
        strSQL = "SELECT ARC.cVersion, ARC.cArchivo " & _
                                        "FROM mctrArchivo AS ARC, mctrArchivoGrupo AS AGP " & _
                                        "WHERE ARC.cVersion = AGP.cVersion AND ARC.cArchivo = AGP.cArchivo AND " & _
                                            "ARC.tTablaDeDatos = '" & Replace(strNombreTabla, "'", "''") & "' " & _
                                            "AND AGP.cGrupo = " & cGrupo

        dtTablaColumnas = objGlobal.GetDataTable(strSQL)
        Return dtTablaColumnas
    End Function


    ''' <summary>
    ''' Metodo que retorna los datos Maestros de cValidacion
    ''' </summary>
    ''' <param name="cVersion">Parámetro de tipo entero con el código de la versión</param> 
    ''' <param name="cArchivo">Parámetro de tipo entero con el código del archivo</param>
    ''' <returns>Data Table</returns>
    Function GetArchivoValidacion(ByVal cVersion As Integer, ByVal cArchivo As Integer) As DataTable

        Dim dtValidacion As DataTable
        Dim strSQL As String

        ' Only rules whose bValidacionSoloQUAVIBEX is 1 or 4 are loaded. Codes E, S and A become
        ' text labels, and the operator label joins sign and description, e.g. sign ">" and
        ' description "X" give "(>) X".
        strSQL = "SELECT VLC.cIdValidacion, VLC.cVersion, VLC.cArchivo, VTP.cValidacionTipo, VTP.tValidacionTipo, VLC.tFormulaOQueryOConstante, VLC.tQueryOConstante, " & _
                                        "VLC.tValidacionTitulo, VLC.tValidacionDescripcionError, VLC.tValidacionDescripcion, IIf(VLC.tValidacionCriticidad='E', 'ERROR', IIf(VLC.tValidacionCriticidad='S', 'SEGUNDO NIVEL DE ALERTA', IIf(VLC.tValidacionCriticidad='A', 'ALERTA'))) AS tValidacionCriticidad, " & _
                                        "VOP.cValidacionOperador,  VOP.tValidacionOperadorSigno, '(' & VOP.tValidacionOperadorSigno & ')' & ' ' & VOP.tValidacionOperadorDescripcion AS tValidacionOperador " & _
                                        "FROM mctrValidacion AS VLC, mctrValidacionTipo AS VTP, mctrValidacionOperador AS VOP  " & _
                                        " WHERE VLC.bValidacionSoloQUAVIBEX IN (1, 4) And VLC.cValidacionTipo = VTP.cValidacionTipo And VLC.cValidacionOperador = VOP.cValidacionOperador" & _
                                        " And VLC.cVersion = " & cVersion & _
                                        " And VLC.cArchivo = " & cArchivo & " ORDER BY VLC.cIdValidacion, VTP.cValidacionTipo, VOP.cValidacionOperador"

        dtValidacion = objGlobal.GetDataTable(strSQL)

        Return dtValidacion
    End Function


    ''' <summary>
    ''' Metodo que sirve para obtener solo letras en Controles
    ''' </summary>
    ''' <param name="e">Parámetro de tipo Evento que captura el evento del control</param>
    Sub PermiteEscribirLetras(ByVal e As KeyPressEventArgs)
        ' Control keys pass so Backspace still works, and separators pass so spaces are allowed.
        If Char.IsLetter(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsSeparator(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Metodo que sirve para bloquear en los controles el espaciado en blanco
    ''' </summary>
    ''' <param name="e">Parámetro de tipo Evento que captura el evento del control</param>
    Sub PermiteBloquearEspaciadora(ByVal e As KeyPressEventArgs)
        ' Carriage return is whitespace too, so Enter is also swallowed here.
        If Char.IsWhiteSpace(e.KeyChar) Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Función que retorna Ftp
    ''' </summary>
    ''' <param name="cVersion">Parámetro de tipo entero con el código de la versión</param>  
    ''' <returns>Data Table</returns>
    Function GetFTP(ByVal cVersion As Integer) As DataTable

        Dim dtFTP As DataTable
        Dim strSQL As String

        ' Several active rows or none can come back for a version; the caller decides which to
        ' use.
        strSQL = "SELECT FTP.tFtp, FTP.tFtpIp, FTP.tFtpUsuario, FTP.tFtpContrasenia " & _
                    "FROM mctrFtp AS FTP " & _
                    "WHERE FTP.bActivo = " & 1 & " AND " & _
                    "FTP.cVersion = " & cVersion

        dtFTP = objGlobal.GetDataTable(strSQL)

        Return dtFTP

    End Function

    ''' <summary>
    ''' Función que retorna los datos de los grupos
    ''' </summary>
    Function ObtenerCodigoGrupo(ByVal strcPeriodicidad As String, ByVal cEntidad As Integer) As DataTable

        Dim strSQL As String

        ' strcPeriodicidad is placed after IN as it is, so it must already be a bracketed list
        ' such as "(1,2)". The inner query keeps, per file and version, only the highest
        ' periodicity among those asked for. The outer query then returns the groups holding that
        ' file under that periodicity. The match joins periodicity, file and version into one
        ' string, e.g. 2, 15 and 3 give "2;15;3". File type 5 is left out, only the
        ' 'dbRecepcionArchivo' origin counts, and cEntidad matches either the entity code or its
        ' cSAFI.
        strSQL = "SELECT DISTINCT TGRP.cGrupo " & _
                     "FROM mctrArchivo AS TARC, mctrArchivoEntidad AS TAEN, mctrArchivoGrupo AS TAGP, mctrGrupo AS TGRP, mctrEntidad AS TENT, mctrMultasOrigenDatos AS TMOD " & _
                     "WHERE  TARC.cVersion = TAEN.cVersion AND TARC.cArchivo = TAEN.cArchivo AND TARC.cVersion = TAGP.cVersion AND TAEN.cEntidad = TENT.cEntidad AND (TENT.cEntidad = " & cEntidad & " OR TENT.cSAFI = " & cEntidad & ") AND TARC.cTipoArchivo <> 5 AND TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo AND TAGP.cGrupo = TGRP.cGrupo " & _
                     "AND TARC.cOrigenDatos = TMOD.cOrigenDatos  AND TMOD.tBaseOrigen = 'dbRecepcionArchivo' AND TGRP.cPeriodicidad & ';' & TARC.cArchivo & ';' & TAEN.cVersion IN " & _
                          "(SELECT TT.cPeriodicidad & ';' & TT.cArchivo & ';' & TT.cVersion FROM ( " & _
                          " Select DISTINCT MAX(TGRP.cPeriodicidad) AS  cPeriodicidad, TARC.cArchivo, TARC.cVersion" & _
                          " FROM mctrArchivo AS TARC, mctrArchivoEntidad AS TAEN, mctrArchivoGrupo AS TAGP , mctrGrupo AS TGRP, mctrEntidad AS TENT, mctrMultasOrigenDatos AS TMOD" & _
                          " WHERE TARC.cVersion = TAEN.cVersion AND TARC.cArchivo = TAEN.cArchivo AND TARC.cVersion = TAGP.cVersion  AND TAEN.cEntidad = TENT.cEntidad AND (TENT.cEntidad = " & cEntidad & " OR TENT.cSAFI = " & cEntidad & ") AND TARC.cTipoArchivo <> 5 AND TGRP.cPeriodicidad IN " & strcPeriodicidad & " AND TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo AND TAGP.cGrupo = TGRP.cGrupo AND TARC.cOrigenDatos = TMOD.cOrigenDatos AND TMOD.tBaseOrigen = 'dbRecepcionArchivo'  GROUP BY TARC.cArchivo, TARC.cVersion) AS TT)" & _
                           " ORDER BY 1"

        Return objGlobal.GetDataTable(strSQL)


    End Function
    ''' <summary>
    ''' Función que retorna los datos de la Periodicidad
    ''' </summary>
    Function ObtienePeriodicidad(ByVal strcPeriodicidad As String, ByVal cEntidad As Integer) As DataTable

        Dim dtPeriodicidad As DataTable
        Dim strSQL As String

        ' Uses the same filter as ObtenerCodigoGrupo, and the key is "periodicity;group", e.g.
        ' "2;7", for the caller to split.
        strSQL = "SELECT DISTINCT TGRP.cPeriodicidad & ';' & TGRP.cGrupo AS cPeriodicidad, TGRP.tGrupoNombre AS tPeriodicidad, 1 AS cAgrupadorEnvio " & _
                     "FROM mctrArchivo AS TARC, mctrArchivoEntidad AS TAEN, mctrArchivoGrupo AS TAGP, mctrGrupo AS TGRP, mctrEntidad AS TENT, mctrMultasOrigenDatos AS TMOD " & _
                     "WHERE  TARC.cVersion = TAEN.cVersion AND TARC.cArchivo = TAEN.cArchivo AND TARC.cVersion = TAGP.cVersion AND TAEN.cEntidad = TENT.cEntidad AND (TENT.cEntidad = " & cEntidad & " OR TENT.cSAFI = " & cEntidad & ") AND TARC.cTipoArchivo <> 5 AND TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo AND TAGP.cGrupo = TGRP.cGrupo " & _
                     "AND TARC.cOrigenDatos = TMOD.cOrigenDatos  AND TMOD.tBaseOrigen = 'dbRecepcionArchivo' AND TGRP.cPeriodicidad & TARC.cArchivo & TAEN.cVersion IN " & _
                          "(SELECT TT.cPeriodicidad & TT.cArchivo & TT.cVersion FROM ( " & _
                          " Select DISTINCT MAX(TGRP.cPeriodicidad) AS  cPeriodicidad, TARC.cArchivo, TARC.cVersion" & _
                          " FROM mctrArchivo AS TARC, mctrArchivoEntidad AS TAEN, mctrArchivoGrupo AS TAGP , mctrGrupo AS TGRP, mctrEntidad AS TENT, mctrMultasOrigenDatos AS TMOD" & _
                          " WHERE TARC.cVersion = TAEN.cVersion AND TARC.cArchivo = TAEN.cArchivo AND TARC.cVersion = TAGP.cVersion  AND TAEN.cEntidad = TENT.cEntidad AND (TENT.cEntidad = " & cEntidad & " OR TENT.cSAFI = " & cEntidad & ") AND TARC.cTipoArchivo <> 5 AND TGRP.cPeriodicidad IN " & strcPeriodicidad & " AND TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo AND TAGP.cGrupo = TGRP.cGrupo AND TARC.cOrigenDatos = TMOD.cOrigenDatos AND TMOD.tBaseOrigen = 'dbRecepcionArchivo'  GROUP BY TARC.cArchivo, TARC.cVersion) AS TT)" & _
                      " UNION " & _
                     " SELECT DISTINCT '0' AS cPeriodicidad, 'Todos los Archivos' AS tPeriodicidad, 0 AS cAgrupadorEnvio FROM mctrGrupo " & _
                     " UNION " & _
                      " SELECT DISTINCT '-3' AS cPeriodicidad, '<Seleccione grupo>' AS tPeriodicidad, -3 AS cAgrupadorEnvio FROM mctrGrupo " & _
                      " UNION " & _
                     " SELECT DISTINCT '-1' AS cPeriodicidad, 'Solicitud de Reproceso' AS tPeriodicidad, -1 AS cAgrupadorEnvio FROM mctrGrupo " & _
                     " UNION " & _
                      " SELECT DISTINCT '-2' AS cPeriodicidad, 'Pendiente(s) de Envío' AS tPeriodicidad, -3 AS cAgrupadorEnvio FROM mctrGrupo " & _
                     " ORDER BY cAgrupadorEnvio, tPeriodicidad, cPeriodicidad"

        dtPeriodicidad = objGlobal.GetDataTable(strSQL)

        Return dtPeriodicidad

    End Function
End Class
