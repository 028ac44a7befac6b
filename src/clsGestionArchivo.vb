Imports System.IO
Imports System.IO.File
Imports System.Data
Imports System.Security.Permissions
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Security.Cryptography


''' <summary>
''' Handles the reception of entity files for a cut date. Expected file names are built from
''' configuration tables, matched against the files in a chosen folder and hashed. Each matched file
''' is then copied to a working folder, given a Schema.ini so the text driver can read it, loaded
''' into its data table and checked. Every finding becomes a row in an error table that the caller
''' passes in and gets back. All SQL is built by string concatenation and run through objGlobal, so
''' date literals use # delimiters and list parameters must arrive in the exact shape each query
''' expects.
''' </summary>
Public Class clsGestionArchivo
    ''' <summary>
    ''' Built from the endpoint configuration named EP_ServicioLlegadas each time this class is
    ''' instantiated.
    ''' </summary>
    Private cliente As ServicioRecepcion.ServicioClient = New ServicioRecepcion.ServicioClient("EP_ServicioLlegadas")
    Private strMsjCanal As String = String.Empty
    ''' <summary>
    ''' Query and file-loading helper behind almost every method. GetDataTable runs the SQL built
    ''' here, and its bVerificaArchivoVacio flag is cleared before each load and read back in
    ''' ReportaErrores.
    ''' </summary>
    Private objGlobal As New clsGlobal
    Private objValidacion As New clsValidacion
    Private objbdGlobal As New dbGlobal
    Private objEntidad As New clsEntidad
    ''' <summary>
    ''' Shared across calls. ReportaErrores overwrites its version, file, entity and cut date on
    ''' every run, so it only reflects the last file processed.
    ''' </summary>
    Private objErrorArchivo As New dbGlobal.ErrorArchivo
    ''' <summary>
    ''' Replaced by a new table with the HashArchivo schema at the start of every
    ''' AdicionaArchivosLista call, then filled by ObtieneHashInicial; ArchivoHash hands out this
    ''' same instance.
    ''' </summary>
    Private dtHashArchivo As New Data.DataTable("HashArchivo")
    ''' <summary>
    ''' Overwritten by ListaArchivos with the table the caller passes in, so it holds whatever list
    ''' was used last.
    ''' </summary>
    Private dtPeriodicidadArchivoEntidad As New Data.DataTable("PeriodicidadArchivoEntidad")

    ''' <summary>
    ''' Returns the full path picked in an open-file dialog. It returns Nothing when the user
    ''' cancels, when the name comes back empty, or when the file no longer exists, so callers need
    ''' only one Nothing check.
    ''' </summary>
    Public Function LocalizaArchivo() As String
        'Permite seleccionar un archivo
        Dim ofdArchivo As New OpenFileDialog
        ofdArchivo.Title = "Ubicar y Subir Archivos a la memoria"
        ofdArchivo.Filter = "Todos los Archivos (*.*)|*.*"
        ofdArchivo.FilterIndex = 1
        ofdArchivo.FileName = ""
        Dim strArchivo As String
        If ofdArchivo.ShowDialog() = DialogResult.Cancel Then
            Return Nothing
        Else
            strArchivo = ofdArchivo.FileName
            If strArchivo = "" Then
                Return Nothing
            Else
                If Not System.IO.File.Exists(strArchivo) Then
                    Return Nothing
                Else
                    Return strArchivo
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Always aims to leave an empty folder at strNombreRuta: an existing folder is first deleted
    ''' with all its contents. CopiaArchivosParaProcesar and InsertaError use this so that later
    ''' steps start from a folder holding only what they write; DividirArchivos depends on it
    ''' because it creates its part files with FileMode.CreateNew. Failures are shown in a message
    ''' box and not rethrown.
    ''' </summary>
    Public Sub CreaDirectorio(ByVal strNombreRuta As String)
        'Crea directorio para los archivos
        Try
            If Not System.IO.Directory.Exists(strNombreRuta) Then
                System.IO.Directory.CreateDirectory(strNombreRuta)
            Else
                ' If the delete fails, its own message box appears and CreateDirectory then finds
                ' the folder still present and does nothing, so the old contents stay in place.
                EliminaDirectorio(strNombreRuta)
                System.IO.Directory.CreateDirectory(strNombreRuta)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("Existe error en el Directorio al Momento de Crear!!!" & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Deletes the folder and everything under it. Any failure, including a folder that does not
    ''' exist, is reported in a message box instead of being thrown to the caller.
    ''' </summary>
    Public Sub EliminaDirectorio(ByVal strNombreRuta As String)
        'Elimina directorio para los archivos
        Try
            My.Computer.FileSystem.DeleteDirectory(strNombreRuta, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("Existe error en el Directorio al Momento de Eliminar!!!" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the expected-file list from the rows ObtieneArchivoEnvio returned, passed in as
    ''' dtPeriodicidadArchivoEntidadEnvio. CreaNombreArchivoASCII turns each row into an expected
    ''' file name. AdicionaArchivosLista then marks which of those names exist in the folder of
    ''' fiRutaDirectorioOrigen. When the input table has no rows or no columns, a warning box is
    ''' shown and Nothing is returned.
    ''' </summary>
    Public Function ListaArchivos(ByVal lstRutaArchivo As ListBox, ByVal fiRutaDirectorioOrigen As FileInfo, ByVal dFechaActual As Date, ByVal lstEntidadActiva As IList, ByVal cPeriodicidad As String, ByVal cGrupo As String, ByVal dtGrupoEntidad As DataTable, ByVal gblTipoEnvio As String, ByVal dtPeriodicidadArchivoEntidadEnvio As DataTable) As DataTable
        Dim dtFechaHabil As DataTable
        Dim strConsultaFechaHabil As String
        Dim strFechaComparacion As String = dFechaActual.ToString("yyyy/MM/dd")
        strConsultaFechaHabil = "SELECT fHabil FROM mcvrFechaHabil AS VRFH WHERE VRFH.fHabil = #" & strFechaComparacion & "#"
        dtFechaHabil = objGlobal.GetDataTable(strConsultaFechaHabil)
        Dim dtListaArchivos As DataTable
        Dim dtAutorizadoresActivosCooperativa As DataTable
        Dim strEntidad As String = String.Empty
        'Obtiene la consulta de los archivos según el Organismo
        dtPeriodicidadArchivoEntidad = dtPeriodicidadArchivoEntidadEnvio
        If Convert.ToInt32(dtPeriodicidadArchivoEntidad.Rows.Count.ToString) > 0 And Convert.ToInt32(dtPeriodicidadArchivoEntidad.Columns.Count.ToString) > 0 Then
            dtListaArchivos = CreaNombreArchivoASCII(lstRutaArchivo, fiRutaDirectorioOrigen, dtPeriodicidadArchivoEntidad, dFechaActual, lstEntidadActiva, dtGrupoEntidad)
            ' AdicionaArchivosLista edits dtListaArchivos in place and returns the same table. The
            ' dtListaArchivos returned below therefore already carries the Existe flags, and the
            ' list box and dtHashArchivo have been filled as a side effect.
            dtAutorizadoresActivosCooperativa = AdicionaArchivosLista(lstRutaArchivo, fiRutaDirectorioOrigen, dtListaArchivos, dtGrupoEntidad)
        Else
            Call MsgBox("No existen archivos asociados al periodo en la Base de Datos, en la Fecha Seleccionada.", MsgBoxStyle.Exclamation, My.Settings.TituloSistema)
            Return Nothing
        End If
        Return dtListaArchivos
    End Function
    ''' <summary>
    ''' Builds a readable summary of the identifiers expected for sending, from
    ''' ObtieneArchivoEnvio's rows. There is one heading per periodicity name, with a blank line
    ''' between headings. Under each heading is one line per entity that has rows for that
    ''' periodicity: its upper-cased tArchivoIdentificadorParaEnvio values joined by ';', followed
    ''' by ' -&gt; CodigoEnvio - tDetalleEntidad'. Returns "NO" when the table is Nothing or has no
    ''' rows.
    ''' </summary>
    Public Function ObtieneIdentificadoresArchivo(ByVal dFechaActual As Date, ByVal lstEntidadActiva As IList, ByVal cPeriodicidad As String, ByVal cGrupo As String, ByVal cEntidad As Integer, ByVal gblPeriodicidad As String, ByVal gblTipoEnvio As String, ByVal dtPeriodicidadArchivoEntidad As DataTable) As String

        Dim dtFechaHabil As DataTable
        Dim strConsultaFechaHabil As String
        Dim strFechaComparacion As String = dFechaActual.ToString("yyyy/MM/dd")
        strConsultaFechaHabil = "SELECT fHabil FROM mcvrFechaHabil AS VRFH WHERE VRFH.fHabil = #" & strFechaComparacion & "#"
        dtFechaHabil = objGlobal.GetDataTable(strConsultaFechaHabil)
        Dim dtAutorizadoresActivosCooperativa As DataTable
        Dim strEntidad As String = String.Empty

        ObtieneIdentificadoresArchivo = String.Empty

        If Not dtPeriodicidadArchivoEntidad Is Nothing Then
            If dtPeriodicidadArchivoEntidad.Rows.Count > 0 Then
                ' Distinct periodicity code and name pairs ordered by name. They drive the outer
                ' loop, so headings follow alphabetical order of the names, not the codes.
                Dim consultaPeriodicidad = From per In dtPeriodicidadArchivoEntidad
                                           Group per By codigoPeriodicidad = per.Field(Of Integer)("cPeriodicidad"), tPeriodicidad = per.Field(Of String)("tPeriodicidad") Into Group
                                           Order By tPeriodicidad
                                           Select New With {.cPeriodicidad = codigoPeriodicidad, .tPeriodicidad = tPeriodicidad}

                ' Distinct entity detail and send code pairs over the whole table, regardless of
                ' periodicity. The inner loop filters them back per periodicity with Select, and
                ' the number of pairs decides whether entity lines get numbers.
                Dim consultaEntidades = From Entidad In dtPeriodicidadArchivoEntidad
                                        Group Entidad By tDetalleEntidad = Entidad.Field(Of String)("tDetalleEntidad"), CodigoEnvio = (Entidad.Field(Of String)("CodigoEnvio")) Into Group
                                        Select New With {.tDetalleEntidad = tDetalleEntidad, .CodigoEnvio = CodigoEnvio}

                Dim n As Integer
                For Each fila In consultaPeriodicidad
                    ' n numbers the entity lines under one heading and restarts at 1 for each
                    ' periodicity. It only advances for entities that actually had rows, so
                    ' numbering has no gaps.
                    n = 1
                    If ObtieneIdentificadoresArchivo = String.Empty Then
                        ObtieneIdentificadoresArchivo = ObtieneIdentificadoresArchivo & "- " & fila.tPeriodicidad & ":" & vbCrLf
                    Else
                        ObtieneIdentificadoresArchivo = ObtieneIdentificadoresArchivo & vbCrLf & "- " & fila.tPeriodicidad & ":" & vbCrLf
                    End If

                    For Each fila1 In consultaEntidades
                        Dim dr As DataRow()
                        dr = dtPeriodicidadArchivoEntidad.Select("CodigoEnvio = '" & fila1.CodigoEnvio.ToString().Trim() & "' And cPeriodicidad = " & fila.cPeriodicidad)
                        For i As Integer = 0 To dr.Count() - 1
                            ' With two or more entity pairs, the first identifier of each entity
                            ' is prefixed with '  n.- ' and every entity line after the first
                            ' starts on a new line. Example: entities X and Y with identifiers a,
                            ' b and c give "  1.- A;B -> X - DetX" CRLF "  2.- C -> Y - DetY".
                            ' With a single pair there is no number: "  A;B -> X - DetX".
                            If consultaEntidades.Count > 1 Then
                                If i = 0 Then
                                    If n <> 1 Then ObtieneIdentificadoresArchivo = ObtieneIdentificadoresArchivo & vbCrLf
                                    ObtieneIdentificadoresArchivo = ObtieneIdentificadoresArchivo & "  " & n & ".- " & dr(i)("tArchivoIdentificadorParaEnvio").ToString().ToUpper().Trim()
                                Else
                                    ObtieneIdentificadoresArchivo = ObtieneIdentificadoresArchivo & ";" & dr(i)("tArchivoIdentificadorParaEnvio").ToString().ToUpper().Trim()
                                End If
                            Else
                                If i = 0 Then
                                    ObtieneIdentificadoresArchivo = ObtieneIdentificadoresArchivo & "  " & dr(i)("tArchivoIdentificadorParaEnvio").ToString().ToUpper().Trim()
                                Else
                                    ObtieneIdentificadoresArchivo = ObtieneIdentificadoresArchivo & ";" & dr(i)("tArchivoIdentificadorParaEnvio").ToString().ToUpper().Trim()
                                End If
                            End If
                        Next


                        ' The ' -> code - detail' suffix and the counter step only happen when
                        ' this entity had rows for the periodicity, so entities without such rows
                        ' leave nothing under the heading.
                        If dr.Length > 0 Then
                            n = n + 1
                            ObtieneIdentificadoresArchivo = ObtieneIdentificadoresArchivo & " -> " & fila1.CodigoEnvio.ToString().Trim() & " - " & fila1.tDetalleEntidad.ToString().Trim
                        End If
                    Next
                Next
            Else
                ObtieneIdentificadoresArchivo = "NO"
            End If
        Else
            ObtieneIdentificadoresArchivo = "NO"
        End If

    End Function

    ''' <summary>
    ''' Reads the files one entity must send, with everything later needed to name, load and report
    ''' them: version, file, periodicity, group, data table, identifiers, separator, entity codes,
    ''' file type and periodicity name. Rows are ordered by entity sigla and send identifier. Only
    ''' active files whose origin row has tBaseOrigen 'dbRecepcionArchivo' are returned.
    ''' gblTipoEnvio chooses between the two selection rules below.
    ''' </summary>
    Public Function ObtieneArchivoEnvio(ByVal dFechaActual As Date, ByVal lstEntidadActiva As IList, ByVal cPeriodicidad As String, ByVal cGrupo As String, ByVal cEntidad As Integer, ByVal gblPeriodicidad As String, ByVal gblTipoEnvio As String) As Data.DataTable
        Dim dtFechaHabil As DataTable
        Dim strConsultaFechaHabil As String
        Dim strFechaComparacion As String = dFechaActual.ToString("yyyy/MM/dd")
        strConsultaFechaHabil = "SELECT fHabil FROM mcvrFechaHabil AS VRFH WHERE VRFH.fHabil = #" & strFechaComparacion & "#"
        dtFechaHabil = objGlobal.GetDataTable(strConsultaFechaHabil)

        Dim strConsultaLista As String
        Dim strEntidad As String = String.Empty
        Dim dtPeriodicidadArchivoEntidad As New Data.DataTable("PeriodicidadArchivoEntidad")

        ' Automatic selection. gblPeriodicidad is placed after IN with no parentheses of its own,
        ' so it must already be a parenthesised list such as the '(1, 2, 3)' AveriguaPeriodicidad
        ' returns. For each file and version, the subqueries take the highest periodicity allowed
        ' for the entity and keep only the group of that periodicity; files of cTipoArchivo 5 are
        ' left out. The UNION repeats the query matching the entity through cSAFI instead of
        ' cEntidad, and UNION drops rows found both ways.
        If gblTipoEnvio = "0" Then
            'Obtiene la consulta de los archivos según el Organismo
            strConsultaLista = "SELECT DISTINCT ARC.cVersion, ARC.cArchivo, GRP.cPeriodicidad,AGP.cGrupo, ARC.tArchivo, ARC.tTablaDeDatos, ARC.tArchivoIdentificador, ARC.tArchivoIdentificadorParaEnvio , " & _
                                 "ARC.tSeparadorDeCampos, ENT.cEntidad, ENT.cTipoEntidad, ARC.cTipoArchivo, ENT.cCodigoEntidad, ENT.tSiglaEntidad, ENT.CodigoEnvio, ENT.tDetalleEntidad, PER.tPeriodicidad " & _
                                 "FROM mctrArchivoEntidad AS AEN, mctrArchivo AS ARC, mctrEntidad AS ENT, (SELECT DISTINCT UU.cGrupo,UU.cVersion,UU.cArchivo FROM (SELECT DISTINCT MAX(TGRP.cPeriodicidad) AS  cPeriodicidad , TARC.cArchivo, TARC.cVersion FROM mctrArchivo AS TARC, mctrArchivoEntidad AS TAEN, mctrArchivoGrupo AS TAGP, mctrGrupo AS TGRP, mctrEntidad AS TENT, mctrMultasOrigenDatos AS TMOD " & _
                                 "WHERE TARC.cVersion = TAEN.cVersion AND TARC.cArchivo = TAEN.cArchivo AND TARC.cVersion = TAGP.cVersion AND TAEN.cEntidad = TENT.cEntidad AND TENT.cEntidad = " & cEntidad & " AND TARC.cTipoArchivo <> 5 AND TGRP.cPeriodicidad IN " & gblPeriodicidad & " AND TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo AND TAGP.cGrupo = TGRP.cGrupo " & _
                                 "AND TARC.cOrigenDatos = TMOD.cOrigenDatos AND TMOD.tBaseOrigen = 'dbRecepcionArchivo' GROUP BY TARC.cArchivo, TARC.cVersion) AS VV, mctrArchivoGrupo AS UU, mctrGrupo AS WW WHERE UU.cVersion = VV.cVersion And UU.cArchivo = VV.cArchivo AND UU.cGrupo = WW.cGrupo And WW.cPeriodicidad = VV.cPeriodicidad) AGP, mctrMultasOrigenDatos AS TOD, mctrPeriodicidad AS PER , mctrGrupo AS GRP," & _
                                 "(SELECT DISTINCT MAX(TGRP.cPeriodicidad) AS  cPeriodicidad, TARC.cArchivo, TARC.cVersion FROM mctrArchivo AS TARC, mctrArchivoEntidad AS TAEN, mctrArchivoGrupo AS TAGP , mctrGrupo AS TGRP, mctrEntidad AS TENT, mctrMultasOrigenDatos AS TMOD " & _
                                 "WHERE TARC.cVersion = TAEN.cVersion AND TARC.cArchivo = TAEN.cArchivo AND TARC.cVersion = TAGP.cVersion  AND TAEN.cEntidad = TENT.cEntidad AND TENT.cEntidad = " & cEntidad & " AND TARC.cTipoArchivo <> 5 AND TGRP.cPeriodicidad IN " & gblPeriodicidad & " AND TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo AND TAGP.cGrupo = TGRP.cGrupo " & _
                                 " AND TARC.cOrigenDatos = TMOD.cOrigenDatos AND TMOD.tBaseOrigen = 'dbRecepcionArchivo' GROUP BY TARC.cArchivo, TARC.cVersion) AS TT " & _
                                 "WHERE AEN.cVersion = ARC.cVersion And AEN.cArchivo = ARC.cArchivo And AEN.cEntidad = ENT.cEntidad And ENT.cEntidad = " & cEntidad & " And ARC.cVersion = AGP.cVersion And ARC.cArchivo = AGP.cArchivo And PER.cPeriodicidad = GRP.cPeriodicidad And ARC.bActivo = 1 And ARC.cOrigenDatos = TOD.cOrigenDatos And TOD.tBaseOrigen='dbRecepcionArchivo' " & _
                                 "And AGP.cVersion = TT.cVersion AND AGP.cArchivo = TT.cArchivo AND GRP.cPeriodicidad & ARC.cArchivo & ARC.cVersion = TT.cPeriodicidad & TT.cArchivo & TT.cVersion  " & _
                                 "UNION " & _
                                 "SELECT DISTINCT ARC.cVersion, ARC.cArchivo, GRP.cPeriodicidad,AGP.cGrupo, ARC.tArchivo, ARC.tTablaDeDatos, ARC.tArchivoIdentificador, ARC.tArchivoIdentificadorParaEnvio , " & _
                                                    "ARC.tSeparadorDeCampos, ENT.cEntidad, ENT.cTipoEntidad, ARC.cTipoArchivo, ENT.cCodigoEntidad, ENT.tSiglaEntidad, ENT.CodigoEnvio, ENT.tDetalleEntidad, PER.tPeriodicidad " & _
                                                    "FROM mctrArchivoEntidad AS AEN, mctrArchivo AS ARC, mctrEntidad AS ENT, (SELECT DISTINCT UU.cGrupo,UU.cVersion,UU.cArchivo FROM (SELECT DISTINCT MAX(TGRP.cPeriodicidad) AS  cPeriodicidad , TARC.cArchivo, TARC.cVersion FROM mctrArchivo AS TARC, mctrArchivoEntidad AS TAEN, mctrArchivoGrupo AS TAGP, mctrGrupo AS TGRP, mctrEntidad AS TENT, mctrMultasOrigenDatos AS TMOD " & _
                                                    "WHERE TARC.cVersion = TAEN.cVersion AND TARC.cArchivo = TAEN.cArchivo AND TARC.cVersion = TAGP.cVersion AND TAEN.cEntidad = TENT.cEntidad AND TENT.cSAFI = " & cEntidad & " AND TARC.cTipoArchivo <> 5 AND TGRP.cPeriodicidad IN " & gblPeriodicidad & " AND TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo AND TAGP.cGrupo = TGRP.cGrupo " & _
                                                    "AND TARC.cOrigenDatos = TMOD.cOrigenDatos AND TMOD.tBaseOrigen = 'dbRecepcionArchivo' GROUP BY TARC.cArchivo, TARC.cVersion) AS VV, mctrArchivoGrupo AS UU, mctrGrupo AS WW WHERE UU.cVersion = VV.cVersion And UU.cArchivo = VV.cArchivo AND UU.cGrupo = WW.cGrupo And WW.cPeriodicidad = VV.cPeriodicidad) AGP, mctrMultasOrigenDatos AS TOD, mctrPeriodicidad AS PER , mctrGrupo AS GRP," & _
                                                    "(SELECT DISTINCT MAX(TGRP.cPeriodicidad) AS  cPeriodicidad, TARC.cArchivo, TARC.cVersion FROM mctrArchivo AS TARC, mctrArchivoEntidad AS TAEN, mctrArchivoGrupo AS TAGP , mctrGrupo AS TGRP, mctrEntidad AS TENT, mctrMultasOrigenDatos AS TMOD " & _
                                                    "WHERE TARC.cVersion = TAEN.cVersion AND TARC.cArchivo = TAEN.cArchivo AND TARC.cVersion = TAGP.cVersion  AND TAEN.cEntidad = TENT.cEntidad AND TENT.cSAFI = " & cEntidad & " AND TARC.cTipoArchivo <> 5 AND TGRP.cPeriodicidad IN " & gblPeriodicidad & " AND TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo AND TAGP.cGrupo = TGRP.cGrupo " & _
                                                    " AND TARC.cOrigenDatos = TMOD.cOrigenDatos AND TMOD.tBaseOrigen = 'dbRecepcionArchivo' GROUP BY TARC.cArchivo, TARC.cVersion) AS TT " & _
                                                    "WHERE AEN.cVersion = ARC.cVersion And AEN.cArchivo = ARC.cArchivo And AEN.cEntidad = ENT.cEntidad And ENT.cSAFI = " & cEntidad & " And ARC.cVersion = AGP.cVersion And ARC.cArchivo = AGP.cArchivo And PER.cPeriodicidad = GRP.cPeriodicidad And ARC.bActivo = 1 And ARC.cOrigenDatos = TOD.cOrigenDatos And TOD.tBaseOrigen='dbRecepcionArchivo' " & _
                                                    "And AGP.cVersion = TT.cVersion AND AGP.cArchivo = TT.cArchivo AND GRP.cPeriodicidad & ARC.cArchivo & ARC.cVersion = TT.cPeriodicidad & TT.cArchivo & TT.cVersion ORDER BY ENT.tSiglaEntidad, ARC.tArchivoIdentificadorParaEnvio"

            ' The '&' operators in the final WHERE join periodicity, file and version as text and
            ' compare them with the subquery's triple; for example 3, 12 and 1 become '3121'. This
            ' ties GRP to the group whose periodicity won the MAX.
            dtPeriodicidadArchivoEntidad = objGlobal.GetDataTable(strConsultaLista)
            Return dtPeriodicidadArchivoEntidad

        Else
            ' Manual selection. Here cPeriodicidad and cGrupo are wrapped in parentheses by the
            ' query, so they must be bare comma lists such as '1, 3' or the output of
            ' ListaTodosLosGrupos. The entity is matched by cEntidad or cSAFI in one query, and no
            ' highest-periodicity filter is applied.
            strConsultaLista = "SELECT DISTINCT ARC.cVersion, ARC.cArchivo, GRP.cPeriodicidad, AGP.cGrupo, ARC.tArchivo, ARC.tTablaDeDatos, ARC.tArchivoIdentificador, ARC.tArchivoIdentificadorParaEnvio, " & _
                               "ARC.tSeparadorDeCampos, ENT.cEntidad, ENT.cTipoEntidad, ARC.cTipoArchivo, ENT.cCodigoEntidad, ENT.tSiglaEntidad, ENT.CodigoEnvio, ENT.tDetalleEntidad, PER.tPeriodicidad " & _
                               "FROM mctrArchivoEntidad AS AEN, mctrArchivo AS ARC, mctrEntidad AS ENT, mctrArchivoGrupo AS AGP, mctrMultasOrigenDatos AS TOD, mctrPeriodicidad AS PER, mctrGrupo AS GRP " & _
                               "WHERE AEN.cVersion = ARC.cVersion And AEN.cArchivo = ARC.cArchivo And AEN.cEntidad = ENT.cEntidad And (ENT.cEntidad = " & cEntidad & " OR ENT.cSAFI = " & cEntidad & ") " & _
                               " And GRP.cPeriodicidad IN (" & cPeriodicidad & ") And ARC.cVersion = AGP.cVersion And ARC.cArchivo = AGP.cArchivo And AGP.cGrupo IN (" & cGrupo & ") And GRP.cPeriodicidad = PER.cPeriodicidad " & _
                               "And ARC.bActivo = 1  And ARC.cOrigenDatos = TOD.cOrigenDatos And TOD.tBaseOrigen='dbRecepcionArchivo' ORDER BY ENT.tSiglaEntidad, ARC.tArchivoIdentificadorParaEnvio "

            dtPeriodicidadArchivoEntidad = objGlobal.GetDataTable(strConsultaLista)
            Return dtPeriodicidadArchivoEntidad
        End If


    End Function


    ''' <summary>
    ''' Turns each row from ObtieneArchivoEnvio into one row of an 'IdentificadorTabla' list. Each
    ''' list row holds the file's expected name plus the metadata later passed to
    ''' CopiaArchivosParaProcesar, with Existe and bGrupoCompleto starting as False. The name is
    ''' assembled part by part from mctrArchivoNombre in nOrden order. A file with no name parts for
    ''' its periodicity gets no list row and is not registered in dtGrupoEntidad.
    ''' </summary>
    Public Function CreaNombreArchivoASCII(ByVal lstRutaArchivo As ListBox, ByVal fiRutaDirectorioOrigen As FileInfo, ByVal dtPeriodicidadArchivoEntidad As DataTable, ByVal dFechaActual As Date, ByVal lstEntidadActiva As IList, ByVal dtGrupoEntidad As DataTable) As DataTable

        Dim dtListaArchivos As New Data.DataTable("IdentificadorTabla")
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("cArchivo", GetType(System.Int32)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("cVersion", GetType(System.Int32)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("cPeriodicidad", GetType(System.Int16)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("NombreArchivo", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("NombreTabla", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("DescripcionTabla", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("ArchivoIdentificador", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("ArchivoIdentificadorParaEnvio", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("SeparadorCampos", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("CondicionConsulta", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("cGrupo", GetType(System.Int16)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("tSiglaEntidad", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("cEntidad", GetType(System.Int32)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("cCodigoEntidad", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("cTipoEntidad", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("CodigoEnvio", GetType(System.String)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("cTipoArchivo", GetType(System.Int16)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("Existe", GetType(System.Boolean)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("bGrupoCompleto", GetType(System.Boolean)))
        dtListaArchivos.Columns.Add(New System.Data.DataColumn("tPeriodicidad", GetType(System.String)))

        Dim cGrupo As Integer = 0
        For Each dr As DataRow In dtPeriodicidadArchivoEntidad.Rows
            Dim strConsultaCamposArchivo As String
            Dim dtArchivoVersion As Data.DataTable
            '---------------------------------------------------------------------------------------
            'Obtiene la composición del nombre del archivo según la versión actual
            '---------------------------------------------------------------------------------------
            strConsultaCamposArchivo = String.Concat("SELECT DISTINCT ARC.cArchivo, ARC.tArchivoIdentificador, ARC.tArchivoIdentificadorParaEnvio, ARC.tSeparadorDeCampos, ARC.tArchivo, ARC.tTablaDeDatos, ARN.nOrden, ", _
                                                     "ARN.cArchivoNombreGrupo, ANG.tArchivoNombreGrupo, ARN.nArchivoNombreGrupoLetrasMin,  " & _
                                                     "ARN.nArchivoNombreGrupoLetrasMax, ANG.tArchivoNombreGrupoTipo, ANG.tArchivoNombreGrupoTipoDetalle, AGP.cGrupo  " & _
                                                     "FROM mctrArchivo AS ARC, mctrArchivoNombre AS ARN, mctrArchivoNombreGrupo AS ANG, mctrArchivoEntidad AS AEN, mctrArchivoGrupo AS AGP, mctrGrupo AS GRP  ", _
                                                     "WHERE ARC.cVersion = ARN.cVersion And ARC.cArchivo = ARN.cArchivo " & _
                                                     "And ARN.cArchivoNombreGrupo = ANG.cArchivoNombreGrupo And ARC.cVersion = AEN.cVersion And  ARC.cArchivo = AEN.cArchivo And ARC.cArchivo = ", Convert.ToInt32(dr.Item("cArchivo").ToString.Trim()), " And GRP.cPeriodicidad = ", Convert.ToInt32(dr.Item("cPeriodicidad").ToString.Trim()), _
                                                     " And AGP.cVersion = ARC.cVersion And  AGP.cGrupo = GRP.cGrupo And AGP.cArchivo = ARC.cArchivo ORDER BY ARC.cArchivo, ARN.nOrden")

            dtArchivoVersion = objGlobal.GetDataTable(strConsultaCamposArchivo)

            If Convert.ToInt32(dtArchivoVersion.Rows.Count) > 0 And Convert.ToInt32(dtArchivoVersion.Columns.Count) > 0 Then
                Dim strNombreArchivo As String = String.Empty
                Dim strNombreTabla As String = String.Empty
                For Each fila1 As DataRow In dtArchivoVersion.Rows
                    Dim ntamMin As Integer
                    Dim ntamMax As Integer
                    ' Only the minimum length is used below, and only to trim a 'yyyy' date part.
                    ntamMin = Convert.ToInt16(fila1.Item("nArchivoNombreGrupoLetrasMin").ToString())
                    ntamMax = Convert.ToInt16(fila1.Item("nArchivoNombreGrupoLetrasMax").ToString())
                    Dim strTipoNombreArchivo As String = Convert.ToString(fila1.Item("tArchivoNombreGrupoTipo").ToString().ToUpper().Trim())
                    ' Part types are compared after upper-casing and trimming. A 'VALOR FIJO' part
                    ' adds its detail text as is; a type matching none of the three branches adds
                    ' nothing to the name.
                    If strTipoNombreArchivo = "VALOR FIJO" Then

                        strNombreArchivo += Convert.ToString(fila1.Item("tArchivoNombreGrupoTipoDetalle").ToString.Trim())
                    ElseIf strTipoNombreArchivo = "FECHA" Then
                        ' For a 'FECHA' part, the detail is a .NET date format string applied to
                        ' dFechaActual. When it is exactly 'yyyy', only the last
                        ' nArchivoNombreGrupoLetrasMin characters are kept: a minimum of 2 gives
                        ' Substring(4 - 2, 2), the last two digits of the year.
                        Dim strNombreFecha = Convert.ToString(dFechaActual.ToString(fila1.Item("tArchivoNombreGrupoTipoDetalle").ToString()))
                        If Convert.ToString(fila1.Item("tArchivoNombreGrupoTipoDetalle").ToString.Trim()) = "yyyy" Then
                            strNombreFecha = strNombreFecha.Substring(Convert.ToInt16(strNombreFecha.Length.ToString) - ntamMin, ntamMin)
                        End If
                        strNombreArchivo += strNombreFecha
                    ElseIf strTipoNombreArchivo = "REF" Then
                        Dim strConsultaReferencia As String = String.Empty
                        Dim dtReferencia As DataTable
                        ' For a 'REF' part, the detail is a whole SQL query, and the first column
                        ' of its first row becomes the name part. If the query contains
                        ' @CondicionWhere, it is replaced with this row's version and file, e.g.
                        ' 'cVersion = 1 And cArchivo = 12'. Otherwise the literal text
                        ' 'bEntidadSeleccionada=1' is swapped for a filter on this row's entity
                        ' code, sigla and number. A query with neither marker runs unchanged.
                        If InStr(fila1.Item("tArchivoNombreGrupoTipoDetalle").ToString().Trim(), "@CondicionWhere") > 0 Then
                            Dim strCondicionWhere = "cVersion = " & CInt(dr("cVersion").ToString().Trim()) & " And cArchivo = " & CInt(dr("cArchivo").ToString().Trim())
                            strConsultaReferencia = fila1.Item("tArchivoNombreGrupoTipoDetalle").ToString().Trim()
                            strConsultaReferencia = strConsultaReferencia.Replace("@CondicionWhere", strCondicionWhere)
                            dtReferencia = objGlobal.GetDataTable(strConsultaReferencia)
                        Else
                            strConsultaReferencia = fila1.Item("tArchivoNombreGrupoTipoDetalle").ToString().Trim()
                            Dim strEntidadActiva As String = "cCodigoEntidad = '" & dr("cCodigoEntidad").ToString.Trim & "' And tSiglaEntidad = '" & dr("tSiglaEntidad").ToString().Trim & "' And cEntidad = " & CInt(dr("cEntidad").ToString().Trim())

                            strConsultaReferencia = strConsultaReferencia.Replace("bEntidadSeleccionada=1", strEntidadActiva)

                            dtReferencia = objGlobal.GetDataTable(strConsultaReferencia)
                        End If

                        Dim drRefererencia As DataRow
                        ' The reference query must return at least one row, because its first row
                        ' is read directly.
                        drRefererencia = dtReferencia.Rows(0)

                        strNombreArchivo += drRefererencia(0).ToString().Trim()

                    End If

                    cGrupo = fila1.Item("cGrupo").ToString
                Next

                Dim drNueva As DataRow
                drNueva = dtListaArchivos.NewRow()
                ' Values are written as trimmed strings and converted by each DataColumn to its
                ' declared Int32 or Int16 type, so a non-numeric code fails at assignment.
                drNueva("cArchivo") = Convert.ToString(dr("cArchivo").ToString().Trim())
                drNueva("cVersion") = Convert.ToString(dr("cVersion").ToString().Trim())
                drNueva("cPeriodicidad") = Convert.ToString(dr("cPeriodicidad").ToString().Trim())
                drNueva("NombreArchivo") = strNombreArchivo
                drNueva("NombreTabla") = Convert.ToString(dr("tTablaDeDatos").ToString().Trim())
                drNueva("DescripcionTabla") = dr("tArchivo").ToString().Trim()
                drNueva("ArchivoIdentificador") = Convert.ToString(dr("tArchivoIdentificador").ToString().Trim())
                drNueva("ArchivoIdentificadorParaEnvio") = Convert.ToString(dr("tArchivoIdentificadorParaEnvio").ToString().Trim())
                drNueva("SeparadorCampos") = Convert.ToString(dr("tSeparadorDeCampos").ToString().Trim())
                drNueva("cGrupo") = Convert.ToString(dr("cGrupo").ToString().Trim())
                drNueva("tSiglaEntidad") = dr("tSiglaEntidad").ToString().Trim()
                drNueva("cEntidad") = Convert.ToInt32(dr("cEntidad").ToString().Trim)
                drNueva("cCodigoEntidad") = dr("cCodigoEntidad").ToString().Trim
                drNueva("cTipoEntidad") = dr("cTipoEntidad").ToString().Trim
                drNueva("CodigoEnvio") = dr("CodigoEnvio").ToString().Trim
                drNueva("cTipoArchivo") = Convert.ToInt16(dr("cTipoArchivo").ToString().Trim())
                drNueva("Existe") = False
                drNueva("bGrupoCompleto") = False
                drNueva("tPeriodicidad") = dr("tPeriodicidad").ToString().Trim()

                dtListaArchivos.Rows.Add(drNueva)
                dtListaArchivos.AcceptChanges()

                'Se agrega a la lista de grupos por entidad
                Dim intExisteCodigoEnvio As Integer = (From drGrupo As DataRow In dtGrupoEntidad
                                                       Where drGrupo.Field(Of String)("CodigoEnvio") = dr("CodigoEnvio").ToString().Trim() And drGrupo.Field(Of Int16)("cPeriodicidad") = Convert.ToInt16(dr("cPeriodicidad")) And drGrupo.Field(Of Int16)("cGrupo") = Convert.ToInt16(dr("cGrupo") And drGrupo.Field(Of Int16)("cArchivo") = Convert.ToInt16(dr("cArchivo")))
                                                       Select drGrupo.Field(Of String)("CodigoEnvio")).Count

                ' A dtGrupoEntidad row is added only when the count above found none. It starts
                ' with bGrupoCompleto, bSinErrorFormato and bCumpleValidacion all True.
                ' dtGrupoEntidad must already have these columns, with cPeriodicidad, cGrupo and
                ' cArchivo typed Int16, because the count query reads them with Field(Of Int16).
                If intExisteCodigoEnvio <= 0 Then
                    Dim drGrupoEntidad As DataRow
                    drGrupoEntidad = dtGrupoEntidad.NewRow()
                    drGrupoEntidad("CodigoEnvio") = dr("CodigoEnvio").ToString().Trim()
                    drGrupoEntidad("bGrupoCompleto") = True
                    drGrupoEntidad("bSinErrorFormato") = True
                    drGrupoEntidad("bCumpleValidacion") = True
                    drGrupoEntidad("cPeriodicidad") = CInt(dr("cPeriodicidad").ToString().Trim())
                    drGrupoEntidad("cGrupo") = CInt(dr("cGrupo").ToString().Trim())
                    drGrupoEntidad("cArchivo") = CInt(dr("cArchivo").ToString().Trim())
                    dtGrupoEntidad.Rows.Add(drGrupoEntidad)
                    dtGrupoEntidad.AcceptChanges()
                End If

            End If
        Next
        Return dtListaArchivos
    End Function

    ''' <summary>
    ''' Starts a new, empty hash table in dtHashArchivo. It then compares every file directly inside
    ''' the folder of fiRutaDirectorioOrigen (subfolders are not searched) with each expected
    ''' NombreArchivo, using plain string equality on the bare file name. For each match, the full
    ''' path is added to lstRutaArchivo, the list row gets Existe and bGrupoCompleto True, and the
    ''' file's hashes are recorded with Tipo 3. Expected names with no matching file keep Existe
    ''' False.
    ''' </summary>
    Public Function AdicionaArchivosLista(ByVal lstRutaArchivo As ListBox, ByVal fiRutaDirectorioOrigen As FileInfo, ByVal dtListaArchivos As Data.DataTable, ByVal dtGrupoEntidad As DataTable) As DataTable
        dtHashArchivo = HashArchivo()
        Dim strRutaDirectorioOrigen As String = String.Empty
        strRutaDirectorioOrigen = fiRutaDirectorioOrigen.DirectoryName

        For Each strArchivo As String In My.Computer.FileSystem.GetFiles(strRutaDirectorioOrigen, FileIO.SearchOption.SearchTopLevelOnly, "*.*")
            ' The parameter is ByVal, so pointing it at each file in turn only changes the local
            ' reference; the caller's FileInfo still names the original file.
            fiRutaDirectorioOrigen = New FileInfo(strArchivo)
            Dim strNombreAux As String = fiRutaDirectorioOrigen.Name.ToString()
            For Each drArchivos As DataRow In dtListaArchivos.Rows
                Dim strNombreArchivo As String
                strNombreArchivo = drArchivos("NombreArchivo").ToString()
                If strNombreArchivo = strNombreAux.ToString() Then
                    lstRutaArchivo.Items.Add(strArchivo)
                    drArchivos("Existe") = True
                    drArchivos("bGrupoCompleto") = True
                    dtListaArchivos.AcceptChanges()
                    ' A file whose name equals several list rows is added to the list box and
                    ' hashed once per row.
                    ObtieneHashInicial(strArchivo, dtHashArchivo, drArchivos("CodigoEnvio").ToString(), 3, CInt(drArchivos("cPeriodicidad").ToString()), CInt(drArchivos("cGrupo").ToString()), CInt(drArchivos("cArchivo").ToString()))
                End If
            Next
        Next

        Return dtListaArchivos
    End Function

    ''' <summary>
    ''' Prepares and loads one received file according to cTipoArchivo. Type 1 files are copied into
    ''' a fresh working folder as .txt and go through CreaSchema. Type 2 files are read in place as
    ''' a spreadsheet and go straight to ReportaErrores. Any other type returns dtTablaError
    ''' unchanged. dtTablaError is the running result table and comes back with this file's rows
    ''' appended.
    ''' </summary>
    Public Function CopiaArchivosParaProcesar(ByVal dtTablaError As DataTable, ByVal dtListaArchivos As DataTable, ByVal fiRutaDirectorioOrigen As FileInfo, ByVal strRutaDirectorioProyecto As String, ByVal strFecha As Date, ByVal intcVersion As Integer, ByVal intcArchivo As Integer, ByVal strNombreArchivo As String, ByVal strNombreTabla As String, ByVal strIdentificadorArchivo As String, ByVal strSeparadorCampos As String, ByVal tSiglaEntidad As String, ByVal cTipoArchivo As Integer, ByVal cEntidad As Integer, ByVal cCodigoEntidad As String, ByVal cTipoEntidad As String, ByVal CodigoEnvio As String) As DataTable
        Dim strNombreExtension As String = String.Empty
        Dim intTamanioNombreArchivo As Integer = 0
        Dim intTamanioNombreExtension As Integer = 0
        Dim strRutaArchivoAux As String = String.Empty
        Dim strNombreCompletoArchivo As String = String.Empty
        Dim strNombreArchivoAux As String = String.Empty

        strNombreCompletoArchivo = fiRutaDirectorioOrigen.Name.ToString()
        strNombreExtension = fiRutaDirectorioOrigen.Extension.ToString()
        strRutaArchivoAux = fiRutaDirectorioOrigen.DirectoryName.ToString()


        intTamanioNombreArchivo = Convert.ToInt32(fiRutaDirectorioOrigen.Name.Length.ToString())
        intTamanioNombreExtension = Convert.ToInt32(strNombreExtension.Length.ToString())

        ' Strips the extension from the name. 'ABC.dat' has length 7 and extension '.dat' has
        ' length 4, leaving Substring(0, 3) = 'ABC'.
        strNombreArchivoAux = strNombreCompletoArchivo.Substring(0, intTamanioNombreArchivo - intTamanioNombreExtension)

        Select Case cTipoArchivo
            Case 1
                Dim strExtensionTxt As String = String.Empty

                Dim strExtension As String = fiRutaDirectorioOrigen.Extension.ToUpper()
                ' The upper-cased extension, without its dot, is appended to the base name. So
                ' 'ABC.dat' gives the folder and base name 'ABCDAT' and the working copy
                ' 'ABCDAT.txt'. Files that differ only by extension therefore land in separate
                ' working folders.
                strNombreArchivoAux = strNombreArchivoAux & strExtension.Substring(1, strExtension.Length - 1)

                strExtensionTxt = strNombreArchivoAux + ".txt"
                ' The working folder under strRutaDirectorioProyecto is emptied first, so the
                ' copy, the Schema.ini and any partition files written later are the only files in
                ' it.
                CreaDirectorio(strRutaDirectorioProyecto & "\" & strNombreArchivoAux)
                fiRutaDirectorioOrigen.CopyTo(strRutaDirectorioProyecto & "\" & strNombreArchivoAux & "\" & strNombreCompletoArchivo, True)
                ' The copy keeps the original name and is then renamed to the .txt name that the
                ' Schema.ini sections refer to. The rename is skipped only when the original name
                ' already equals that .txt name.
                If Not strNombreCompletoArchivo = strExtensionTxt Then
                    My.Computer.FileSystem.RenameFile(strRutaDirectorioProyecto & "\" & strNombreArchivoAux & "\" & strNombreCompletoArchivo, strExtensionTxt)
                End If
                ' The working folder, the .txt name and the base name ('ABCDAT') are passed so
                ' DividirArchivos can name partitions 'ABCDAT1.txt', 'ABCDAT2.txt' and so on. The
                ' original full path is passed along for the spreadsheet insert branch of
                ' ReportaErrores.
                dtTablaError = CreaSchema(dtTablaError, dtListaArchivos, strRutaDirectorioProyecto & "\" & strNombreArchivoAux, strExtensionTxt, strFecha, intcVersion, intcArchivo, strNombreArchivo, strNombreTabla, strIdentificadorArchivo, strSeparadorCampos, tSiglaEntidad, cTipoArchivo, strNombreExtension, strRutaArchivoAux & "\" & strNombreCompletoArchivo, cEntidad, cCodigoEntidad, cTipoEntidad, CodigoEnvio, strNombreArchivoAux)

            Case 2
                Dim strDia As String = String.Empty
                ' The yyyy/MM/dd form of the cut date, later placed between # delimiters when old
                ' error rows are deleted.
                strDia = strFecha.ToString("yyyy/MM/dd")


                Dim strConsultaCamposArchivo As String
                Dim dtArchivoVersion As Data.DataTable

                'Obtiene consulta
                strConsultaCamposArchivo = "SELECT DISTINCT ARC.tTablaDeDatos, ARC.tArchivo, FAR.nOrden, FAR.tNombreCampo, FAR.tDescripcionCampo, TDA.tTipoDato, FAR.nLongitudMin, FAR.nLongitudMax, " & _
                                           " FAR.nCantidadDecimales, FAR.tFormatoFecha, FAR.cValidaContraPeriodoEnvio, VPE.tValidaContraPeriodoEnvio, FAR.bPermiteVacio, ARC.bPermiteVacio AS bArchivoVacio " & _
                                           " FROM mctrArchivo AS ARC, mctrFormatoArchivo AS FAR, mctrArchivoEntidad AS AEN, mctrTipoDato AS TDA, mctrValidaCampoContraPeriodoEnvio AS VPE " & _
                                           " WHERE ARC.cVersion=FAR.cVersion And ARC.cVersion=AEN.cVersion And ARC.cArchivo=AEN.cArchivo And ARC.cArchivo=FAR.cArchivo And FAR.cTipoDato=TDA.cTipoDato And FAR.cValidaContraPeriodoEnvio = VPE.cValidaContraPeriodoEnvio " & _
                                           " And ARC.tTablaDeDatos = '" & strNombreTabla & "' And ARC.tArchivoIdentificador = '" & strIdentificadorArchivo & "' And ARC.tSeparadorDeCampos = '" & strSeparadorCampos & "' And ARC.cVersion = " & CInt(intcVersion) & " And ARC.cArchivo = " & CInt(intcArchivo) & " ORDER BY FAR.nOrden"

                'Se obtiene la cantidad de campos actuales, según la versión en proceso
                dtArchivoVersion = objGlobal.GetDataTable(strConsultaCamposArchivo)
                ' One format row per field, so the row count is the number of fields; it decides
                ' where the comma list below stops.
                Dim intCantidadColumnas As Integer = 0
                intCantidadColumnas = Convert.ToInt32(dtArchivoVersion.Rows.Count.ToString())

                'Se obtiene los campos del archivo
                Dim strColumnasExcel As String = String.Empty
                Dim Contador As Integer = 0
                Dim tTablaDeDatos As String = String.Empty
                ' Column 1 of the format query is ARC.tArchivo, the description. So tTablaDeDatos
                ' here holds the file description, which reaches ReportaErrores as
                ' strDescripcionTablaEntrada.
                If dtArchivoVersion.Columns.Count > 0 And dtArchivoVersion.Rows.Count > 0 Then
                    Dim drTablaDeDatos As DataRow
                    drTablaDeDatos = dtArchivoVersion.Rows(0)
                    tTablaDeDatos = drTablaDeDatos(1).ToString().Trim()
                End If

                ' Joins the field names from column 3 (FAR.tNombreCampo) in nOrden order as 'a, b,
                ' c', with no comma after the last. This list selects the spreadsheet columns and
                ' is reused as the insert field list.
                For Each drColumna As DataRow In dtArchivoVersion.Rows
                    If Contador = intCantidadColumnas - 1 Then
                        strColumnasExcel = strColumnasExcel & drColumna(3).ToString
                    Else
                        strColumnasExcel = strColumnasExcel & drColumna(3).ToString & ", "
                    End If

                    Contador = Contador + 1
                Next

                'Abre el archivo excel y muestra todos los errores
                objGlobal.bVerificaArchivoVacio = False
                Dim dtRegistroExcel As DataTable
                ' bVerificaArchivoVacio was cleared just before this read, so a True value seen
                ' later in ReportaErrores was set during this load.
                dtRegistroExcel = objGlobal.GetTablaExcel(strColumnasExcel, strRutaArchivoAux & "\" & strNombreCompletoArchivo, strNombreCompletoArchivo, intcVersion, intcArchivo, strSeparadorCampos, strDia, tSiglaEntidad, strNombreArchivo, strNombreExtension, strNombreTabla)
                Dim bBanderaAux As Boolean = True

                ' The working folder is passed as the load folder and 0 as IncrementaFila. The
                ' spreadsheet is therefore treated like a single-partition text file, and the
                ' table-clearing DELETE in ReportaErrores applies to it.
                dtTablaError = ReportaErrores(dtTablaError, dtListaArchivos, dtRegistroExcel, dtArchivoVersion, intcVersion, intcArchivo, strNombreTabla, tSiglaEntidad, strNombreArchivo, strFecha, strDia, tTablaDeDatos, strRutaDirectorioProyecto & "\" & strNombreArchivoAux, strNombreCompletoArchivo, strColumnasExcel, cTipoArchivo, strNombreExtension, strRutaArchivoAux & "\" & strNombreCompletoArchivo, strSeparadorCampos, bBanderaAux, 0)
        End Select

        Return dtTablaError
    End Function

    ''' <summary>
    ''' Reads the file's field format, one row per field in nOrden order. When a format exists, it
    ''' splits the working .txt into partitions and checks and loads each one through
    ''' VerificaFormatoArchivo. Before each partition it writes a Schema.ini that makes the text
    ''' driver read every line as a single 1000-character memo column named Campos. ReportaErrores
    ''' later rewrites the same Schema.ini with the delimited field layout, so these two writes must
    ''' stay in this order for each partition. With no format rows, nothing is loaded and
    ''' dtTablaError comes back as received.
    ''' </summary>
    Public Function CreaSchema(ByVal dtTablaError As DataTable, ByVal dtListaArchivos As DataTable, ByVal strRutaArchivoCargar As String, ByVal strNombreArchivoOrigen As String, ByVal strFecha As Date, ByVal intcVersion As Integer, ByVal intcArchivo As Integer, ByVal strNombreArchivo As String, ByVal strNombreTablaEntrada As String, ByVal strIdentificadorArchivo As String, ByVal strSeparadorCampos As String, ByVal tSiglaEntidad As String, ByVal cTipoArchivo As Integer, ByVal strNombreExtension As String, ByVal strRutaNombreArchivoOrigen As String, ByVal cEntidad As Integer, ByVal cCodigoEntidad As String, ByVal cTipoEntidad As String, ByVal CodigoEnvio As String, ByVal strNombreArchivoOrigenSinExtension As String) As DataTable

        'Obtiene el formato del archivo
        Dim dtFormato As DataTable
        Dim strConsultaFormato As String
        strConsultaFormato = "SELECT DISTINCT ARC.tTablaDeDatos, ARC.tArchivo, FAR.nOrden, FAR.tNombreCampo, FAR.tDescripcionCampo, TDA.tTipoDato, FAR.nLongitudMin, FAR.nLongitudMax, " & _
                                   " FAR.nCantidadDecimales, FAR.tFormatoFecha, FAR.cValidaContraPeriodoEnvio, VPE.tValidaContraPeriodoEnvio, FAR.bPermiteVacio, ARC.bPermiteVacio AS bArchivoVacio " & _
                                   " FROM mctrArchivo AS ARC, mctrFormatoArchivo AS FAR, mctrArchivoEntidad AS AEN, mctrTipoDato AS TDA, mctrValidaCampoContraPeriodoEnvio AS VPE " & _
                                   " WHERE ARC.cVersion=FAR.cVersion And ARC.cVersion=AEN.cVersion And ARC.cArchivo=AEN.cArchivo And ARC.cArchivo=FAR.cArchivo And FAR.cTipoDato=TDA.cTipoDato And FAR.cValidaContraPeriodoEnvio = VPE.cValidaContraPeriodoEnvio " & _
                                   " And ARC.tTablaDeDatos = '" & strNombreTablaEntrada & "' And ARC.tArchivoIdentificador = '" & strIdentificadorArchivo & "' And ARC.tSeparadorDeCampos = '" & strSeparadorCampos & "' And ARC.cVersion = " & CInt(intcVersion) & " And ARC.cArchivo = " & CInt(intcArchivo) & " ORDER BY FAR.nOrden"


        dtFormato = objGlobal.GetDataTable(strConsultaFormato)

        If dtFormato.Columns.Count > 0 And dtFormato.Rows.Count > 0 Then
            Dim cantidadColumnas As Integer
            Dim cantidadRegistrosFormato As Integer
            cantidadColumnas = dtFormato.Columns.Count
            cantidadRegistrosFormato = dtFormato.Rows.Count

            Dim drFormato As DataRow
            drFormato = dtFormato.Rows(0)
            Dim strNombreTabla As String
            Dim strDescripcionTablaEntrada As String
            ' Row 0 supplies the data table name (column 0) and its description (column 1); every
            ' format row of one file version carries the same pair.
            strNombreTabla = drFormato(0).ToString().Trim()
            strDescripcionTablaEntrada = drFormato(1).ToString().Trim()


            'Cargar el archivo txt en cada campo de la tabla correspondiente
            Dim cantidadFilas As Integer
            cantidadFilas = 0

            ' dtNroParticiones gets the NombreArchivo, NroParticion, Desde and Hasta columns. It
            ' then gets one row per file to load: either the .txt itself or its parts of one
            ' million lines each.
            Dim dtNroParticiones As New Data.DataTable(strNombreTabla)
            dtNroParticiones = CreaNroParticiones(dtNroParticiones)
            dtNroParticiones = DividirArchivos(strRutaArchivoCargar, strNombreArchivoOrigen, strNombreArchivoOrigenSinExtension, dtNroParticiones)

            ' For each partition, Desde is its line offset in the whole file (0, 1000000, 2000000,
            ' ...). It reaches ReportaErrores as IncrementaFila, which clears the data table only
            ' when it is 0.
            For Each dr As DataRow In dtNroParticiones.Rows
                'Crea el archivo schema
                Const SchemaIni As String = "Schema.ini"
                ' The section name in brackets must equal the partition's file name, because
                ' Schema.ini sections are matched to files by name. The file is rewritten, not
                ' appended, for each partition.
                Dim tw1 As New StreamWriter(strRutaArchivoCargar & "\" & SchemaIni)
                Dim strCadenaAux As String = ""
                strCadenaAux = "[" & dr("NombreArchivo").ToString().Trim() & "]" & vbCrLf & _
                               "ColNameHeader=False" & vbCrLf & _
                               " Format = FixedLength" & vbCrLf & _
                               "MaxScanRows=0" & vbCrLf & _
                               "CharacterSet=ANSI"
                strCadenaAux = strCadenaAux & vbCrLf & "Col1 = Campos" & " Memo" & " Width 1000"
                tw1.Write(strCadenaAux)
                tw1.Flush()
                tw1.Close()
                tw1.Dispose()


                '----------------------------------------------------------------------
                'Ahora se carga el archivo que se va a cargar hacia la base temporal
                '----------------------------------------------------------------------
                dtTablaError = VerificaFormatoArchivo(dtTablaError, dtListaArchivos, strRutaArchivoCargar, dtFormato, dr("NombreArchivo").ToString().Trim(), strFecha, intcVersion, intcArchivo, strNombreArchivo, strNombreTabla, strDescripcionTablaEntrada, strIdentificadorArchivo, strSeparadorCampos, tSiglaEntidad, cTipoArchivo, strNombreExtension, strRutaNombreArchivoOrigen, cEntidad, cCodigoEntidad, cTipoEntidad, CodigoEnvio, dtFormato, dr("Desde"))

                tw1.Dispose()
            Next
            dtNroParticiones.Dispose()
            dtFormato.Dispose()
        End If

        Return dtTablaError
    End Function

    ''' <summary>
    ''' Per-partition step between CreaSchema and ReportaErrores. It builds the comma list of field
    ''' names, raises gblErrorFormato, reads the partition through objGlobal.GetMiTabla using the
    ''' one-column Campos layout that CreaSchema just wrote, and hands everything to ReportaErrores.
    ''' dtFormato and dtFormatoArchivo receive the same table from CreaSchema.
    ''' </summary>
    Public Function VerificaFormatoArchivo(ByVal dtTablaError As DataTable, ByVal dtListaArchivos As DataTable, ByVal strRutaArchivoCargar As String, ByVal dtFormato As DataTable, ByVal strNombreArchivoOrigen As String, ByVal strFecha As Date, ByVal intcVersion As Integer, ByVal intcArchivo As Integer, ByVal strNombreArchivo As String, ByVal strNombreTablaEntrada As String, ByVal strDescripcionTablaEntrada As String, ByVal strIdentificadorArchivo As String, ByVal strSeparadorCampos As String, ByVal tSiglaEntidad As String, ByVal cTipoArchivo As Integer, ByVal strNombreExtension As String, ByVal strRutaNombreArchivoOrigen As String, ByVal cEntidad As Integer, ByVal cCodigoEntidad As String, ByVal cTipoEntidad As String, ByVal CodigoEnvio As String, ByVal dtFormatoArchivo As DataTable, ByVal IncrementaFila As Integer) As DataTable

        Dim strDia As String = String.Empty
        strDia = strFecha.ToString("yyyy/MM/dd")

        'SE PREPARA EL NOMBRE DE LOS CAMPOS

        Dim intCantidadDeCamposArchivo As Integer = Convert.ToInt32(dtFormato.Rows.Count.ToString())
        Dim strCampos As String = String.Empty
        Dim intIndice As Integer = 0
        For Each drFormatoCamposArchivo As DataRow In dtFormato.Rows
            If intIndice = intCantidadDeCamposArchivo - 1 Then
                strCampos = strCampos & drFormatoCamposArchivo(3).ToString()
            Else
                strCampos = strCampos & drFormatoCamposArchivo(3).ToString() & ", "
            End If
            intIndice = intIndice + 1
        Next
        ' 'Campos' is the single column name declared in the Schema.ini that CreaSchema writes, so
        ' the two must be changed together.
        Dim strNombreTabla As String = "Campos"

        'Se muestra todos los errores
        objGlobal.bVerificaArchivoVacio = False
        Dim bBanderaAux As Boolean = True
        ' Raised before loading. ReportaErrores lowers it on every failed check and deletes and
        ' inserts data only while it and its local bBandera are both still True.
        gblErrorFormato = True
        Dim cError As DataTable
        ' intIndice now equals the number of fields, since it was incremented once per format row.
        cError = objGlobal.GetMiTabla(dtTablaError, strCampos, strRutaArchivoCargar, strNombreArchivoOrigen, intcVersion, intcArchivo, strSeparadorCampos, strDia, tSiglaEntidad, strNombreArchivo, cEntidad, cCodigoEntidad, cTipoEntidad, CodigoEnvio, intIndice, strNombreTabla, dtFormatoArchivo, bBanderaAux, IncrementaFila)


        ' ReportaErrores receives GetMiTabla's result as dtFormatoAux. That argument is replaced
        ' by a GetASCII load whenever dtFormato has rows, which CreaSchema guarantees on this
        ' path.
        dtTablaError = ReportaErrores(dtTablaError, dtListaArchivos, cError, dtFormato, intcVersion, intcArchivo, strNombreTablaEntrada, tSiglaEntidad, strNombreArchivo, strFecha, strDia, strDescripcionTablaEntrada, strRutaArchivoCargar, strNombreArchivoOrigen, strCampos, cTipoArchivo, strNombreExtension, strRutaNombreArchivoOrigen, strSeparadorCampos, bBanderaAux, IncrementaFila)

        Return dtTablaError
    End Function

    ''' <summary>
    ''' Core of the load. It writes the delimited Schema.ini for the file, loads it through
    ''' GetASCII, and runs the entity, send-date and unique-value checks configured for the table.
    ''' Only if none failed does it clear the target rows and insert the file, turning insert errors
    ''' into referential-integrity or duplicate-key rows. Every outcome becomes rows appended to
    ''' dtTablaError: Tipo 1 for errors (Error.ico), Tipo 2 for warnings (Warning.ico), Tipo 3 for
    ''' loaded files. drArchivoLista(0) is read for every added row, so dtListaArchivos must contain
    ''' this file, entity and table.
    ''' </summary>
    Public Function ReportaErrores(ByVal dtTablaError As DataTable, ByVal dtListaArchivos As DataTable, ByVal dtFormatoAux As DataTable, ByVal dtFormato As DataTable, ByVal intcVersion As Integer, ByVal intcArchivo As Integer, ByVal strNombreTablaEntrada As String, ByVal tSiglaEntidad As String, ByVal strNombreArchivo As String, ByVal strFecha As Date, ByVal dFecha As String, ByVal strDescripcionTablaEntrada As String, ByVal strRutaArchivoCargar As String, ByVal strNombreArchivoOrigen As String, ByVal strNombreCampo As String, ByVal cTipoArchivo As Integer, ByVal strNombreExtension As String, ByVal strRutaNombreArchivoOrigen As String, ByVal strSeparadorCampos As String, ByVal bBanderaAux As Boolean, ByVal IncrementaFila As Integer) As DataTable

        If dtFormato.Columns.Count > 0 And dtFormato.Rows.Count > 0 Then
            'Crea el archivo schema con los campos del archivo
            Dim cantidadColumnasFormato As Integer
            Dim cantidadRegistrosFormato As Integer

            cantidadColumnasFormato = dtFormato.Columns.Count
            cantidadRegistrosFormato = dtFormato.Rows.Count

            Dim strDescripcionTablaAux As String
            strDescripcionTablaAux = strDescripcionTablaEntrada

            Dim contFlink As Integer
            contFlink = 0

            Dim tw As New StreamWriter(strRutaArchivoCargar & "\" & "Schema.ini")
            Dim strCadenaAux As String = ""
            ' The section declares no header row and the file's own separator. Every column is
            ' declared below as Text, so values come back as strings for the Field(Of String)
            ' checks later in this method.
            strCadenaAux = "[" & strNombreArchivoOrigen & "]" & vbCrLf & "ColNameHeader=False" & vbCrLf & "Format=Delimited(" & strSeparadorCampos & ")" & vbCrLf & "MaxScanRows=0" & vbCrLf & "CharacterSet=ANSI"
            For Each dr As DataRow In dtFormato.Rows
                Dim drFormatoCamposArchivo As DataRow
                drFormatoCamposArchivo = dr

                contFlink = contFlink + 1
                Dim campoNombreAux As String = ""
                Dim campoTipoDatoAux As String = ""
                campoNombreAux = drFormatoCamposArchivo.Item(3).ToString()
                campoTipoDatoAux = drFormatoCamposArchivo("tTipoDato").ToString()

                ' Number fields get a fixed width of 30, with or without decimals, since both
                ' branches write the same line.
                If CType((campoTipoDatoAux.ToString()), String) = "Number" Then
                    Dim numero As Decimal = Decimal.Zero
                    Dim numero0 As Decimal = Decimal.Zero
                    numero = Convert.ToDecimal(drFormatoCamposArchivo("nLongitudMin").ToString())
                    numero0 = Convert.ToDecimal(drFormatoCamposArchivo("nLongitudMax").ToString())
                    Dim max As Decimal = System.Math.Max(numero, numero0)


                    Dim nCantidadDecimales As Integer = 0

                    If Not drFormatoCamposArchivo.IsNull("nCantidadDecimales") Then
                        nCantidadDecimales = Convert.ToInt32(drFormatoCamposArchivo(8).ToString())
                    End If

                    If nCantidadDecimales > 0 Then
                        strCadenaAux = strCadenaAux & vbCrLf & "Col" & contFlink & "= " & campoNombreAux & " Text Width " & 30
                    Else
                        strCadenaAux = strCadenaAux & vbCrLf & "Col" & contFlink & "= " & campoNombreAux & " Text Width " & 30
                    End If

                ElseIf CType((campoTipoDatoAux.ToString()), String) = "Text" Then
                    Dim num As Integer = 0
                    Dim num0 As Integer = 0
                    num = Convert.ToInt32(drFormatoCamposArchivo("nLongitudMin").ToString())
                    num0 = Convert.ToInt32(drFormatoCamposArchivo("nLongitudMax").ToString())
                    Dim max As Integer = System.Math.Max(num, num0)


                    ' Text fields take the larger of the two lengths plus 2: a minimum of 5 and a
                    ' maximum of 20 give 'Text Width 22'. A field whose type is not Number, Text
                    ' or Date gets no line, but contFlink still advances, leaving a gap in the
                    ' ColN numbering.
                    strCadenaAux = strCadenaAux & vbCrLf & "Col" & contFlink & "= " & campoNombreAux & " Text Width " & (max + 2)

                ElseIf CType((campoTipoDatoAux.ToString()), String) = "Date" Then
                    Dim num As Integer = 0
                    Dim num0 As Integer = 10
                    Dim max As Integer = System.Math.Max(num, num0)
                    ' Dates are read as text, max(0, 10) + 2 = 12 characters wide.
                    strCadenaAux = strCadenaAux & vbCrLf & "Col" & contFlink & "= " & campoNombreAux & " Text Width " & (max + 2)
                End If
            Next


            tw.Write(strCadenaAux)
            tw.Flush()
            tw.Close()
            tw.Dispose()
            dtFormato.Dispose()

            '----------------------------------------------------------------------
            'Ahora se carga el archivo que se va a cargar hacia la base temporal
            '----------------------------------------------------------------------
            dtFormatoAux = objGlobal.GetASCII(strNombreCampo, strRutaArchivoCargar, strNombreArchivoOrigen, strNombreArchivo)

        End If

        'Verifica que esten los campos validacionOrigen, validaFecha Envio y unico valor
        Dim strValidacionOrigen As String
        strValidacionOrigen = String.Empty

        Dim strFormatoFechaEnvio As String = String.Empty

        Dim intContadorArchivoAEnviar As Integer = 0

        Select Case cTipoArchivo
            Case 1
                intContadorArchivoAEnviar = intContadorArchivoAEnviar + 0

            Case 2
                intContadorArchivoAEnviar = intContadorArchivoAEnviar + 1

        End Select

        Dim bGrupoCompleto As Boolean = False
        Dim strCondicionExisteCampoValidacion As String = String.Empty
        Dim strValoresError As String = String.Empty
        Dim strVariableEntidad As String
        ' strEntidad starts as the active entity's value of the configured tValidaCampo column,
        ' and that value is what objErrorArchivo records. The entity check below replaces it with
        ' the expected value taken from dtListaArchivos.
        strVariableEntidad = GetVariableEntidad(strNombreTablaEntrada, intcArchivo)
        Dim strEntidad As String
        strEntidad = GetEntidadActiva(strVariableEntidad)
        Dim strBaseDatosOrigen As String = String.Empty
        Dim strErrores As String = String.Empty
        Dim bBandera As Boolean = True

        'Elimina los errores registrados anteriormente para el archivo
        Dim strSentenciaError As String
        ' Clears earlier error rows for this entity, cut date, file and version before the new
        ' checks. At this point dFecha is still the yyyy/MM/dd string, placed between #
        ' delimiters.
        strSentenciaError = "DELETE * FROM mctrError WHERE Entidad ='" & tSiglaEntidad & "' AND dFechaCorte = #" & dFecha.ToString() & "# AND cArchivo = " & intcArchivo & " AND cVersion = " & intcVersion
        objGlobal.AddDelUpdRegistro(strSentenciaError)

        objErrorArchivo.pVersion = intcVersion
        objErrorArchivo.pArchivo = intcArchivo
        objErrorArchivo.pEntidad = strEntidad
        objErrorArchivo.pFechaCorte = strFecha

        'Obtiene el formato de la fecha de corte
        Dim strFormatoFecha As String = String.Empty
        Dim strCampoFecha As String = String.Empty
        Dim dtFormatoFecha As DataTable
        dtFormatoFecha = objbdGlobal.GetObtieneFormatoFecha(intcVersion, intcArchivo)
        ' The first row of the format-date table picks the field name, and the tFormatoFecha of
        ' the last row with that name wins. The table must have at least one row. dFecha is then
        ' reformatted with that format and used in the error rows.
        strCampoFecha = dtFormatoFecha.Rows(0)("tNombreCampo").ToString()
        Dim drFormatoFecha() As DataRow
        drFormatoFecha = dtFormatoFecha.Select("tNombreCampo = '" & strCampoFecha & "'")
        If drFormatoFecha.Length > 0 Then
            For intFila As Integer = 0 To drFormatoFecha.Length - 1
                strFormatoFecha = drFormatoFecha(intFila)("tFormatoFecha").ToString()
            Next
        End If
        dFecha = strFecha.ToString(strFormatoFecha)

        Dim intCantidadFilas As Integer
        intCantidadFilas = Convert.ToInt32(dtFormato.Columns.Count.ToString())
        Dim drTablaDatos As DataRow
        drTablaDatos = dtFormato.Rows(0)
        Dim strTablaDeDatos As String
        ' Column 0 of the format query is ARC.tTablaDeDatos, the target of the DELETE and INSERT
        ' steps below.
        strTablaDeDatos = CStr(drTablaDatos(0))
        Dim dsModulo As New DataSet("ModuloGenericoCaptura")

        Dim intNumeroFilas As Integer = 0
        If Not dtFormatoAux Is Nothing Then
            If dtFormatoAux.Rows.Count > 0 Then
                intNumeroFilas = dtFormatoAux.Rows.Count
            End If
        End If

        Dim drArchivoLista() As DataRow
        ' The file's own row in the expected-file list, found by file, sigla and table. Its entity
        ' columns fill every error row, and the entity check reads its expected value from it.
        drArchivoLista = dtListaArchivos.Select("cArchivo = " & intcArchivo & " And tSiglaEntidad = '" & tSiglaEntidad & "' And NombreTabla = '" & strNombreTablaEntrada & "'")

        '-------------------------------------------------------------------------------------
        'Valida los campos Validaciones
        '-------------------------------------------------------------------------------------
        Dim dtCampoValidaCampoEntidad As DataTable
        Dim dtCampoValidaFechaEnvio As DataTable
        Dim dtCampoValidaValorUnico As DataTable

        ' The three configured checks run only when the load produced rows. Each failure adds one
        ' Tipo 1 row and lowers both bBandera and gblErrorFormato. That blocks the insert below
        ' but not the remaining checks, so all failures are reported together.
        If Not dtFormatoAux Is Nothing Then
            If dtFormatoAux.Rows.Count > 0 Then

                '-----------------------------------------------
                'VALIDACION VALIDA CAMPO NIVEL ARCHIVO
                '-----------------------------------------------
                dtCampoValidaCampoEntidad = objbdGlobal.ObtieneValidaCampoEntidad(strNombreTablaEntrada, intcArchivo)
                If Not dtCampoValidaCampoEntidad Is Nothing Then
                    If dtCampoValidaCampoEntidad.Rows.Count > 0 Then

                        'Se debe generar un error cuando utiliza filtro de entidad y no la encuentra en la tabla
                        '----------------------------------------------------------------------------------------
                        For Each drCampoValidaCampoEntidad As DataRow In dtCampoValidaCampoEntidad.Rows

                            ' tValidaCampo names a column of dtListaArchivos that holds the
                            ' expected value; tNombreCampo, read next, names the file column that
                            ' must match it.
                            strValidacionOrigen = drCampoValidaCampoEntidad("tValidaCampo").ToString().Trim()
                            strEntidad = String.Empty
                            strEntidad = drArchivoLista(0)(strValidacionOrigen).ToString()

                            strValidacionOrigen = drCampoValidaCampoEntidad("tNombreCampo").ToString().Trim()

                            'EXISTE CAMPO (SI EXISTE NO GENERA ERROR O CONTINUA VALIDACION)
                            Dim intCantidadFilasCampoValidacion As Integer

                            ' Counts the distinct file values that differ from the expected one.
                            ' Field(Of String) gives Nothing for a DBNull cell, and VB string '<>'
                            ' treats Nothing as empty, so empty cells count as different unless
                            ' the expected value is also empty.
                            intCantidadFilasCampoValidacion = (From tbl As DataRow In dtFormatoAux
                                                               Where tbl.Field(Of String)(strValidacionOrigen) <> strEntidad
                                                               Select tbl.Field(Of String)(strValidacionOrigen)
                                                               Distinct).Count

                            ' Each checked field is also added to
                            ' strCondicionExisteCampoValidacion, unquoted for cTipoDato 2 and
                            ' quoted otherwise, e.g. "Ent='A1' And Fec=#...#". This condition
                            ' scopes the DELETE before inserting, and it is built whether or not
                            ' the check passes.
                            If strCondicionExisteCampoValidacion = String.Empty Then
                                If CInt(drCampoValidaCampoEntidad("cTipoDato").ToString()) = 2 Then
                                    strCondicionExisteCampoValidacion = strCondicionExisteCampoValidacion & strValidacionOrigen & "=" & strEntidad
                                Else
                                    strCondicionExisteCampoValidacion = strCondicionExisteCampoValidacion & strValidacionOrigen & "=" & "'" & strEntidad & "'"
                                End If
                            Else
                                If CInt(drCampoValidaCampoEntidad("cTipoDato").ToString()) = 2 Then
                                    strCondicionExisteCampoValidacion = strCondicionExisteCampoValidacion & " And " & strValidacionOrigen & "=" & strEntidad
                                Else
                                    strCondicionExisteCampoValidacion = strCondicionExisteCampoValidacion & " And " & strValidacionOrigen & "=" & "'" & strEntidad & "'"
                                End If

                            End If

                            If intCantidadFilasCampoValidacion >= 1 Then
                                strValoresError = String.Empty

                                Dim intFilasCampoEntidadIncorrecto As Integer = (From tbl As DataRow In dtFormatoAux
                                                                                 Where tbl.Field(Of String)(strValidacionOrigen) <> strEntidad
                                                                                 Select tbl.Field(Of String)(strValidacionOrigen)).Count

                                Dim IValoresEntidad As IEnumerable(Of String) = (From tbl As DataRow In dtFormatoAux
                                                                                 Where tbl.Field(Of String)(strValidacionOrigen) <> strEntidad
                                                                                 Select tbl.Field(Of String)(strValidacionOrigen)).Distinct

                                If IValoresEntidad.Count >= 1 Then

                                    ' Example: expected value 'A1' with file values A1, A1, B2 and
                                    ' one empty cell gives 2 offending rows and Valor 'B2;  '. B2
                                    ' comes first, then ';  ' stands for the empty value; distinct
                                    ' values appear in order of first occurrence.
                                    For Each strEntidadAux In IValoresEntidad
                                        If strValoresError = String.Empty Then
                                            If strEntidadAux Is Nothing Then
                                                strValoresError = strValoresError & " "
                                            Else
                                                strValoresError = strValoresError & strEntidadAux.ToString()
                                            End If
                                        Else
                                            If strEntidadAux Is Nothing Then
                                                strValoresError = strValoresError & ";  "
                                            Else
                                                strValoresError = strValoresError & "; " & strEntidadAux.ToString()
                                            End If
                                        End If
                                    Next

                                    bBandera = False
                                    gblErrorFormato = False
                                    Dim drNueva As DataRow
                                    drNueva = dtTablaError.NewRow()

                                    Dim rutaArchivo100 As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\Error.ico")
                                    drNueva("iImagen") = rutaArchivo100
                                    drNueva("cVersion") = intcVersion
                                    drNueva("cArchivo") = intcArchivo
                                    drNueva("Entidad") = tSiglaEntidad
                                    drNueva("dFechaCorte") = dFecha
                                    drNueva("NombreTabla") = drCampoValidaCampoEntidad.Item("tTablaDeDatos").ToString()
                                    drNueva("DescripcionTabla") = drCampoValidaCampoEntidad.Item("tArchivo").ToString()
                                    drNueva("NombreArchivo") = strNombreArchivo
                                    drNueva("TipoDato") = drCampoValidaCampoEntidad("tTipoDato").ToString()
                                    drNueva("Valor") = strValoresError
                                    drNueva("Fila") = String.Empty
                                    drNueva("Columna") = String.Empty
                                    drNueva("DescripcionCampo") = drCampoValidaCampoEntidad("tDescripcionCampo").ToString()
                                    drNueva("DescripcionError") = "EN EL CAMPO: " & strValidacionOrigen & _
                                        ", DEBE EXISTIR UN UNICO VALOR." & _
                                        " ACTUALMENTE EXISTEN " & intFilasCampoEntidadIncorrecto & _
                                        " REGISTROS CON LOS SIGUIENTES VALORES: " & strValoresError & "; QUE SON DIFERENTES AL SIGUIENTE VALOR: " & strEntidad & "."
                                    drNueva("Bandera") = bBandera
                                    drNueva("Advertencia") = "CORRIJA LOS ERRORES EN EL ARCHIVO."
                                    drNueva("Tipo") = 1
                                    drNueva("cTipoValidacion") = 1
                                    drNueva("cIdValidacion") = 0
                                    drNueva("tNombreCampo") = ""
                                    drNueva("bEsCampo") = 0
                                    drNueva("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                                    drNueva("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                                    drNueva("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                                    drNueva("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")
                                    dtTablaError.Rows.Add(drNueva)
                                    dtTablaError.AcceptChanges()

                                End If
                            End If
                        Next
                    End If
                End If

                '------------------------------------------------------------------------
                'VALIDA CAMPO FECHA ENVIO (SI NO EXISTE NO GENERA ERROR O CONTINUA VALIDACION)
                '------------------------------------------------------------------------
                dtCampoValidaFechaEnvio = objbdGlobal.ObtieneValidaFechaEnvio(strNombreTablaEntrada, intcArchivo)
                If Not dtCampoValidaFechaEnvio Is Nothing Then
                    If dtCampoValidaFechaEnvio.Rows.Count > 0 Then

                        'Si se cambia el mes (enero 2007), se debe generar una alerta para 
                        'indicar que se deb corresponder el mes de envio
                        For Each drCampoValidaFechaEnvio As DataRow In dtCampoValidaFechaEnvio.Rows
                            ' Each send-date field is compared as text with the cut date formatted
                            ' by that field's own tFormatoFecha. dFecha keeps the last format
                            ' used, and that form then goes into later error rows, the DELETE
                            ' condition and the spreadsheet insert.
                            strValidacionOrigen = drCampoValidaFechaEnvio("tNombreCampo").ToString()
                            strFormatoFechaEnvio = drCampoValidaFechaEnvio("tFormatoFecha").ToString()
                            dFecha = strFecha.ToString(strFormatoFechaEnvio)

                            'EXISTE CAMPO
                            Dim intCantidadCampoValidaFechaEnvio As Integer
                            intCantidadCampoValidaFechaEnvio = (From tbl As DataRow In dtFormatoAux
                                                                Where tbl.Field(Of String)(strValidacionOrigen) <> dFecha
                                                                Select tbl.Field(Of String)(strValidacionOrigen)
                                                                Distinct).Count

                            If strCondicionExisteCampoValidacion = String.Empty Then
                                strCondicionExisteCampoValidacion = strCondicionExisteCampoValidacion & strValidacionOrigen & "=#" & dFecha & "#"
                            Else
                                strCondicionExisteCampoValidacion = strCondicionExisteCampoValidacion & " And " & strValidacionOrigen & "=#" & dFecha & "#"
                            End If

                            Dim strCountRegistrosFecha As String
                            ' The same comparison without Distinct, giving the number of offending
                            ' rows; the count is stored in a String and spliced into the message.
                            strCountRegistrosFecha = (From tbl As DataRow In dtFormatoAux
                                                      Where tbl.Field(Of String)(strValidacionOrigen) <> dFecha
                                                      Select tbl.Field(Of String)(strValidacionOrigen)).Count

                            If intCantidadCampoValidaFechaEnvio > 0 Then
                                strValoresError = String.Empty

                                Dim valoresFechaEnvio As IEnumerable(Of String) = (From tbl As DataRow In dtFormatoAux
                                                                                   Where tbl.Field(Of String)(strValidacionOrigen) <> dFecha
                                                                                   Select tbl.Field(Of String)(strValidacionOrigen)).Distinct

                                For Each strFechaEnvioRegistrosError In valoresFechaEnvio
                                    If strValoresError = String.Empty Then
                                        strValoresError = strValoresError & strFechaEnvioRegistrosError
                                    Else
                                        strValoresError = strValoresError & "; " & strFechaEnvioRegistrosError
                                    End If
                                Next

                                bBandera = False
                                gblErrorFormato = False
                                Dim drNueva As DataRow
                                drNueva = dtTablaError.NewRow()

                                Dim rutaArchivo100 As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\Error.ico")
                                drNueva("iImagen") = rutaArchivo100
                                drNueva("cVersion") = intcVersion
                                drNueva("cArchivo") = intcArchivo
                                drNueva("Entidad") = tSiglaEntidad
                                drNueva("dFechaCorte") = dFecha
                                drNueva("NombreTabla") = drCampoValidaFechaEnvio.Item("tTablaDeDatos").ToString()
                                drNueva("DescripcionTabla") = drCampoValidaFechaEnvio.Item("tArchivo").ToString()
                                drNueva("NombreArchivo") = strNombreArchivo
                                drNueva("TipoDato") = "Date"
                                drNueva("Valor") = strValoresError
                                drNueva("Fila") = String.Empty
                                drNueva("Columna") = String.Empty
                                drNueva("DescripcionCampo") = drCampoValidaFechaEnvio("tDescripcionCampo").ToString()
                                drNueva("DescripcionError") = "EN EL CAMPO: " & strValidacionOrigen & "; " & _
                                                                "EXISTEN " & strCountRegistrosFecha & " REGISTROS DIFERENTES A LA FECHA DE ENVIO DE: " & dFecha & ". " & _
                                                                "ESTOS VALORES (" & strValoresError & ") " & _
                                                                "NO PERTENECEN A LA FECHA DE ENVIO CORRESPONDIENTE."

                                drNueva("Bandera") = bBandera
                                drNueva("Advertencia") = "CORRIJA LOS ERRORES EN EL ARCHIVO."
                                drNueva("Tipo") = 1
                                drNueva("cTipoValidacion") = 1
                                drNueva("cIdValidacion") = 0
                                drNueva("tNombreCampo") = ""
                                drNueva("bEsCampo") = 0
                                drNueva("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                                drNueva("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                                drNueva("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                                drNueva("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")
                                dtTablaError.Rows.Add(drNueva)
                                dtTablaError.AcceptChanges()
                            End If

                        Next
                    End If
                End If

                '-----------------------------------------------------------------------
                'VALIDA UNICO VALOR (SI NO CUMPLE NO GENERA ERROR O CONTINUA VALIDACION)
                '-----------------------------------------------------------------------
                dtCampoValidaValorUnico = objbdGlobal.ObtieneValidaValorUnicoCampo(strNombreTablaEntrada, intcArchivo)
                If Not dtCampoValidaValorUnico Is Nothing Then
                    If dtCampoValidaValorUnico.Rows.Count > 0 Then

                        For Each drCampoValidaValorUnico As DataRow In dtCampoValidaValorUnico.Rows
                            ' Fails when the column holds more than one distinct value across all
                            ' loaded rows, with empty cells counting as one more value. The
                            ' message lists every distinct value, not only the odd ones out. This
                            ' check adds nothing to the DELETE condition.
                            strValidacionOrigen = drCampoValidaValorUnico("tNombreCampo").ToString()

                            Dim intVerificaValorUnico As Integer
                            intVerificaValorUnico = (From tbl As DataRow In dtFormatoAux
                                                     Select tbl.Field(Of String)(strValidacionOrigen)).Distinct.Count

                            Dim IValores As IEnumerable(Of String)
                            If intVerificaValorUnico > 1 Then
                                IValores = (From tbl As DataRow In dtFormatoAux
                                            Select tbl.Field(Of String)(strValidacionOrigen)).Distinct

                                strValoresError = String.Empty

                                If IValores.Count > 0 Then
                                    For Each cadena In IValores
                                        If strValoresError = String.Empty Then
                                            If cadena Is Nothing Then
                                                strValoresError = strValoresError & " "
                                            Else
                                                strValoresError = strValoresError & cadena.ToString
                                            End If
                                        Else
                                            If cadena Is Nothing Then
                                                strValoresError = strValoresError & ";  "
                                            Else
                                                strValoresError = strValoresError & "; " & cadena.ToString
                                            End If
                                        End If
                                    Next
                                End If

                                bBandera = False
                                gblErrorFormato = False
                                Dim drNueva As DataRow
                                drNueva = dtTablaError.NewRow()

                                Dim rutaArchivo100 As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\Error.ico")

                                drNueva("iImagen") = rutaArchivo100
                                drNueva("cVersion") = intcVersion
                                drNueva("cArchivo") = intcArchivo
                                drNueva("Entidad") = tSiglaEntidad
                                drNueva("dFechaCorte") = dFecha
                                drNueva("NombreTabla") = drCampoValidaValorUnico.Item("tTablaDeDatos").ToString()
                                drNueva("DescripcionTabla") = drCampoValidaValorUnico.Item("tArchivo").ToString()
                                drNueva("NombreArchivo") = strNombreArchivo
                                drNueva("TipoDato") = drCampoValidaValorUnico.Item("tTipoDato").ToString()
                                drNueva("Valor") = strValoresError
                                drNueva("Fila") = String.Empty
                                drNueva("Columna") = String.Empty
                                drNueva("DescripcionCampo") = drCampoValidaValorUnico("tDescripcionCampo").ToString()
                                drNueva("DescripcionError") = "EN EL CAMPO: " & strValidacionOrigen & _
                                                                ", DEBE EXISTIR UN UNICO VALOR." & _
                                                                " ACTUALMENTE, EXISTEN LOS SIGUIENTES VALORES: " & strValoresError & "."
                                drNueva("Bandera") = bBandera
                                drNueva("Advertencia") = "CORRIJA LOS ERRORES EN EL ARCHIVO."
                                drNueva("Tipo") = 1
                                drNueva("cTipoValidacion") = 1
                                drNueva("cIdValidacion") = 0
                                drNueva("tNombreCampo") = ""
                                drNueva("bEsCampo") = 0
                                drNueva("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                                drNueva("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                                drNueva("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                                drNueva("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")
                                dtTablaError.Rows.Add(drNueva)
                                dtTablaError.AcceptChanges()
                            End If
                        Next
                    End If
                End If
            End If
        End If

        If intNumeroFilas > 0 Then

            Dim intCantidadColumnas As Integer
            intCantidadColumnas = dtFormatoAux.Rows.Count
            If Convert.ToInt32(intCantidadColumnas.ToString()) > 0 And Convert.ToInt32(dtFormatoAux.Columns.Count.ToString()) > 0 Then

                Dim intCantidadColumnasAux As Integer
                intCantidadColumnasAux = dtFormatoAux.Columns.Count
                intCantidadFilas = Convert.ToInt32(intCantidadColumnasAux.ToString())
                Dim intFilaActualAuxiliar As Integer = 0
                Dim bBanderaEnvio As Boolean = True
                Dim ImprimeColumnas As Boolean = True
                Dim contFilaInsertadas As Integer = 0

                Dim strSentenciaInsert As String
                ' Nothing below deletes or inserts unless bBandera and gblErrorFormato are both
                ' still True after the checks. When the file had rows but a check failed, only the
                ' check rows added above remain for this file.
                strSentenciaInsert = "INSERT INTO " & dtFormato.Rows(0)("tTablaDeDatos").ToString() & " ("

                Dim strSentenciaExiste As String = String.Empty

                'VERIFICA SI EXISTE ERRORES
                If bBandera = True And gblErrorFormato = True Then
                    Dim strPrimeraColumna As String = dtFormatoAux.Columns(0).ColumnName.ToString()
                    Dim dtFechaEnvio As Date
                    dtFechaEnvio = CDate(Convert.ToDateTime(strFecha).ToString(strFormatoFecha))

                    ' When gblcMercado is 4, the whole target table is emptied; otherwise only
                    ' rows matching the entity and send-date condition built during the checks are
                    ' deleted. Either way the DELETE runs only when IncrementaFila is 0, i.e. for
                    ' the first or only partition. Parts 2, 3 and so on of a split file are
                    ' therefore appended after part 1 instead of wiping it.
                    If gblcMercado = 4 Then
                        If (IncrementaFila = 0) Then
                            strSentenciaExiste = "DELETE * FROM " & strTablaDeDatos
                            objGlobal.AddDelUpdRegistro(strSentenciaExiste)
                        End If
                    Else
                        If (IncrementaFila = 0) Then
                            ' With no entity or send-date field to tell the rows apart, the whole table is the file's.
                            strSentenciaExiste = "DELETE * FROM " & strTablaDeDatos & If(strCondicionExisteCampoValidacion = String.Empty, "", " WHERE " & strCondicionExisteCampoValidacion)
                            objGlobal.AddDelUpdRegistro(strSentenciaExiste)
                        End If
                    End If

                    ' Type 1 inserts from the .txt or partition in the working folder, using the
                    ' Schema.ini written at the top of this method. Type 2 inserts straight from
                    ' the original spreadsheet path with the reformatted dFecha. A non-empty
                    ' return is taken as the insert's error text.
                    Select Case cTipoArchivo
                        Case 1
                            strErrores = objGlobal.InsertaRegistro(strTablaDeDatos, strNombreCampo, strRutaArchivoCargar, strNombreArchivoOrigen)

                        Case 2
                            strErrores = objGlobal.InsertaExcel(strNombreCampo, strRutaNombreArchivoOrigen, strNombreArchivoOrigen, dFecha, tSiglaEntidad, strNombreArchivo, strNombreExtension, strTablaDeDatos)
                    End Select

                    If Not strErrores = String.Empty Then
                        Dim strMensajteErroroUsuario As String
                        ' TraducirMensaje returns the quoted name found in the error text, or the
                        ' table name itself when the text has no apostrophe. A result equal to the
                        ' table name is reported as duplicate keys; any other result is treated as
                        ' a referential-integrity failure against that quoted reference table.
                        strMensajteErroroUsuario = TraducirMensaje(strErrores, strNombreArchivo, strTablaDeDatos)
                        bBandera = False
                        If Not strMensajteErroroUsuario = strTablaDeDatos Then

                            Dim dtFormatoError As DataTable
                            ' The translated text keeps its surrounding quotes, which
                            ' GetColumnaIntegridadReferencial needs to form a string literal in
                            ' its WHERE clause.
                            dtFormatoError = GetColumnaIntegridadReferencial(strMensajteErroroUsuario, strTablaDeDatos.ToString())

                            If Not dtFormatoError Is Nothing Then

                                Dim strCampos As String = String.Empty
                                Dim strCampoReferencias As String = String.Empty
                                Dim strCondicionReferencia As String = String.Empty
                                Dim strTablasReferencia As String = String.Empty
                                Dim alCampos As ArrayList
                                alCampos = New ArrayList

                                ' Collects, in nOrden order, the file fields bound to the
                                ' reference table and their reference columns aliased to the file
                                ' field names, giving for example 'SELECT r1 AS f1, r2 AS f2 FROM
                                ' Ref'. The first row also supplies the reference table and the
                                ' detail text shown in the message.
                                For Each drFormato As DataRow In dtFormatoError.Rows
                                    If strCampos = String.Empty Then
                                        strCampos = drFormato("tNombreCampo").ToString().Trim()
                                        strCondicionReferencia = drFormato("tTablaDeReferenciaDetalle").ToString().Trim()
                                        strTablasReferencia = drFormato("tTablaDeReferencia").ToString().Trim()
                                        strCampoReferencias = drFormato("tCampoReferencia").ToString().Trim() & " AS " & drFormato("tNombreCampo").ToString().Trim()
                                    Else
                                        strCampos = strCampos & "," & drFormato("tNombreCampo").ToString().Trim()
                                        strCampoReferencias = strCampoReferencias & ", " & drFormato("tCampoReferencia").ToString().Trim() & " AS " & drFormato("tNombreCampo").ToString().Trim()

                                    End If
                                    alCampos.Add(drFormato("tNombreCampo").ToString().Trim())
                                Next
                                strCampoReferencias = "SELECT " & strCampoReferencias & " FROM " & strTablasReferencia
                                Dim dtTablaRelacion As DataTable
                                Dim dtRegistros As DataTable
                                dtTablaRelacion = objGlobal.GetDataTable(strCampoReferencias)

                                ' Reads only the referenced fields from the loaded file, through
                                ' the Schema.ini written at the start of this method.
                                dtRegistros = objGlobal.InsertaRegistroDataTable(strTablaDeDatos, strCampos, strRutaArchivoCargar, strNombreArchivoOrigen)

                                ' Keeps the file rows that have no equal row in the reference
                                ' table. DataRowComparer.Default compares column values by
                                ' position and type, so both SELECT lists must keep the same field
                                ' order, which the shared loop above ensures.
                                Dim Query As IEnumerable(Of DataRow) = dtRegistros.AsEnumerable().Except(dtTablaRelacion.AsEnumerable(), DataRowComparer.Default)

                                Dim strMsgErrores As String = String.Empty
                                Dim intCuentaError As Integer = 0

                                For Each Row As DataRow In Query
                                    Dim boolPrimero As Boolean = True

                                    ' Builds one text line per offending row, with its values
                                    ' joined by ', '. boolPrimero suppresses the separator before
                                    ' a row's first value. For fields f1 and f2, rows (5, X) and
                                    ' (7, Y) give '5, X' CRLF '7, Y' CRLF.
                                    For Each aso As Object In alCampos
                                        If strMsgErrores = String.Empty Then
                                            strMsgErrores = strMsgErrores & Row.Item(aso).ToString
                                            boolPrimero = False
                                        Else
                                            If boolPrimero Then
                                                strMsgErrores = strMsgErrores & Row.Item(aso).ToString
                                                boolPrimero = False
                                            Else
                                                strMsgErrores = strMsgErrores & ", " & Row.Item(aso).ToString
                                            End If
                                        End If


                                    Next
                                    intCuentaError = intCuentaError + 1
                                    strMsgErrores = strMsgErrores + vbCrLf
                                    ' Only the first six offending rows are listed; after the
                                    ' sixth, a '.........' marker is appended and the loop stops.
                                    If intCuentaError = 6 Then
                                        strMsgErrores = strMsgErrores + "........."
                                        Exit For
                                    End If
                                Next
                                Dim drCampoNuevo As DataRow
                                drCampoNuevo = dtTablaError.NewRow()

                                Dim rutaArchivo100 As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\Error.ico")

                                drCampoNuevo("iImagen") = rutaArchivo100
                                drCampoNuevo("cVersion") = intcVersion
                                drCampoNuevo("cArchivo") = intcArchivo
                                drCampoNuevo("Entidad") = tSiglaEntidad
                                drCampoNuevo("dFechaCorte") = dFecha
                                drCampoNuevo("NombreTabla") = strNombreTablaEntrada
                                drCampoNuevo("DescripcionTabla") = strDescripcionTablaEntrada
                                drCampoNuevo("NombreArchivo") = strNombreArchivo
                                drCampoNuevo("TipoDato") = String.Empty
                                drCampoNuevo("Valor") = strMsgErrores
                                drCampoNuevo("Fila") = String.Empty
                                drCampoNuevo("Columna") = String.Empty
                                drCampoNuevo("DescripcionCampo") = "ALGUNOS REGISTROS NO CUMPLEN INTEGRIDAD REFERENCIAL"
                                drCampoNuevo("DescripcionError") = "LOS DATOS DE LOS CAMPOS: " & strCampos & _
                                    ", NO ESTAN DE ACUERDO A " & strCondicionReferencia & "."
                                drCampoNuevo("Bandera") = bBandera
                                drCampoNuevo("Advertencia") = "CORRIJA LOS ERRORES."
                                drCampoNuevo("Tipo") = 1
                                drCampoNuevo("cTipoValidacion") = 2
                                drCampoNuevo("cIdValidacion") = 0
                                drCampoNuevo("tNombreCampo") = ""
                                drCampoNuevo("bEsCampo") = 0
                                drCampoNuevo("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                                drCampoNuevo("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                                drCampoNuevo("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                                drCampoNuevo("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")
                                dtTablaError.Rows.Add(drCampoNuevo)
                                dtTablaError.AcceptChanges()
                            End If
                        Else
                            'SE DEBE BUCSCAR SI EXISTE UNA CLAVE PRIMARIA DUPLICADA
                            '---------------------------------------------------------------

                            Dim strConsultaValidaLlave As String = String.Empty
                            ' Duplicate-key branch. The message names the key fields (bLlave = 1)
                            ' in nOrden order, e.g. '(a, b)'; the duplicated values themselves are
                            ' not looked up.
                            strConsultaValidaLlave = "SELECT tNombreCampo, nOrden FROM mctrFormatoArchivo WHERE cVersion = " & intcVersion & " AND cArchivo = " & intcArchivo & " AND bLlave =1  ORDER BY nOrden"
                            Dim dtValidaLLave As DataTable
                            dtValidaLLave = objGlobal.GetDataTable(strConsultaValidaLlave)
                            Dim drValidaLlave As DataRow
                            Dim strListaCampos As String = String.Empty
                            For Each drValidaLlave In dtValidaLLave.Rows
                                If strListaCampos = String.Empty Then
                                    strListaCampos = drValidaLlave("tNombreCampo").ToString().Trim()
                                Else
                                    strListaCampos = strListaCampos & ", " & drValidaLlave("tNombreCampo").ToString().Trim()
                                End If
                            Next


                            Dim drCampoNuevo As DataRow
                            drCampoNuevo = dtTablaError.NewRow()

                            Dim rutaArchivo100 As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\Error.ico")

                            drCampoNuevo("iImagen") = rutaArchivo100
                            drCampoNuevo("cVersion") = intcVersion
                            drCampoNuevo("cArchivo") = intcArchivo
                            drCampoNuevo("Entidad") = tSiglaEntidad
                            drCampoNuevo("dFechaCorte") = dFecha
                            drCampoNuevo("NombreTabla") = strNombreTablaEntrada
                            drCampoNuevo("DescripcionTabla") = strDescripcionTablaEntrada
                            drCampoNuevo("NombreArchivo") = strNombreArchivo
                            drCampoNuevo("TipoDato") = String.Empty
                            drCampoNuevo("Valor") = String.Empty
                            drCampoNuevo("Fila") = String.Empty
                            drCampoNuevo("Columna") = String.Empty
                            drCampoNuevo("DescripcionCampo") = "LA COMBINACIÓN DE LOS DATOS DE LOS SIGUIENTES CAMPOS: (" & strListaCampos & ") DEBEN SER ÚNICOS."
                            drCampoNuevo("DescripcionError") = "EN LA TABLA: " & strNombreTablaEntrada & ", EXISTEN CLAVES PRIMARIAS DUPLICADAS."
                            drCampoNuevo("Bandera") = bBandera
                            drCampoNuevo("Advertencia") = "CORRIJA LOS ERRORES."
                            drCampoNuevo("Tipo") = 1
                            drCampoNuevo("cTipoValidacion") = 2
                            drCampoNuevo("cIdValidacion") = 0
                            drCampoNuevo("tNombreCampo") = ""
                            drCampoNuevo("bEsCampo") = 0
                            drCampoNuevo("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                            drCampoNuevo("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                            drCampoNuevo("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                            drCampoNuevo("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")
                            dtTablaError.Rows.Add(drCampoNuevo)
                            dtTablaError.AcceptChanges()
                        End If
                    Else
                        ' Successful insert: one Tipo 3 row with the button_ok icon, Bandera still
                        ' True, and a notice to review the warnings.
                        Dim drCampoNuevo As DataRow
                        drCampoNuevo = dtTablaError.NewRow()
                        Dim rutaArchivoValido As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\button_ok.ico")

                        drCampoNuevo("iImagen") = rutaArchivoValido
                        drCampoNuevo("cVersion") = intcVersion
                        drCampoNuevo("cArchivo") = intcArchivo
                        drCampoNuevo("Entidad") = tSiglaEntidad
                        drCampoNuevo("dFechaCorte") = dFecha
                        drCampoNuevo("NombreTabla") = strNombreTablaEntrada
                        drCampoNuevo("DescripcionTabla") = strDescripcionTablaEntrada
                        drCampoNuevo("NombreArchivo") = strNombreArchivo
                        drCampoNuevo("TipoDato") = String.Empty
                        drCampoNuevo("Valor") = String.Empty
                        drCampoNuevo("Fila") = String.Empty
                        drCampoNuevo("Columna") = String.Empty
                        drCampoNuevo("DescripcionCampo") = String.Empty
                        drCampoNuevo("DescripcionError") = "EL ARCHIVO FUE CARGADO A LA BASE DE DATOS, REVISE LAS ADVERTENCIAS DEL ARCHIVO CARGADO, " & _
                                                           "SI CORRIGE LAS ADVERTENCIAS VUELVA A INICIAR EL PROCESO DE LA REVISION DEL ARCHIVO DESDE EL INICIO."
                        drCampoNuevo("Bandera") = bBandera
                        drCampoNuevo("Advertencia") = "EL ARCHIVO FUE CARGADO A LA BASE DE DATOS, REVISE LAS ADVERTENCIAS DEL ARCHIVO CARGADO, " & _
                                                            "SI CORRIGE LAS ADVERTENCIAS VUELVA A INICIAR EL PROCESO DE LA REVISION DEL ARCHIVO DESDE EL INICIO."
                        drCampoNuevo("Tipo") = 3
                        drCampoNuevo("cTipoValidacion") = 2
                        drCampoNuevo("cIdValidacion") = 0
                        drCampoNuevo("tNombreCampo") = ""
                        drCampoNuevo("bEsCampo") = 0
                        drCampoNuevo("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                        drCampoNuevo("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                        drCampoNuevo("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                        drCampoNuevo("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")
                        dtTablaError.Rows.Add(drCampoNuevo)
                        dtTablaError.AcceptChanges()
                    End If
                End If
            End If
        Else

            'SI EL ARCHIVO NO TIENE REGISTROS
            If CBool(dtFormato.Rows(0)("bArchivoVacio").ToString()) And intNumeroFilas = 0 Then
                ' For an empty file allowed by ARC.bPermiteVacio (bArchivoVacio), when the load
                ' returned a table, two rows are added: a Tipo 2 warning with Bandera False, and a
                ' Tipo 3 'loaded' row with Bandera True and no icon. When the load returned
                ' Nothing, no row is added. No DELETE or INSERT runs for an empty file.
                If Not dtFormatoAux Is Nothing Then
                    Dim drCampoNuevo As DataRow
                    drCampoNuevo = dtTablaError.NewRow()
                    Dim rutaArchivoValido As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\Warning.ico")

                    drCampoNuevo("iImagen") = rutaArchivoValido
                    drCampoNuevo("cVersion") = intcVersion
                    drCampoNuevo("cArchivo") = intcArchivo
                    drCampoNuevo("Entidad") = tSiglaEntidad
                    drCampoNuevo("dFechaCorte") = dFecha
                    drCampoNuevo("NombreTabla") = strNombreTablaEntrada
                    drCampoNuevo("DescripcionTabla") = dtFormato.Rows(0)("tArchivo").ToString()
                    drCampoNuevo("NombreArchivo") = strNombreArchivo
                    drCampoNuevo("TipoDato") = String.Empty
                    drCampoNuevo("Valor") = String.Empty
                    drCampoNuevo("Fila") = String.Empty
                    drCampoNuevo("Columna") = String.Empty
                    drCampoNuevo("DescripcionCampo") = "EL ARCHIVO NO TIENE REGISTROS."
                    drCampoNuevo("DescripcionError") = "EL ARCHIVO QUE ESTA ENVIANDO NO TIENE REGISTROS."
                    drCampoNuevo("Bandera") = False
                    drCampoNuevo("Advertencia") = "EL ARCHIVO QUE ESTA ENVIANDO NO TIENE REGISTROS."
                    drCampoNuevo("Tipo") = 2
                    drCampoNuevo("cTipoValidacion") = 2
                    drCampoNuevo("cIdValidacion") = 0
                    drCampoNuevo("tNombreCampo") = ""
                    drCampoNuevo("bEsCampo") = 0
                    drCampoNuevo("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                    drCampoNuevo("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                    drCampoNuevo("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                    drCampoNuevo("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")
                    dtTablaError.Rows.Add(drCampoNuevo)
                    dtTablaError.AcceptChanges()

                    drCampoNuevo = dtTablaError.NewRow()
                    drCampoNuevo("cVersion") = intcVersion
                    drCampoNuevo("cArchivo") = intcArchivo
                    drCampoNuevo("Entidad") = tSiglaEntidad
                    drCampoNuevo("dFechaCorte") = dFecha
                    drCampoNuevo("NombreTabla") = strNombreTablaEntrada
                    drCampoNuevo("DescripcionTabla") = strDescripcionTablaEntrada
                    drCampoNuevo("NombreArchivo") = strNombreArchivo
                    drCampoNuevo("TipoDato") = String.Empty
                    drCampoNuevo("Valor") = String.Empty
                    drCampoNuevo("Fila") = String.Empty
                    drCampoNuevo("Columna") = String.Empty
                    drCampoNuevo("DescripcionCampo") = String.Empty
                    drCampoNuevo("DescripcionError") = "EL ARCHIVO FUE CARGADO A LA BASE DE DATOS, REVISE LAS ADVERTENCIAS DEL ARCHIVO CARGADO, " & _
                                                       "SI CORRIGE LAS ADVERTENCIAS VUELVA A INICIAR EL PROCESO DE LA REVISION DEL ARCHIVO DESDE EL INICIO."
                    drCampoNuevo("Bandera") = True
                    drCampoNuevo("Advertencia") = "EL ARCHIVO FUE CARGADO A LA BASE DE DATOS, REVISE LAS ADVERTENCIAS DEL ARCHIVO CARGADO, " & _
                                                        "SI CORRIGE LAS ADVERTENCIAS VUELVA A INICIAR EL PROCESO DE LA REVISION DEL ARCHIVO DESDE EL INICIO."
                    drCampoNuevo("Tipo") = 3
                    drCampoNuevo("cTipoValidacion") = 2
                    drCampoNuevo("cIdValidacion") = 0
                    drCampoNuevo("tNombreCampo") = ""
                    drCampoNuevo("bEsCampo") = 0
                    drCampoNuevo("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                    drCampoNuevo("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                    drCampoNuevo("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                    drCampoNuevo("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")
                    dtTablaError.Rows.Add(drCampoNuevo)
                    dtTablaError.AcceptChanges()
                End If
            Else
                ' For an empty file that is not allowed, with bVerificaArchivoVacio still False as
                ' the callers left it, objGlobal.bSWExcel chooses between a 'no records' error and
                ' a 'wrong spreadsheet format or file not in the folder' error.
                If intNumeroFilas = 0 And Not objGlobal.bVerificaArchivoVacio Then
                    'Generar error
                    If objGlobal.bSWExcel Then
                        bBandera = False
                        Dim drCampoNuevo As DataRow
                        drCampoNuevo = dtTablaError.NewRow()
                        Dim rutaArchivoError As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\Error.ico")

                        drCampoNuevo("iImagen") = rutaArchivoError
                        drCampoNuevo("cVersion") = intcVersion
                        drCampoNuevo("cArchivo") = intcArchivo
                        drCampoNuevo("Entidad") = tSiglaEntidad
                        drCampoNuevo("dFechaCorte") = dFecha
                        drCampoNuevo("NombreTabla") = strNombreTablaEntrada
                        drCampoNuevo("DescripcionTabla") = dtFormato.Rows(0)("tArchivo").ToString()
                        drCampoNuevo("NombreArchivo") = strNombreArchivo
                        drCampoNuevo("TipoDato") = String.Empty
                        drCampoNuevo("Valor") = String.Empty
                        drCampoNuevo("Fila") = String.Empty
                        drCampoNuevo("Columna") = String.Empty
                        drCampoNuevo("DescripcionCampo") = "EL ARCHIVO NO TIENE REGISTROS."
                        drCampoNuevo("DescripcionError") = "EL ARCHIVO QUE ESTA INTENTANDO ENVIAR NO TIENE REGISTROS, EL ARCHIVO DEBE TENER REGISTROS."
                        drCampoNuevo("Bandera") = bBandera
                        drCampoNuevo("Advertencia") = "EL ARCHIVO QUE ESTA ENVIANDO NO TIENE REGISTROS."
                        drCampoNuevo("Tipo") = 1
                        drCampoNuevo("cTipoValidacion") = 2
                        drCampoNuevo("cIdValidacion") = 0
                        drCampoNuevo("tNombreCampo") = ""
                        drCampoNuevo("bEsCampo") = 0
                        drCampoNuevo("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                        drCampoNuevo("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                        drCampoNuevo("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                        drCampoNuevo("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")

                        dtTablaError.Rows.Add(drCampoNuevo)
                        dtTablaError.AcceptChanges()
                    Else
                        bBandera = False
                        Dim drCampoNuevo As DataRow
                        drCampoNuevo = dtTablaError.NewRow()
                        Dim rutaArchivoError As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\Error.ico")

                        drCampoNuevo("iImagen") = rutaArchivoError
                        drCampoNuevo("cVersion") = intcVersion
                        drCampoNuevo("cArchivo") = intcArchivo
                        drCampoNuevo("Entidad") = tSiglaEntidad
                        drCampoNuevo("dFechaCorte") = dFecha
                        drCampoNuevo("NombreTabla") = strNombreTablaEntrada
                        drCampoNuevo("DescripcionTabla") = dtFormato.Rows(0)("tArchivo").ToString()
                        drCampoNuevo("NombreArchivo") = strNombreArchivo
                        drCampoNuevo("TipoDato") = String.Empty
                        drCampoNuevo("Valor") = String.Empty
                        drCampoNuevo("Fila") = String.Empty
                        drCampoNuevo("Columna") = String.Empty
                        drCampoNuevo("DescripcionCampo") = String.Empty
                        drCampoNuevo("DescripcionError") = "EL FORMATO DEL ARCHIVO EXCEL NO ES CORRECTO O NO EXISTE EL ARCHIVO EN EL DIRECTORIO SELECCIONADO."
                        drCampoNuevo("Bandera") = bBandera
                        drCampoNuevo("Advertencia") = "EL ARCHIVO QUE ESTA ENVIANDO NO TIENE REGISTROS."
                        drCampoNuevo("Tipo") = 1
                        drCampoNuevo("cTipoValidacion") = 2
                        drCampoNuevo("cIdValidacion") = 0
                        drCampoNuevo("tNombreCampo") = ""
                        drCampoNuevo("bEsCampo") = 0
                        drCampoNuevo("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                        drCampoNuevo("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                        drCampoNuevo("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                        drCampoNuevo("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")

                        dtTablaError.Rows.Add(drCampoNuevo)
                        dtTablaError.AcceptChanges()
                    End If
                Else
                    ' A True bVerificaArchivoVacio can only have been set during the load, since
                    ' both callers clear it beforehand. It is reported as a file whose records
                    ' contain errors.
                    If objGlobal.bVerificaArchivoVacio Then
                        bBandera = False
                        Dim drCampoNuevo As DataRow
                        drCampoNuevo = dtTablaError.NewRow()
                        Dim rutaArchivoError As Byte() = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\Error.ico")

                        drCampoNuevo("iImagen") = rutaArchivoError
                        drCampoNuevo("cVersion") = intcVersion
                        drCampoNuevo("cArchivo") = intcArchivo
                        drCampoNuevo("Entidad") = tSiglaEntidad
                        drCampoNuevo("dFechaCorte") = dFecha
                        drCampoNuevo("NombreTabla") = strNombreTablaEntrada
                        drCampoNuevo("DescripcionTabla") = dtFormato.Rows(0)("tArchivo").ToString()
                        drCampoNuevo("NombreArchivo") = strNombreArchivo
                        drCampoNuevo("TipoDato") = String.Empty
                        drCampoNuevo("Valor") = String.Empty
                        drCampoNuevo("Fila") = String.Empty
                        drCampoNuevo("Columna") = String.Empty
                        drCampoNuevo("DescripcionCampo") = "EL ARCHIVO TIENE REGISTROS CON ERRORES."
                        drCampoNuevo("DescripcionError") = "EL ARCHIVO QUE ESTA INTENTANDO ENVIAR TIENE REGISTROS, PARA CONTINUAR CON LAS VALIDACIONES DEBE CORREGIR LOS ERRORES."
                        drCampoNuevo("Bandera") = bBandera
                        drCampoNuevo("Advertencia") = "EL ARCHIVO QUE ESTA ENVIANDO TIENE REGISTROS."
                        drCampoNuevo("Tipo") = 1
                        drCampoNuevo("cTipoValidacion") = 2
                        drCampoNuevo("cIdValidacion") = 0
                        drCampoNuevo("tNombreCampo") = ""
                        drCampoNuevo("bEsCampo") = 0
                        drCampoNuevo("cEntidad") = CInt(drArchivoLista(0)("cEntidad"))
                        drCampoNuevo("cCodigoEntidad") = drArchivoLista(0)("cCodigoEntidad")
                        drCampoNuevo("cTipoEntidad") = drArchivoLista(0)("cTipoEntidad")
                        drCampoNuevo("CodigoEnvio") = drArchivoLista(0)("CodigoEnvio")

                        dtTablaError.Rows.Add(drCampoNuevo)
                        dtTablaError.AcceptChanges()
                    End If
                End If
            End If
        End If


        Return dtTablaError
    End Function

    ''' <summary>
    ''' Extracts the quoted name from an insert error message, taking the text from the first
    ''' apostrophe up to but excluding the last character. For "Table 'A'." (length 10, apostrophe
    ''' at position 7) it returns Substring(6, 10 + 1 - 8) = "'A'", quotes included. A message
    ''' without an apostrophe returns strNombreTabla; ReportaErrores passes the table name there and
    ''' compares the result with it to choose its duplicate-key branch.
    ''' </summary>
    Public Function TraducirMensaje(ByVal strMensajeError As String, ByVal strNombreArchivo As String, ByVal strNombreTabla As String) As String
        Dim intNumeroRegistros As Integer = 0
        intNumeroRegistros = InStr(strMensajeError, "'")
        Dim strLongitudTablaError As String = String.Empty
        Dim strMensajeAEnviar As String = String.Empty
        Dim intTamanioTabla As Integer
        If InStr(strMensajeError, "'") > 0 Then
            intTamanioTabla = strMensajeError.Length
            strLongitudTablaError = Convert.ToInt32(intTamanioTabla.ToString())
            strMensajeAEnviar = strMensajeError.Substring(intNumeroRegistros - 1, CType(strLongitudTablaError, Double) + 1 - (intNumeroRegistros + 1))
        Else
            If InStr(strMensajeError, "primary key") > 0 Or InStr(strMensajeError, "clave principal") > 0 Then
                strMensajeAEnviar = strNombreTabla
            Else
                strMensajeAEnviar = strNombreTabla
            End If

        End If
        Return strMensajeAEnviar
    End Function

    ''' <summary>
    ''' Finds the reference table named in an integrity error and the fields of strNombreTabla's
    ''' file that point to it, with each field's reference column, description, type and lengths, in
    ''' nOrden order. strNombreTablaRef is placed in the SQL without added quotes, so it must arrive
    ''' already quoted, as TraducirMensaje's output does.
    ''' </summary>
    Public Function GetColumnaIntegridadReferencial(ByVal strNombreTablaRef As String, ByVal strNombreTabla As String) As DataTable
        Dim strConsulta As String
        Dim dtConsulta As DataTable


        strConsulta = "SELECT DISTINCT TREF.tTablaDeReferencia, TREF.tTablaDeReferenciaDetalle, TFAR.tCampoReferencia, TFAR.tDescripcionCampo, TFAR.tNombreCampo, TFAR.nOrden, TTDA.tTipoDato, TCDR.nLongitudMin, TCDR.nLongitudMax" & _
                        " FROM mctrTablasDeReferencia AS TREF, mctrTablasCamposDeReferencia AS TCDR, mctrFormatoArchivo AS TFAR, mctrArchivo AS TARC, mctrTipoDato AS TTDA" & _
                        " WHERE TREF.tTablaDeReferencia = " & strNombreTablaRef & " AND TARC.tTablaDeDatos = '" & strNombreTabla & "' AND TREF.cVersion = TCDR.cVersion AND TREF.cTablaDeReferencia = TCDR.cTablaDeReferencia " & _
                        "AND TFAR.cVersion = TCDR.cVersion AND TFAR.cTablaReferencia = TCDR.cTablaDeReferencia AND TFAR.tCampoReferencia = TCDR.tCampoDeReferencia AND TARC.cVersion = TFAR.cVersion AND TARC.cArchivo = TFAR.cArchivo " & _
                        "AND TCDR.cTipoDato = TTDA.cTipoDato ORDER BY TFAR.nOrden"

        dtConsulta = objGlobal.GetDataTable(strConsulta)
        Return dtConsulta
    End Function

    ''' <summary>
    ''' Catalogue of every file definition with its version, type, periodicity, market and term,
    ''' ordered by file number. Inner joins leave out any file without a matching type, periodicity,
    ''' market or term row.
    ''' </summary>
    Public Function GetArchivos() As Data.DataTable
        Dim dtArchivo As Data.DataTable
        Dim strConsulta As String
        strConsulta = "SELECT VRS.cVersion, ARC.cArchivo, ARC.tArchivoIdentificador, ARC.tArchivoIdentificadorParaEnvio, ARC.tTablaDeDatos, ARC.tArchivo, TAR.cTipoArchivo, TAR.tTipoArchivo, " & _
                      "ARC.tSeparadorDeCampos, PER.cPeriodicidad, PER.tPeriodicidad, MER.cMercado, MER.tMercado, PLZ.cPlazoId, PLZ.tPlazoDetalle, ARC.bActivo, ARC.dFechaCrea, ARC.tUsuarioCrea, ARC.dFechaModifica, ARC.tUsuarioModifica " & _
                      "FROM mctrVersion AS VRS, mctrArchivo AS ARC, mctrTipoArchivo AS TAR, mctrPeriodicidad AS PER, mctrMercado AS MER, mctrPlazo AS PLZ " & _
                      "WHERE VRS.cVersion = ARC.cVersion And ARC.cTipoArchivo = TAR.cTipoArchivo And ARC.cPeriodicidad = PER.cPeriodicidad And ARC.cMercado = MER.cMercado And ARC.cPlazoId = PLZ.cPlazoId ORDER BY ARC.cArchivo"

        dtArchivo = objGlobal.GetDataTable(strConsulta)
        Return dtArchivo
    End Function

    ''' <summary>
    ''' Periodicity codes and names, ordered by code.
    ''' </summary>
    Public Function GetPeriodicidad() As Data.DataTable
        Dim dtPeriodicidad As Data.DataTable
        Dim strConsulta As String
        strConsulta = "SELECT PER.cPeriodicidad, PER.tPeriodicidad FROM mctrPeriodicidad AS PER ORDER BY PER.cPeriodicidad"
        dtPeriodicidad = objGlobal.GetDataTable(strConsulta)
        Return dtPeriodicidad
    End Function

    ''' <summary>
    ''' Market codes and names, ordered by code.
    ''' </summary>
    Public Function GetMercado() As Data.DataTable
        Dim dtMercado As Data.DataTable
        Dim strConsulta As String
        strConsulta = "SELECT MER.cMercado, MER.tMercado FROM mctrMercado AS MER ORDER BY MER.cMercado"
        dtMercado = objGlobal.GetDataTable(strConsulta)
        Return dtMercado
    End Function

    ''' <summary>
    ''' Term codes and details, ordered by code.
    ''' </summary>
    Public Function GetPlazo() As Data.DataTable
        Dim dtPlazo As Data.DataTable
        Dim strConsulta As String
        strConsulta = "SELECT PLZ.cPlazoId, PLZ.tPlazoDetalle FROM mctrPlazo AS PLZ ORDER BY PLZ.cPlazoId"
        dtPlazo = objGlobal.GetDataTable(strConsulta)
        Return dtPlazo
    End Function

    ''' <summary>
    ''' File type codes and names, ordered by code.
    ''' </summary>
    Public Function GetTipoArchivo() As Data.DataTable
        Dim dtTipoArchivo As Data.DataTable
        Dim strConsulta As String
        strConsulta = "SELECT TAR.cTipoArchivo, TAR.tTipoArchivo FROM mctrTipoArchivo AS TAR ORDER BY TAR.cTipoArchivo"
        dtTipoArchivo = objGlobal.GetDataTable(strConsulta)
        Return dtTipoArchivo
    End Function

    ''' <summary>
    ''' Lists the validations defined for one file version with their type and operator. Criticality
    ''' 'E' is shown as ERROR and 'A' as Advertencia, and the operator appears as '(sign)
    ''' description'.
    ''' </summary>
    Public Function GetArchivoValidacion(ByVal cVersion As Integer, ByVal cArchivo As Integer) As Data.DataTable
        Dim dtArchivoValidacion As Data.DataTable
        Dim strConsulta As String
        strConsulta = "SELECT VLC.cIdValidacion, VLC.cVersion, VLC.cArchivo, VTP.cValidacionTipo, VTP.tValidacionTipo, VLC.tFormulaOQueryOConstante, " & _
                      "VLC.tQueryOConstante, VLC.tValidacionTitulo, VLC.tValidacionDescripcionError, IIf(VLC.tValidacionCriticidad='E', 'ERROR', IIf(VLC.tValidacionCriticidad='A', 'Advertencia')) AS tValidacionCriticidad, " & _
                      "VOP.cValidacionOperador, '(' & VOP.tValidacionOperadorSigno & ')' & ' ' & VOP.tValidacionOperadorDescripcion AS tValidacionOperador " & _
                      "FROM mctrValidacion AS VLC, mctrValidacionTipo AS VTP, mctrValidacionOperador AS VOP  " & _
                      "WHERE VLC.cValidacionTipo = VTP.cValidacionTipo And VLC.cValidacionOperador = VOP.cValidacionOperador And VLC.cVersion = " & CInt(cVersion) & " And VLC.cArchivo = " & CInt(cArchivo) & " " & _
                      "ORDER BY VLC.cIdValidacion, VTP.cValidacionTipo, VOP.cValidacionOperador"

        dtArchivoValidacion = objGlobal.GetDataTable(strConsulta)
        Return dtArchivoValidacion
    End Function

    ''' <summary>
    ''' Name of one group, read from the first row of the query, so the group must exist in
    ''' mctrGrupo.
    ''' </summary>
    Public Function ObtenerGrupo(ByVal cGrupo As Int32) As String
        Dim dtDatos As Data.DataTable
        Dim strConsulta As String
        Dim strNombreGrupo As String
        strConsulta = "SELECT DISTINCT tGrupoNombre AS tGrupo FROM mctrGrupo WHERE cGrupo = " & cGrupo
        dtDatos = objGlobal.GetDataTable(strConsulta)
        strNombreGrupo = dtDatos.Rows(0)("tGrupo").ToString().Trim()
        Return strNombreGrupo
    End Function

    ''' <summary>
    ''' Adds one row with the file's MD5 and SHA-1 hashes plus its entity, send code, periodicity
    ''' and group data, and marks it as not yet sent (bEnviado False, button_cancel icon). The
    ''' target table must have cEntidad, cCodigoEntidad, tSiglaEntidad, cTipoEntidad, tGrupo,
    ''' Enviado and bEnviado columns, which the HashArchivo schema does not include. Any I/O error
    ''' propagates to the caller.
    ''' </summary>
    Public Sub ObtieneHashConSigla(ByVal strRutaArchivo As String, ByVal dtHashArchivo As DataTable, ByVal cEntidad As Integer, ByVal cCodigoEntidad As String, ByVal tSiglaEntidad As String, ByVal cTipoEntidad As String, ByVal CodigoEnvio As String, ByVal cPeriodicidad As Integer, ByVal cGrupo As Integer)

        Dim hasherMD5 As HashAlgorithm = New MD5CryptoServiceProvider
        Dim hasherSHA As HashAlgorithm = New SHA1Managed
        Using fsIn As Stream = New FileStream(strRutaArchivo, FileMode.Open, FileAccess.Read)
            Dim arrHashMD5() As Byte = hasherMD5.ComputeHash(fsIn)
            ' The stream is rewound after the MD5 pass so the SHA-1 pass reads the whole file
            ' again instead of starting at its end.
            fsIn.Position = 0
            Dim arrHashSHA() As Byte = hasherSHA.ComputeHash(fsIn)

            Dim fiHashArchivo As FileInfo = New FileInfo(strRutaArchivo)
            Dim drHash As DataRow
            drHash = dtHashArchivo.NewRow()
            Dim bHash As Byte
            Dim sbHashMD5 As New Text.StringBuilder
            For Each bHash In arrHashMD5
                ' '{0:x2}' writes each byte as two lowercase hex digits (byte 10 gives '0a'), so
                ' the MD5 string has 32 characters and the SHA-1 string 40.
                sbHashMD5.AppendFormat("{0:x2}", bHash)
            Next
            Dim sbHashSHA As New Text.StringBuilder
            For Each bHash In arrHashSHA
                sbHashSHA.AppendFormat("{0:x2}", bHash)
            Next

            drHash("NombreArchivo") = fiHashArchivo.Name
            drHash("HashMD5") = sbHashMD5.ToString
            drHash("HashSHA") = sbHashSHA.ToString
            drHash("cEntidad") = cEntidad
            drHash("cCodigoEntidad") = cCodigoEntidad
            drHash("tSiglaEntidad") = tSiglaEntidad
            drHash("cTipoEntidad") = cTipoEntidad
            drHash("CodigoEnvio") = CodigoEnvio
            drHash("cPeriodicidad") = cPeriodicidad
            drHash("cGrupo") = cGrupo
            ' ObtenerGrupo runs one query per hashed file and requires the group to exist.
            drHash("tGrupo") = ObtenerGrupo(cGrupo)
            drHash("Enviado") = ReadBinaryFile(strRutaProyectoGlobal & "\imagenes\button_cancel.ico")
            drHash("bEnviado") = False
            dtHashArchivo.Rows.Add(drHash)
            dtHashArchivo.AcceptChanges()
        End Using

    End Sub


    ''' <summary>
    ''' Hashes a file the same way as ObtieneHashConSigla and stores the name, both hashes, send
    ''' code, Tipo, periodicity, group and file number in a table with the HashArchivo schema. Any
    ''' exception, not only a locked file, shows the 'being used by another process' message and
    ''' adds no row, so a missing hash row is the only trace left in the table.
    ''' </summary>
    Public Sub ObtieneHashInicial(ByVal strRutaArchivo As String, ByVal dtHashArchivo As DataTable, ByVal CodigoEnvio As String, ByVal Tipo As Integer, ByVal cPeriodicidad As Integer, ByVal cGrupo As Integer, ByVal cArchivo As Integer)

        Dim hasherMD5 As MD5CryptoServiceProvider
        Dim hasherSHA As New SHA1CryptoServiceProvider
        hasherMD5 = New MD5CryptoServiceProvider

        Try
            Using fsIn As Stream = New FileStream(strRutaArchivo, FileMode.Open, FileAccess.Read)

                Dim arrHashMD5() As Byte = hasherMD5.ComputeHash(fsIn)
                fsIn.Position = 0
                Dim arrHashSHA() As Byte = hasherSHA.ComputeHash(fsIn)

                Dim fiHashArchivo As FileInfo = New FileInfo(strRutaArchivo)
                Dim drHash As DataRow
                drHash = dtHashArchivo.NewRow()
                Dim bHash As Byte
                Dim sbHashMD5 As New Text.StringBuilder
                For Each bHash In arrHashMD5
                    sbHashMD5.AppendFormat("{0:x2}", bHash)
                Next
                Dim sbHashSHA As New Text.StringBuilder
                For Each bHash In arrHashSHA
                    sbHashSHA.AppendFormat("{0:x2}", bHash)
                Next

                drHash("NombreArchivo") = fiHashArchivo.Name
                drHash("HashMD5") = sbHashMD5.ToString
                drHash("HashSHA") = sbHashSHA.ToString
                drHash("CodigoEnvio") = CodigoEnvio
                drHash("Tipo") = Tipo
                drHash("cPeriodicidad") = cPeriodicidad
                drHash("cGrupo") = cGrupo
                drHash("cArchivo") = cArchivo
                dtHashArchivo.Rows.Add(drHash)
                dtHashArchivo.AcceptChanges()
            End Using

        Catch ex As Exception
            MsgBox("El archivo: " + strRutaArchivo + vbCrLf + "Está siendo ocupado por otro proceso.", MsgBoxStyle.Critical, My.Settings.TituloSistema)
        End Try

    End Sub

    ''' <summary>
    ''' Hashes a file into the intermediate table used by VerificaHashArchivos, storing only name,
    ''' hashes, send code, group and Tipo. Unlike ObtieneHashInicial, it lets I/O errors propagate
    ''' to the caller.
    ''' </summary>
    Public Sub ObtieneHash(ByVal strRutaArchivo As String, ByVal dtHashArchivo As DataTable, ByVal CodigoEnvio As String, ByVal cGrupo As Integer, ByVal Tipo As Integer)

        Dim hasherMD5 As HashAlgorithm = New MD5CryptoServiceProvider
        Dim hasherSHA As HashAlgorithm = New SHA1Managed
        Using fsIn As Stream = New FileStream(strRutaArchivo, FileMode.Open, FileAccess.Read)
            Dim arrHashMD5() As Byte = hasherMD5.ComputeHash(fsIn)
            fsIn.Position = 0
            Dim arrHashSHA() As Byte = hasherSHA.ComputeHash(fsIn)

            Dim fiHashArchivo As FileInfo = New FileInfo(strRutaArchivo)
            Dim drHash As DataRow
            drHash = dtHashArchivo.NewRow()
            Dim bHash As Byte
            Dim sbHashMD5 As New Text.StringBuilder
            For Each bHash In arrHashMD5
                sbHashMD5.AppendFormat("{0:x2}", bHash)
            Next
            Dim sbHashSHA As New Text.StringBuilder
            For Each bHash In arrHashSHA
                sbHashSHA.AppendFormat("{0:x2}", bHash)
            Next

            drHash("NombreArchivo") = fiHashArchivo.Name
            drHash("HashMD5") = sbHashMD5.ToString
            drHash("HashSHA") = sbHashSHA.ToString
            drHash("CodigoEnvio") = CodigoEnvio
            drHash("cGrupo") = cGrupo
            drHash("Tipo") = Tipo
            dtHashArchivo.Rows.Add(drHash)
            dtHashArchivo.AcceptChanges()
        End Using

    End Sub

    ''' <summary>
    ''' Checks that the files recorded for one send code and group are unchanged since they were
    ''' first hashed. Each recorded file is re-hashed from the folder of fiRutaDirectorioOrigen into
    ''' dtHashArchivoIntermedio, then compared by name on both MD5 and SHA-1. Returns False at the
    ''' first mismatch, True when at least one pair matched and none differed, and False when
    ''' nothing was recorded for that code and group.
    ''' </summary>
    Public Function VerificaHashArchivos(ByVal dtArchivoHash As DataTable, ByVal dtHashArchivoIntermedio As DataTable, ByVal fiRutaDirectorioOrigen As FileInfo, ByVal CodigoEnvio As String, ByVal cGrupo As Int16) As Boolean

        Dim bolHash = False
        Dim dr() As DataRow
        dr = dtArchivoHash.Select("CodigoEnvio ='" & CodigoEnvio & "' And cGrupo=" & cGrupo)
        Dim strRutaArchivo As String
        Dim dr1() As DataRow
        For Each drHash As DataRow In dr
            strRutaArchivo = fiRutaDirectorioOrigen.DirectoryName & "\" & drHash("NombreArchivo").ToString()
            ObtieneHash(strRutaArchivo, dtHashArchivoIntermedio, drHash("CodigoEnvio").ToString(), cGrupo, 3)

        Next

        ' Each recorded file is compared only with the first same-named row found here (Exit For).
        ' The intermediate table is therefore expected to hold one row per file name for this code
        ' and group.
        dr1 = dtHashArchivoIntermedio.Select("CodigoEnvio ='" & CodigoEnvio & "' And cGrupo=" & cGrupo)
        For Each drHash As DataRow In dr
            For Each fila1 As DataRow In dr1
                If drHash("CodigoEnvio").ToString() = CodigoEnvio And drHash("cGrupo") = cGrupo And drHash("NombreArchivo").ToString().Trim() = fila1("NombreArchivo").ToString().Trim() Then
                    If drHash("HashMD5").ToString() = fila1("HashMD5").ToString() And drHash("HashSHA").ToString() = fila1("HashSHA").ToString() Then
                        bolHash = True
                    Else
                        bolHash = False
                        Return bolHash
                    End If
                    Exit For
                End If
            Next
        Next

        Return bolHash

    End Function

    ''' <summary>
    ''' Schema of the table kept in dtHashArchivo and filled by ObtieneHashInicial. Tipo is a string
    ''' column, so the 3 passed by AdicionaArchivosLista is stored as '3'.
    ''' </summary>
    Private Function HashArchivo() As Data.DataTable
        Dim dt As New Data.DataTable("HashArchivo")
        dt.Columns.Add(New Data.DataColumn("NombreArchivo", GetType(System.String)))
        dt.Columns.Add(New Data.DataColumn("HashMD5", GetType(System.String)))
        dt.Columns.Add(New Data.DataColumn("HashSHA", GetType(System.String)))
        dt.Columns.Add(New Data.DataColumn("CodigoEnvio", GetType(System.String)))
        dt.Columns.Add(New Data.DataColumn("Tipo", GetType(System.String)))
        dt.Columns.Add(New Data.DataColumn("cPeriodicidad", GetType(System.Int32)))
        dt.Columns.Add(New Data.DataColumn("cGrupo", GetType(System.Int32)))
        dt.Columns.Add(New Data.DataColumn("cArchivo", GetType(System.Int32)))

        Return dt
    End Function

    ''' <summary>
    ''' Adds the four partition columns that DividirArchivos fills and CreaSchema reads.
    ''' </summary>
    Private Function CreaNroParticiones(ByVal dtNroParticiones As DataTable) As DataTable
        dtNroParticiones.Columns.Add(New Data.DataColumn("NombreArchivo", GetType(System.String)))
        dtNroParticiones.Columns.Add(New Data.DataColumn("NroParticion", GetType(System.Int32)))
        dtNroParticiones.Columns.Add(New Data.DataColumn("Desde", GetType(System.Int32)))
        dtNroParticiones.Columns.Add(New Data.DataColumn("Hasta", GetType(System.Int32)))
        Return dtNroParticiones
    End Function

    ''' <summary>
    ''' Splits a working .txt with more than 1,000,000 lines into parts of at most 1,000,000 lines,
    ''' named base name + part number + '.txt' in the same folder, then deletes the original. A
    ''' smaller file gets a single row pointing at itself, with NroParticion 0, Desde 0 and Hasta
    ''' equal to its line count. Example: 2,500,000 lines give parts 1 to 3 with Desde 0, 1,000,000
    ''' and 2,000,000 and Hasta 1,000,000, 2,000,000 and 3,000,000, although part 3 holds 500,000
    ''' lines.
    ''' </summary>
    Private Function DividirArchivos(ByVal strRutaArchivo As String, ByVal strNombreArchivo As String, ByVal strNombreArchivoOrigenSinExtension As String, ByVal dtNroParticiones As DataTable) As DataTable

        Dim totalLineas As Integer
        ' ReadAllLines loads the whole file only to count its lines; the split below reads it
        ' again line by line.
        totalLineas = IO.File.ReadAllLines(strRutaArchivo & "\" & strNombreArchivo).Length
        Dim bFinArchivo As Boolean
        Dim maxLineas As Integer
        maxLineas = 1000000
        bFinArchivo = False
        Dim NrodeParticion As Integer
        Dim datos As String
        Dim contador As Integer
        Dim sw_sr As IO.FileStream = Nothing
        Dim sw_sr1 As IO.StreamWriter = Nothing


        If totalLineas > maxLineas Then
            NrodeParticion = 0
            Dim leerArchivoSalida As New IO.FileStream(strRutaArchivo & "\" & strNombreArchivo, IO.FileMode.Open, IO.FileAccess.Read)
            ' Encoding.Default is used for both reading and writing, so the parts keep the same
            ' ANSI bytes as the original, matching CharacterSet=ANSI in the Schema.ini.
            Dim srLinea As New IO.StreamReader(leerArchivoSalida, System.Text.Encoding.Default)
            contador = 0
            Do Until bFinArchivo
                datos = Nothing
                datos = srLinea.ReadLine()
                If datos Is Nothing Then
                    Exit Do
                End If
                ' A new part is opened only when a line arrives and no part is open, so a line
                ' count that is an exact multiple of 1,000,000 leaves no empty trailing part.
                ' FileMode.CreateNew throws if a part with that name already exists; the working
                ' folder emptied by CreaDirectorio avoids that.
                If sw_sr Is Nothing Then
                    NrodeParticion += 1
                    sw_sr = New IO.FileStream(strRutaArchivo & "\" & strNombreArchivoOrigenSinExtension & NrodeParticion.ToString() & ".txt", IO.FileMode.CreateNew, IO.FileAccess.Write)
                    sw_sr1 = New IO.StreamWriter(sw_sr, System.Text.Encoding.Default)
                    contador = 0
                    Dim nValores As DataRow
                    nValores = dtNroParticiones.NewRow()
                    nValores("NombreArchivo") = strNombreArchivoOrigenSinExtension & NrodeParticion.ToString() & ".txt"
                    nValores("NroParticion") = NrodeParticion
                    nValores("Desde") = (NrodeParticion - 1) * maxLineas
                    nValores("Hasta") = (NrodeParticion * maxLineas)
                    dtNroParticiones.Rows.Add(nValores)
                    dtNroParticiones.AcceptChanges()
                End If

                sw_sr1.WriteLine(datos)
                contador += 1

                ' Closing the writer also closes its underlying FileStream. Setting sw_sr to
                ' Nothing is what makes the next line open a new part.
                If contador = maxLineas Then
                    sw_sr1.Close()
                    sw_sr1.Dispose()
                    sw_sr = Nothing
                End If
            Loop

            ' Closes the last part when it ended short of 1,000,000 lines.
            If Not sw_sr Is Nothing Then
                sw_sr1.Close()
                sw_sr1.Dispose()
            End If

            leerArchivoSalida.Close()
            leerArchivoSalida.Dispose()
            ' The original is removed after splitting, so the working folder holds only the parts
            ' named in dtNroParticiones.
            My.Computer.FileSystem.DeleteFile(strRutaArchivo & "\" & strNombreArchivo)

        Else
            Dim nValores As DataRow
            nValores = dtNroParticiones.NewRow()
            nValores("NombreArchivo") = strNombreArchivo
            nValores("NroParticion") = 0
            nValores("Desde") = 0
            nValores("Hasta") = totalLineas
            dtNroParticiones.Rows.Add(nValores)
            dtNroParticiones.AcceptChanges()

        End If


        Return dtNroParticiones
    End Function

    ''' <summary>
    ''' Returns the same table instance built by the last AdicionaArchivosLista call, not a copy.
    ''' Before that call, it is the field's initial table, which has no columns.
    ''' </summary>
    Public Function ArchivoHash() As Data.DataTable
        Return dtHashArchivo
    End Function

    ''' <summary>
    ''' True when Administracion.quavibex exists under gblUnidadSistema. The two are joined with no
    ''' separator, so gblUnidadSistema must end with a path separator.
    ''' </summary>
    Public Function ExisteXML() As Boolean
        Dim bConfiguracion As Boolean
        Dim strArchivoXML As String = "Administracion.quavibex"
        bConfiguracion = False
        If (System.IO.File.Exists(gblUnidadSistema & strArchivoXML)) Then
            bConfiguracion = True
        Else
            bConfiguracion = False
        End If

        Return bConfiguracion
    End Function


    ''' <summary>
    ''' Decides which periodicity codes apply on dFechaActual and returns them as a parenthesised
    ''' list such as '(0, 1, 3)' for the IN clauses of ObtieneArchivoEnvio and ObtieneMercado. It
    ''' also binds cboPeriodicidad to the matching periodicities for entity cEntidad. Code 1 is
    ''' always present; 0 only when mcvrFechaHabil has a row for strFechaActual; 2 on Fridays; 3 on
    ''' a month's last day; 5 on the last day of June or December. The list is returned through the
    ''' function name, as there is no Return statement.
    ''' </summary>
    Public Function AveriguaPeriodicidad(ByVal dFechaActual As Date, ByVal cboPeriodicidad As ComboBox, ByVal cEntidad As Integer, ByVal strFechaActual As String) As String
        Dim aux As Date
        Dim Fecha1 As Integer
        Dim Fecha2 As Integer
        Dim Mes As Integer
        Dim strSentencia As String
        Dim dtFechaHabil As DataTable
        Dim dvPeriodicidad As Data.DataView

        Dim cPeriodicidad As New List(Of Integer)
        Dim DiaAux As String = String.Empty
        Dim strLista As String = String.Empty

        ' The day name is produced with the es-ES culture so it can be compared with 'viernes'
        ' (Friday) whatever the machine's culture is.
        DiaAux = dFechaActual.ToString("dddd", New Globalization.CultureInfo("es-ES"))
        DiaAux = DiaAux.ToLower()
        ' DateSerial with day 0 of the next month gives the last day of this month; for month 12
        ' it rolls into the next year and still gives 31. Fecha1 is that last day and Fecha2 is
        ' today's day number, so they are equal only on a month's final day.
        aux = DateSerial(Year(dFechaActual), (Month(dFechaActual)) + 1, 0)
        Fecha1 = Convert.ToInt32(aux.Day.ToString())
        Fecha2 = Convert.ToInt32(dFechaActual.Day.ToString())

        Mes = dFechaActual.Month
        ' strFechaActual is used as given between # delimiters, so it must already be in a form
        ' the database accepts; dFechaActual plays no part in this query.
        strSentencia = "SELECT fHabil FROM mcvrFechaHabil AS VRFH WHERE VRFH.fHabil = #" & strFechaActual & "#"
        dtFechaHabil = objGlobal.GetDataTable(strSentencia)
        ' gblEsViernes is set True on Fridays but never cleared in this method, so it stays True
        ' on later non-Friday calls unless something else resets it.
        If DiaAux = "viernes" And Fecha2 = Fecha1 Then
            gblEsViernes = True
            If Not IsNothing(dtFechaHabil) Then
                If dtFechaHabil.Rows.Count > 0 Then
                    ' Example: a Friday that is the last day of June and has a row in
                    ' mcvrFechaHabil gives '(0, 1, 2, 3, 5)'; the same day without that row gives
                    ' '(1, 2, 3, 5)'.
                    If Mes = 6 Or Mes = 12 Then
                        strLista = "(0, 1, 2, 3, 5)"
                        cPeriodicidad.Add(0)
                        cPeriodicidad.Add(1)
                        cPeriodicidad.Add(2)
                        cPeriodicidad.Add(3)
                        cPeriodicidad.Add(5)
                    Else
                        strLista = "(0, 1, 2, 3)"
                        cPeriodicidad.Add(0)
                        cPeriodicidad.Add(1)
                        cPeriodicidad.Add(2)
                        cPeriodicidad.Add(3)
                    End If

                Else
                    If Mes = 6 Or Mes = 12 Then
                        strLista = "(1, 2, 3, 5)"
                        cPeriodicidad.Add(1)
                        cPeriodicidad.Add(2)
                        cPeriodicidad.Add(3)
                        cPeriodicidad.Add(5)
                    Else
                        strLista = "(1, 2, 3)"
                        cPeriodicidad.Add(1)
                        cPeriodicidad.Add(2)
                        cPeriodicidad.Add(3)
                    End If
                End If
            Else
                If Mes = 6 Or Mes = 12 Then
                    strLista = "(1, 2, 3, 5)"
                    cPeriodicidad.Add(1)
                    cPeriodicidad.Add(2)
                    cPeriodicidad.Add(3)
                    cPeriodicidad.Add(5)
                Else
                    strLista = "(1, 2, 3)"
                    cPeriodicidad.Add(1)
                    cPeriodicidad.Add(2)
                    cPeriodicidad.Add(3)
                End If
            End If
        ElseIf Not DiaAux = "viernes" And Fecha2 = Fecha1 Then
            If Not IsNothing(dtFechaHabil) Then
                If dtFechaHabil.Rows.Count > 0 Then
                    If Mes = 6 Or Mes = 12 Then
                        strLista = "(0, 1, 3, 5)"
                        cPeriodicidad.Add(0)
                        cPeriodicidad.Add(1)
                        cPeriodicidad.Add(3)
                        cPeriodicidad.Add(5)
                    Else
                        strLista = "(0, 1, 3)"
                        cPeriodicidad.Add(0)
                        cPeriodicidad.Add(1)
                        cPeriodicidad.Add(3)
                    End If
                Else
                    If Mes = 6 Or Mes = 12 Then
                        strLista = "(1, 3, 5)"
                        cPeriodicidad.Add(1)
                        cPeriodicidad.Add(3)
                        cPeriodicidad.Add(5)
                    Else
                        strLista = "(1, 3)"
                        cPeriodicidad.Add(1)
                        cPeriodicidad.Add(3)
                    End If
                End If
            Else
                If Mes = 6 Or Mes = 12 Then
                    strLista = "(1, 3, 5)"
                    cPeriodicidad.Add(1)
                    cPeriodicidad.Add(3)
                    cPeriodicidad.Add(5)
                Else
                    strLista = "(1, 3)"
                    cPeriodicidad.Add(1)
                    cPeriodicidad.Add(3)
                End If
            End If
        ElseIf DiaAux = "viernes" Then
            gblEsViernes = True

            If Not IsNothing(dtFechaHabil) Then
                If dtFechaHabil.Rows.Count > 0 Then
                    strLista = "(0, 1, 2)"
                    cPeriodicidad.Add(0)
                    cPeriodicidad.Add(1)
                    cPeriodicidad.Add(2)
                Else
                    strLista = "(1, 2)"
                    cPeriodicidad.Add(1)
                    cPeriodicidad.Add(2)
                End If
            Else
                strLista = "(1, 2)"
                cPeriodicidad.Add(1)
                cPeriodicidad.Add(2)
            End If
        Else
            If Not IsNothing(dtFechaHabil) Then
                If dtFechaHabil.Rows.Count > 0 Then
                    strLista = "(0, 1)"
                    cPeriodicidad.Add(0)
                    cPeriodicidad.Add(1)
                Else
                    strLista = "(1)"
                    cPeriodicidad.Add(1)
                End If
            Else
                strLista = "(1)"
                cPeriodicidad.Add(1)
            End If
        End If

        AveriguaPeriodicidad = strLista

        Dim dtPeriodicidad As DataTable
        dtPeriodicidad = objValidacion.ObtienePeriodicidad(strLista, cEntidad)

        dvPeriodicidad = New DataView(dtPeriodicidad)
        ' The combo lists periodicities ordered by cAgrupadorEnvio, then name, then code, so the
        ' table from ObtienePeriodicidad must carry those three columns.
        dvPeriodicidad.Sort = "cAgrupadorEnvio ASC, tPeriodicidad ASC, cPeriodicidad ASC"

        cboPeriodicidad.DataSource = dvPeriodicidad
        cboPeriodicidad.ValueMember = "cPeriodicidad"
        cboPeriodicidad.DisplayMember = "tPeriodicidad"

    End Function

    ''' <summary>
    ''' Distinct periodicity names for the given code list and entity, in order of first appearance.
    ''' gblPeriodicidad takes the same parenthesised form that AveriguaPeriodicidad returns.
    ''' </summary>
    Public Function ListaGrupo(ByVal gblPeriodicidad As String, ByVal cEntidad As Integer) As List(Of String)
        Dim dtPeriodicidad As Data.DataTable

        Dim cGrupo As New List(Of String)
        dtPeriodicidad = objValidacion.ObtienePeriodicidad(gblPeriodicidad, cEntidad)

        cGrupo = (From grupos In dtPeriodicidad
                  Group By key = grupos.Field(Of String)("tPeriodicidad") Into Group
                  Select key).ToList()

        ListaGrupo = cGrupo
        Return ListaGrupo
    End Function

    ''' <summary>
    ''' Joins the first column of ObtenerCodigoGrupo's rows as '4, 7, 9'. This bare list is the
    ''' shape that ObtieneArchivoEnvio, ObtieneMercado and ObtieneGrupoPeriodicidad wrap in
    ''' parentheses; an empty table gives an empty string.
    ''' </summary>
    Public Function ListaTodosLosGrupos(ByVal gblPeriodicidad As String, ByVal cEntidad As Integer) As String

        Dim dtGrupo As Data.DataTable
        Dim strGrupos As String = String.Empty
        dtGrupo = objValidacion.ObtenerCodigoGrupo(gblPeriodicidad, cEntidad)


        For Each dr As DataRow In dtGrupo.Rows
            If strGrupos = String.Empty Then
                strGrupos = dr(0).ToString.Trim()
            Else
                strGrupos = strGrupos & ", " & dr(0).ToString.Trim()

            End If
        Next

        Return strGrupos
    End Function

    ''' <summary>
    ''' Returns tValidaCampo of the last entity-check row configured for the table and file, or an
    ''' empty string when there is none. ReportaErrores passes it to GetEntidadActiva.
    ''' </summary>
    Public Function GetVariableEntidad(ByVal tTablaDeDatos As String, ByVal cArchivo As Integer) As String
        Dim dtCampoValidaCampoEntidad As DataTable
        Dim strVariableEntidad As String = String.Empty
        dtCampoValidaCampoEntidad = objbdGlobal.ObtieneValidaCampoEntidad(tTablaDeDatos, cArchivo)
        If Not dtCampoValidaCampoEntidad Is Nothing Then
            Dim drCampoValidaCampoEntidad As DataRow
            For Each drCampoValidaCampoEntidad In dtCampoValidaCampoEntidad.Rows
                strVariableEntidad = drCampoValidaCampoEntidad("tValidaCampo").ToString()
            Next
        End If
        Return strVariableEntidad
    End Function

    ''' <summary>
    ''' Reads the named column from every row of the active-entity table and keeps the last row's
    ''' value, so with a single active entity it is that entity's value. An empty table gives an
    ''' empty string.
    ''' </summary>
    Public Function GetEntidadActiva(ByVal strVariableEntidad As String) As String
        Dim dtEntidadActiva As DataTable
        Dim strEntidadActiva As String = String.Empty
        dtEntidadActiva = objEntidad.EntidadActiva()

        Dim IEntidad = From tbl As DataRow In dtEntidadActiva Select New With {.tEntidad = tbl.Field(Of String)(strVariableEntidad)}

        For Each Entidad In IEntidad
            strEntidadActiva = Entidad.tEntidad
        Next

        Return strEntidadActiva

    End Function

    ''' <summary>
    ''' Bulk-writes error rows into mctrError. A fresh Error subfolder gets a pipe-delimited
    ''' Schema.ini for mctrError.txt with 14 typed columns; the rows are written to mctrError.txt,
    ''' and objGlobal.InsertaRegistro loads that file. dttrError uses the mctrError column names
    ''' (cTipoError, tFila, tCampoValor and so on), not the display columns of the table
    ''' ReportaErrores fills. The Schema.ini is written even with no rows, but the insert runs only
    ''' when there is at least one.
    ''' </summary>
    Public Sub InsertaError(ByVal dttrError As Data.DataTable, ByVal strRutaDirectorio As String)
        strRutaDirectorio = strRutaDirectorio & "\Error"
        'crear el schema
        CreaDirectorio(strRutaDirectorio)

        '1. verificar cantidad de errores es mayor cero
        '2. Ahora se procede a insertar el archivo que acaba de ser creado
        '   al archivo mctrError.txt
        Dim tw As New StreamWriter(strRutaDirectorio & "\" & "Schema.ini")
        Dim strCadenaAux As String = ""
        strCadenaAux = "[" & "mctrError.txt" & "]" & vbCrLf & "Format=Delimited(|)" & vbCrLf & "ColNameHeader=False" & vbCrLf & "MaxScanRows=0" & vbCrLf & "CharacterSet=ANSI" & vbCrLf
        strCadenaAux = strCadenaAux & vbCrLf & "Col1 = cVersion Integer"
        strCadenaAux = strCadenaAux & vbCrLf & "Col2 = cArchivo Integer"
        strCadenaAux = strCadenaAux & vbCrLf & "Col3 = Entidad Text Width 10"
        strCadenaAux = strCadenaAux & vbCrLf & "Col4 = dFechaCorte DateTime Width 10"
        strCadenaAux = strCadenaAux & vbCrLf & "Col5 = cTipoError Integer"
        strCadenaAux = strCadenaAux & vbCrLf & "Col6 = cTipoValidacion Integer"
        strCadenaAux = strCadenaAux & vbCrLf & "Col7 = tFila Text Width 10"
        strCadenaAux = strCadenaAux & vbCrLf & "Col8 = tColumna Text Width 10"
        strCadenaAux = strCadenaAux & vbCrLf & "Col9 = tCampoValor LongChar Width 500"
        strCadenaAux = strCadenaAux & vbCrLf & "Col10 = tTipoDato Text Width 10"
        strCadenaAux = strCadenaAux & vbCrLf & "Col11 = tNombreCampo Text Width 100"
        strCadenaAux = strCadenaAux & vbCrLf & "Col12 = tDescripcionError LongChar Width 500"
        strCadenaAux = strCadenaAux & vbCrLf & "Col13 = cIdValidacion Integer"
        strCadenaAux = strCadenaAux & vbCrLf & "Col14 = bEsCampo Integer"
        tw.Write(strCadenaAux)
        tw.Flush()
        tw.Close()
        tw.Dispose()

        'Recuperar los datos de la tabla de Errores
        If Not IsNothing(dttrError) Then
            If dttrError.Rows.Count > 0 Then
                '' se insertan los datos a la tabla mctrError
                Dim twt As New StreamWriter(strRutaDirectorio & "\" & "mctrError.txt")
                ' Rows are written in the Col1 to Col14 order of the Schema.ini, one per line,
                ' with no line break after the last row. Values are written as they are, with no
                ' quoting or escaping around the | separator.
                Dim strCadena As String = String.Empty
                Dim Contador As Integer = 0
                For Each drvError As DataRow In dttrError.Rows
                    strCadena = strCadena & drvError("cVersion").ToString() & "|"
                    strCadena = strCadena & drvError("cArchivo").ToString() & "|"
                    strCadena = strCadena & drvError("Entidad").ToString() & "|"
                    ' The cut date is parsed from its text with the current culture and rewritten
                    ' as dd/MM/yyyy for the DateTime column.
                    Dim dtFeha As Date = CType(drvError("dFechaCorte").ToString(), Date)
                    Dim strFechaCorte As String = dtFeha.ToString("dd/MM/yyyy")
                    strCadena = strCadena & strFechaCorte & "|"
                    strCadena = strCadena & drvError("cTipoError").ToString() & "|"
                    strCadena = strCadena & drvError("cTipoValidacion").ToString() & "|"
                    strCadena = strCadena & drvError("tFila").ToString() & "|"
                    strCadena = strCadena & drvError("tColumna").ToString() & "|"
                    strCadena = strCadena & drvError("tCampoValor").ToString() & "|"
                    strCadena = strCadena & drvError("tTipoDato").ToString() & "|"
                    strCadena = strCadena & drvError("tNombreCampo").ToString() & "|"
                    strCadena = strCadena & drvError("tDescripcionError").ToString() & "|"
                    strCadena = strCadena & drvError("cIdValidacion").ToString() & "|"
                    strCadena = strCadena & drvError("bEsCampo").ToString()

                    Contador = Contador + 1

                    If Not Contador = dttrError.Rows.Count Then
                        strCadena = strCadena & vbCrLf
                    End If

                Next
                twt.Write(strCadena)
                twt.Flush()
                twt.Close()
                twt.Dispose()

                Dim strCampo As String = String.Empty
                ' Same order as Col1 to Col14 and as the row text above; changing one of the three
                ' means changing all of them.
                strCampo = "cVersion, cArchivo, Entidad, dFechaCorte, cTipoError, cTipoValidacion, tFila, tColumna, tCampoValor, tTipoDato, tNombreCampo, tDescripcionError, cIdValidacion, bEsCampo"
                objGlobal.InsertaRegistro("mctrError", strCampo, strRutaDirectorio, "mctrError.txt")
            End If
        End If

    End Sub

    ''' <summary>
    ''' The value passed as tSiglaEntidad is compared with CodigoEnvio, and the tDetalleEntidad of
    ''' the first matching entity is returned; at least one entity must match.
    ''' </summary>
    Public Function DescripcionEntidad(ByVal tSiglaEntidad As String) As String

        Dim dtEntidad As DataTable
        Dim strConsulta As String

        strConsulta = "SELECT TENT.tDetalleEntidad FROM mctrEntidad AS TENT WHERE TENT.CodigoEnvio = '" & tSiglaEntidad & "'"
        dtEntidad = objGlobal.GetDataTable(strConsulta)

        Dim IEntidad As EnumerableRowCollection(Of DataRow) = From tbl As DataRow In dtEntidad
                                                              Select tbl

        Dim drEntidad As DataRow = IEntidad(0)
        tSiglaEntidad = drEntidad("tDetalleEntidad").ToString().Trim()

        Return tSiglaEntidad
    End Function

    ''' <summary>
    ''' Market code from the first row this query yields for the given groups, periodicities and
    ''' version. cGrupo is a bare list wrapped in parentheses here. cPeriodicidad is placed after IN
    ''' as is, so it must carry its own parentheses, as AveriguaPeriodicidad's result does. At least
    ''' one file must match.
    ''' </summary>
    Public Function ObtieneMercado(ByVal cGrupo As String, ByVal cPeriodicidad As String, ByVal cVersion As Integer) As Integer

        Dim dtEntidad As DataTable
        Dim strConsulta As String

        strConsulta = "SELECT TOP 1 TARC.cMercado FROM mctrGrupo AS TGRP, mctrArchivoGrupo AS TAGP, mctrArchivo AS TARC WHERE TGRP.cGrupo = TAGP.cGrupo AND TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo " & _
                      "AND TGRP.cGrupo IN (" & cGrupo & ") AND TARC.cPeriodicidad IN " & cPeriodicidad & " AND TAGP.cVersion = " & cVersion
        dtEntidad = objGlobal.GetDataTable(strConsulta)

        Dim IEntidad As EnumerableRowCollection(Of DataRow) = From tbl As DataRow In dtEntidad
                                                              Select tbl

        Dim drEntidad As DataRow = IEntidad(0)
        ObtieneMercado = drEntidad("cMercado")

        Return ObtieneMercado
    End Function

    ''' <summary>
    ''' Distinct periodicity and group pairs for one file, taking the periodicity from the file's
    ''' own cPeriodicidad; both lists are bare and wrapped in parentheses here.
    ''' </summary>
    Public Function ObtieneGrupoPeriodicidad(ByVal cArchivo As Integer, ByVal cPeriodicidad As String, ByVal cGrupo As String) As Data.DataTable
        Dim strConsultaGrupoPeriodo As String
        Dim dtGrupoPeriodicidad As Data.DataTable
        strConsultaGrupoPeriodo = "SELECT DISTINCT TPER.cPeriodicidad, TAGP.cGrupo FROM  " & _
            "mctrArchivo AS TARC, mctrArchivoGrupo AS TAGP, mctrPeriodicidad AS TPER " & _
            "WHERE TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo  AND TARC.cPeriodicidad = TPER.cPeriodicidad " & _
            "AND TAGP.cGrupo IN (" & cGrupo & ") AND TPER.cPeriodicidad IN (" & cPeriodicidad & ")  AND TARC.cArchivo = " & cArchivo

        dtGrupoPeriodicidad = objGlobal.GetDataTable(strConsultaGrupoPeriodo)
        Return dtGrupoPeriodicidad
    End Function

    ''' <summary>
    ''' Unlike ObtieneGrupoPeriodicidad, the periodicity here comes from each group in mctrGrupo
    ''' that the file belongs to, with no group or periodicity filter.
    ''' </summary>
    Public Function ObtieneGrupoPeriodicidadArchivo(ByVal cArchivo As Integer) As Data.DataTable
        Dim strConsultaGrupoPeriodo As String
        Dim dtGrupoPeriodicidad As Data.DataTable
        strConsultaGrupoPeriodo = "SELECT DISTINCT TGRP.cPeriodicidad, TAGP.cGrupo FROM  " & _
            "mctrArchivo AS TARC, mctrArchivoGrupo AS TAGP, mctrGrupo AS TGRP " & _
            "WHERE TARC.cVersion = TAGP.cVersion AND TARC.cArchivo = TAGP.cArchivo  AND TAGP.cGrupo = TGRP.cGrupo " & _
             "AND TARC.cArchivo = " & cArchivo

        dtGrupoPeriodicidad = objGlobal.GetDataTable(strConsultaGrupoPeriodo)
        Return dtGrupoPeriodicidad
    End Function

    ''' <summary>
    ''' Same lookup as ObtenerGrupo; the first row is read, so the group must exist.
    ''' </summary>
    Public Function ObtieneNombreGrupo(ByVal cGrupo As Integer) As String
        Dim strConsultaGrupo As String
        Dim dtGrupo As Data.DataTable
        Dim strNombreGrupo As String

        strConsultaGrupo = "SELECT DISTINCT TGRP.cGrupo, TGRP.tGrupoNombre FROM mctrGrupo AS TGRP WHERE TGRP.cGrupo = " & cGrupo
        dtGrupo = objGlobal.GetDataTable(strConsultaGrupo)
        Dim InombreGrupo As EnumerableRowCollection(Of DataRow) = From tbl As DataRow In dtGrupo
                                                                  Select tbl

        Dim drNombreGrupo As DataRow = InombreGrupo(0)
        strNombreGrupo = drNombreGrupo("tGrupoNombre").ToString().Trim()
        Return strNombreGrupo
    End Function

    ''' <summary>
    ''' Reads a whole file into a byte array and returns Nothing when the file does not exist or
    ''' cannot be read. It loads the icons stored with error and hash rows, so an absent icon file
    ''' yields Nothing for that image.
    ''' </summary>
    Private Function ReadBinaryFile(ByVal fileName As String) As Byte()
        'Devuelve Nothing si no existe el archivo
        If Not IO.File.Exists(fileName) Then
            Return Nothing
        End If
        Dim fs As FileStream = Nothing
        Try
            Dim fileBytes() As Byte
            fs = New FileStream(fileName, FileMode.Open, FileAccess.Read)
            ' The array is sized to the file length and filled with one Read call; an empty file
            ' gives a zero-length array.
            ReDim fileBytes(Convert.ToInt32(fs.Length) - 1)
            fs.Read(fileBytes, 0, Convert.ToInt32(fs.Length))
            fs.Close()
            Return fileBytes
        Catch ex As System.Exception
            If fs IsNot Nothing Then fs.Close()
            Return Nothing
        End Try
    End Function
End Class
