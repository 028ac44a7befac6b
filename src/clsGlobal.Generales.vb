' Loads captured data files into tables and reads the format catalog that describes them. Excel
' workbooks are read through the Jet or ACE OLE DB providers, and delimited text files through the
' Text driver. The results are either returned as DataTables or inserted straight into a database
' table. Each of these readers saves two user locale entries (codes 14 and 22), sets both to ".",
' and restores them afterwards. Catalog queries over mctrArchivo, mctrFormatoArchivo and
' mctrEntidad supply the field lists, table names and entity data the loaders use. Failures
' surface through the shared pDescripcionError or bSWExcel, or as a Nothing result.
Partial Public Class clsGlobal

#Region "Métodos Generales del Proyecto"

    ''' <summary>
    ''' Builds an empty table named Excel with one String column per entry of strCampos, each name
    ''' trimmed. Two entries that trim to the same name make Columns.Add throw.
    ''' </summary>
    Public Function CreDataTableSinTipo(ByVal strCampos As String()) As DataTable
        Dim tbColumna As New DataTable("Excel")
        For i As Integer = 0 To strCampos.Length - 1
            tbColumna.Columns.Add(New DataColumn(strCampos(i).ToString.Trim, GetType(String)))
        Next
        Return tbColumna
    End Function

    ''' <summary>
    ''' Reads the columns listed in strNombreCampo from the worksheet named strNombreTabla and
    ''' returns them as a DataTable. On a read failure it returns Nothing and lowers bSWExcel. Most
    ''' other parameters are accepted but not used here.
    ''' </summary>
    Public Function GetTablaExcel(ByVal strNombreCampo As String, ByVal strRutaArchivoCargar As String, ByVal strNombreArchivoOrigen As String, ByVal cVersion As Integer, _
                                  ByVal cArchivo As Integer, ByVal tSeparador As String, ByVal dFecha As String, ByVal tSiglaEntidad As String, ByVal strNombreArchivo As String, _
                                  ByVal strExtensionArchivo As String, ByVal strNombreTabla As String) As DataTable

        ' bSWExcel is raised first and lowered only in the Catch, so after a call it tells whether
        ' the query ran.
        bSWExcel = True

        Dim dtCargaTabla As DataTable
        Dim strCampos() As String = New String() {}
        strCampos = strNombreCampo.Split(","c)
        ' On success the query result replaces this pre-built table, and on failure the function
        ' returns Nothing, so this table is never the one returned.
        dtCargaTabla = CreDataTableSinTipo(strCampos)

        Dim strMensaje As String = String.Empty
        Dim cDato = "" : Dim strCadenaConn As String = "" : Dim tDecimalSepara As String = "" : Dim tMilesSepara As String = ""
        Dim cadenalocal As String = ""
        Dim valor As String = ""
        ' Only ".xls" and ".xlsx" get a connection string; imex=1 on the Jet path asks the driver
        ' to read mixed-type columns as text. Any other extension leaves strCadenaConn empty.
        Select Case strExtensionArchivo
            Case ".xls" : strCadenaConn = "Provider=Microsoft.Jet.Oledb.4.0; data source= " & strRutaArchivoCargar & ";Extended properties=""Excel 8.0;hdr=Yes;imex=1"""
            Case ".xlsx" : strCadenaConn = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source= " & strRutaArchivoCargar & ";Extended Properties=""Excel 12.0 Xml;HDR=Yes"""
        End Select
        ' The buffer holds 100 spaces and the call may fill up to 99. The value is the text before
        ' the first null character the API writes.
        cadenalocal = New String(" "c, 100)
        GetLocaleInfo(1024, 14, cadenalocal, 99)
        tDecimalSepara = Microsoft.VisualBasic.Left(cadenalocal, InStr(cadenalocal, Chr(0)) - 1)
        ' The saved value is written back on both the success and the failure path. Without that,
        ' the user's locale would keep "." after the call.
        SetLocaleInfo(1024, 14, ".")
        cadenalocal = New String(" "c, 100)
        GetLocaleInfo(1024, 22, cadenalocal, 99)
        tMilesSepara = Microsoft.VisualBasic.Left(cadenalocal, InStr(cadenalocal, Chr(0)) - 1)
        SetLocaleInfo(1024, 22, ".")
        Dim objConexionDB As New DatabaseHelper(strCadenaConn, Providers.OleDb)
        Try
            With objConexionDB
                ' HDR=Yes makes the first sheet row the column names, so strNombreCampo must name
                ' header cells, for example "Codigo, Monto". The "$" suffix addresses the
                ' worksheet strNombreTabla.
                dtCargaTabla = .ExecuteDataSet("SELECT " & strNombreCampo & " FROM [" & strNombreTabla & "$]").Tables(0)
            End With
        Catch ex As Exception
            bSWExcel = False
            SetLocaleInfo(1024, 14, tDecimalSepara)
            SetLocaleInfo(1024, 22, tMilesSepara)
            Return Nothing
        End Try

        SetLocaleInfo(1024, 14, tDecimalSepara)
        SetLocaleInfo(1024, 22, tMilesSepara)
        Return dtCargaTabla
    End Function

    ''' <summary>
    ''' Returns a one-row table whose Contador column counts the format fields defined for this file
    ''' and version.
    ''' </summary>
    Public Function ObtieneNroCampoTabla(ByVal cVersion As Integer, ByVal cArchivo As Integer) As DataTable
        Dim dtCampos As DataTable
        Dim strSQL As String = "SELECT COUNT(TFAR.tNombreCampo) AS Contador FROM mctrArchivo AS TARC, mctrFormatoArchivo AS TFAR WHERE TARC.cArchivo = TFAR.cArchivo AND TARC.cVersion = TFAR.cVersion AND TARC.cArchivo = " & cArchivo & " AND TARC.cVersion = " & cVersion
        dtCampos = GetDataTable(strSQL)
        Return dtCampos
    End Function

    Public Function ObtieneCampoEncerradoEntre(ByVal cVersion As Integer, ByVal cArchivo As Integer) As String
        Dim dtCampos As DataTable
        Dim strSQL As String = "SELECT DISTINCT TFAR.tCampoEncerradoEntre FROM mctrFormatoArchivo AS TFAR WHERE TFAR.cVersion = " & cVersion & " AND TFAR.cArchivo = " & cArchivo
        dtCampos = GetDataTable(strSQL)
        ' With no matching row, Rows(0) throws. With several distinct enclosing values, only the
        ' first row's value is returned, trimmed.
        Dim v1 As String = dtCampos.Rows(0)("tCampoEncerradoEntre").ToString.Trim
        Return v1
    End Function

    ''' <summary>
    ''' Returns the file's description (tArchivo) and its target table name (tTablaDeDatos).
    ''' </summary>
    Public Function ObtieneDescripcionTabla(ByVal cVersion As Integer, ByVal cArchivo As Integer) As DataTable
        Dim dtDescripcion As DataTable
        Dim strSQL As String = "SELECT TARC.tArchivo, TARC.tTablaDeDatos FROM mctrArchivo AS TARC WHERE TARC.cVersion = " & cVersion & " AND TARC.cArchivo = " & cArchivo
        dtDescripcion = GetDataTable(strSQL)
        Return dtDescripcion
    End Function

    ''' <summary>
    ''' Appends every row of a delimited text file into strNombreTabla in the database at
    ''' strCadenaConexion. The Text driver treats folder strRutaArchivo as a database and file
    ''' strNombreArchivo as a table. Returns "" on success, otherwise the error message.
    ''' </summary>
    Public Function InsertaRegistro(ByVal strNombreTabla As String, ByVal strNombreCampo As String, ByVal strRutaArchivo As String, ByVal strNombreArchivo As String) As String
        Dim objconexion As New OleDb.OleDbConnection
        Dim cadenalocal As String = New String(" "c, 100)
        Dim tDecimalSepara As String = ""
        Dim tMilesSepara As String = ""
        GetLocaleInfo(1024, 14, cadenalocal, 99)
        tDecimalSepara = Microsoft.VisualBasic.Left(cadenalocal, InStr(cadenalocal, Chr(0)) - 1)
        SetLocaleInfo(1024, 14, ".")
        cadenalocal = New String(" "c, 100)
        GetLocaleInfo(1024, 22, cadenalocal, 99)
        tMilesSepara = Microsoft.VisualBasic.Left(cadenalocal, InStr(cadenalocal, Chr(0)) - 1)
        SetLocaleInfo(1024, 22, ".")

        Try
            Dim objConexionDB As New DatabaseHelper(strCadenaConexion, Providers.OleDb)
            If strNombreArchivo.StartsWith("CR") Then
                objConexionDB.ExecuteNonQuery("INSERT INTO [" & strNombreTabla & "] (" & strNombreCampo & ") SELECT " & strNombreCampo & " FROM [Text;DATABASE=" & strRutaArchivo & "].[" & strNombreArchivo & "]")
            Else
                objConexionDB.ExecuteNonQuery("INSERT INTO [" & strNombreTabla & "] (" & strNombreCampo & ") SELECT " & strNombreCampo & " FROM [Text;DATABASE=" & strRutaArchivo & "].[" & strNombreArchivo & "]")
            End If
            ' Clearing the shared message on success lets callers test the returned string for
            ' emptiness.
            pDescripcionError = String.Empty
        Catch ex As Exception
            pDescripcionError = ex.Message
        End Try
        ' The locale is restored after the Try, so it runs whether the insert succeeded or failed.
        SetLocaleInfo(1024, 14, tDecimalSepara)
        SetLocaleInfo(1024, 22, tMilesSepara)
        Return pDescripcionError
    End Function

    ''' <summary>
    ''' Despite the name, nothing is inserted. It returns the distinct rows of the text file's
    ''' listed columns, or Nothing with pDescripcionError set on failure.
    ''' </summary>
    Public Function InsertaRegistroDataTable(ByVal strNombreTabla As String, ByVal strNombreCampo As String, ByVal strRutaArchivo As String, ByVal strNombreArchivo As String) As DataTable
        Dim objconexion As New OleDb.OleDbConnection
        Dim cadenalocal As String = New String(" "c, 100)
        Dim tDecimalSepara As String = ""
        Dim tMilesSepara As String = ""
        GetLocaleInfo(1024, 14, cadenalocal, 99)
        tDecimalSepara = Microsoft.VisualBasic.Left(cadenalocal, InStr(cadenalocal, Chr(0)) - 1)
        SetLocaleInfo(1024, 14, ".")
        cadenalocal = New String(" "c, 100)
        GetLocaleInfo(1024, 22, cadenalocal, 99)
        tMilesSepara = Microsoft.VisualBasic.Left(cadenalocal, InStr(cadenalocal, Chr(0)) - 1)
        SetLocaleInfo(1024, 22, ".")
        Dim dt As DataTable = Nothing
        Try
            Dim objConexionDB As New DatabaseHelper(strCadenaConexion, Providers.OleDb)
            dt = objConexionDB.ExecuteDataSet("SELECT DISTINCT " & strNombreCampo & " FROM [Text;DATABASE=" & strRutaArchivo & "].[" & strNombreArchivo & "]").Tables(0)
            pDescripcionError = String.Empty
        Catch ex As Exception
            pDescripcionError = ex.Message
        End Try
        SetLocaleInfo(1024, 14, tDecimalSepara)
        SetLocaleInfo(1024, 22, tMilesSepara)
        Return dt
    End Function

    ''' <summary>
    ''' Copies the listed columns from the worksheet strNombreTabla into the table of the same name
    ''' in the capture .mdb. The workbook is the connection, and the Access file is addressed inline
    ''' as an external database.
    ''' </summary>
    Public Function InsertaExcel(ByVal strNombreCampo As String, ByVal strRutaArchivoCargar As String, ByVal strNombreArchivoOrigen As String, ByVal dFecha As String, ByVal tSiglaEntidad As String, ByVal strNombreArchivo As String, _
                                  ByVal strExtensionArchivo As String, ByVal strNombreTabla As String) As String

        ' The bracketed "MS Access;Database=…;PWD=…" prefix lets a statement on the Excel
        ' connection write into the Access file, using the global project path and password.
        Dim strDireccion As String = "MS Access;Database=" & strRutaProyectoGlobal & "\basedatos\bdModuloGenericoCaptura.mdb" & "; PWD=" & gbldbContrasenia


        Dim strMensaje As String = String.Empty
        Dim cDato = "" : Dim strCadenaConn As String = "" : Dim tDecimalSepara As String = "" : Dim tMilesSepara As String = ""
        Dim cadenalocal As String = ""
        Dim valor As String = ""
        Select Case strExtensionArchivo
            Case ".xls" : strCadenaConn = "Provider=Microsoft.Jet.Oledb.4.0; data source= " & strRutaArchivoCargar & ";Extended properties=""Excel 8.0;hdr=Yes;imex=1;"""
            Case ".xlsx" : strCadenaConn = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source= " & strRutaArchivoCargar & ";Extended Properties=""Excel 12.0 Xml;HDR=Yes;"""
        End Select
        cadenalocal = New String(" "c, 100)
        GetLocaleInfo(1024, 14, cadenalocal, 99)
        tDecimalSepara = Microsoft.VisualBasic.Left(cadenalocal, InStr(cadenalocal, Chr(0)) - 1)
        SetLocaleInfo(1024, 14, ".")
        cadenalocal = New String(" "c, 100)
        GetLocaleInfo(1024, 22, cadenalocal, 99)
        tMilesSepara = Microsoft.VisualBasic.Left(cadenalocal, InStr(cadenalocal, Chr(0)) - 1)
        SetLocaleInfo(1024, 22, ".")
        Try
            Dim objConexionDB As New DatabaseHelper(strCadenaConn, Providers.OleDb)
            With objConexionDB
                ' The same strNombreTabla names both the target table and the source sheet, so the
                ' sheet must be named exactly like the table.
                .ExecuteNonQuery("INSERT INTO [" & strDireccion & "].[" & strNombreTabla & "]" & "(" & strNombreCampo & ") SELECT " & strNombreCampo & " FROM [" & strNombreTabla & "$]")
            End With
            pDescripcionError = String.Empty
        Catch ex As Exception
            pDescripcionError = ex.Message
        End Try

        SetLocaleInfo(1024, 14, tDecimalSepara)
        SetLocaleInfo(1024, 22, tMilesSepara)
        Return pDescripcionError
    End Function

    ''' <summary>
    ''' Errors surface only through pDescripcionError. Success leaves it unchanged. With oTrans the
    ''' statement runs on its connection, inside it, and a failure reaches the caller instead.
    ''' </summary>
    Public Sub AddDelUpdRegistro(ByVal strConsulta As String, Optional ByVal oTrans As OleDb.OleDbTransaction = Nothing)
        If oTrans IsNot Nothing Then
            Dim oComando As New OleDb.OleDbCommand(strConsulta, oTrans.Connection, oTrans)
            oComando.ExecuteNonQuery()
            Return
        End If
        Try
            ' Each call without oTrans builds its own helper, so separate calls are not grouped
            ' into one unit of work.
            Dim objConexionDB As New DatabaseHelper(strCadenaConexion, Providers.OleDb)
            objConexionDB.ExecuteNonQuery(strConsulta)
        Catch ex As Exception
            pDescripcionError = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs the caller's SQL unchanged and returns the first row of the first result. An empty
    ''' result makes Rows(0) throw, which the Catch turns into Nothing plus a message.
    ''' </summary>
    Public Function ObtieneSiglaEntidad(ByVal strConsulta As String) As DataRow
        Try
            Dim objConexionDB As New DatabaseHelper(strCadenaConexion, Providers.OleDb)
            Dim dr As DataRow = objConexionDB.ExecuteDataSet(strConsulta).Tables(0).Rows(0)
            Return dr
        Catch ex As Exception
            pDescripcionError = ex.Message
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same behavior as ObtieneSiglaEntidad: first row of the result, or Nothing with
    ''' pDescripcionError set when the query fails or returns no rows.
    ''' </summary>
    Public Function GetConsultaSimple(ByVal strConsulta As String) As DataRow
        Try
            Dim objConexionDB As New DatabaseHelper(strCadenaConexion, Providers.OleDb)
            Dim dr As DataRow = objConexionDB.ExecuteDataSet(strConsulta).Tables(0).Rows(0)
            Return dr
        Catch ex As Exception
            pDescripcionError = ex.Message
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Looks up a field's description in a format table such as the one from GetDetalleTabla. Only
    ''' the stored name is trimmed, so the comparison with tNombreCampo is exact and case-sensitive.
    ''' With several matches the last one wins; with none the result is "".
    ''' </summary>
    Public Function GetDescripcionCampo(ByVal dtFormato As DataTable, ByVal tNombreCampo As String) As String
        Dim strDescripcion As String = String.Empty
        Dim desc = From fila In dtFormato.AsEnumerable() _
                   Where fila("tNombreCampo").ToString().Trim() = tNombreCampo _
                   Select (fila.Field(Of String)("tDescripcionCampo"))
        For Each fila As String In desc
            strDescripcion = fila.ToString
        Next
        Return strDescripcion
    End Function

    ''' <summary>
    ''' Returns every field rule for one file (type, length range, decimals, date format, period
    ''' check, emptiness flags), ordered by nOrden.
    ''' </summary>
    Public Function GetDetalleTabla(ByVal cVersion As Integer, ByVal cArchivo As Integer) As DataTable
        Dim dtTabla As DataTable
        ' mctrArchivoEntidad is joined only on version and file, so each linked entity repeats
        ' every field row. DISTINCT collapses them; for example, three entities give three copies
        ' of each field, reduced to one. ARC.bPermiteVacio is aliased bArchivoVacio to keep it
        ' apart from the field-level bPermiteVacio.
        Dim strSQL As String = "SELECT DISTINCT ARC.tTablaDeDatos, ARC.tArchivo, FAR.nOrden, FAR.tNombreCampo, FAR.tDescripcionCampo, TDA.tTipoDato, FAR.nLongitudMin, FAR.nLongitudMax, " & _
                               " FAR.nCantidadDecimales, FAR.tFormatoFecha, FAR.cValidaContraPeriodoEnvio, VPE.tValidaContraPeriodoEnvio, FAR.bPermiteVacio, ARC.bPermiteVacio AS bArchivoVacio " & _
                               " FROM mctrArchivo AS ARC, mctrFormatoArchivo AS FAR, mctrArchivoEntidad AS AEN, mctrTipoDato AS TDA, mctrValidaCampoContraPeriodoEnvio AS VPE " & _
                               " WHERE ARC.cVersion=FAR.cVersion And ARC.cVersion=AEN.cVersion And ARC.cArchivo=AEN.cArchivo And ARC.cArchivo=FAR.cArchivo And " & _
                               "FAR.cTipoDato=TDA.cTipoDato And FAR.cValidaContraPeriodoEnvio = VPE.cValidaContraPeriodoEnvio " & _
                               " And ARC.cVersion = " & cVersion & " And ARC.cArchivo = " & cArchivo & " ORDER BY FAR.nOrden"
        dtTabla = GetDataTable(strSQL)
        Return dtTabla
    End Function

    Public Function ObtieneLosAdministrados(ByVal strtSiglaEntidad As String) As DataTable
        Dim dtEntidad As DataTable
        ' Matches the trimmed text against either the entity acronym or tSAFI. Single quotes are
        ' doubled, so "O'Sur" becomes 'O''Sur' inside the literal.
        Dim strSQL As String = "SELECT DISTINCT TENT.tSiglaEntidad, TENT.tSAFI FROM mctrEntidad AS TENT WHERE TENT.tSiglaEntidad = '" & Replace(strtSiglaEntidad.Trim, "'", "''") & "' OR TENT.tSAFI = '" & Replace(strtSiglaEntidad.Trim, "'", "''") & "'"
        dtEntidad = GetDataTable(strSQL)
        Return dtEntidad
    End Function

    ''' <summary>
    ''' Matches on CodigoEnvio only. The input is not trimmed here, so surrounding spaces prevent a
    ''' match.
    ''' </summary>
    Public Function GetDetalleEntidad(ByVal strtSiglaEntidad As String) As DataTable
        Dim dtEntidad As DataTable
        Dim strSQL As String = "SELECT DISTINCT TENT.cEntidad, TENT.cCodigoEntidad, TENT.tSiglaEntidad, TENT.cTipoEntidad, TENT.CodigoEnvio " & _
                               "FROM mctrEntidad AS TENT " & _
                               "WHERE TENT.CodigoEnvio = '" & Replace(strtSiglaEntidad, "'", "''") & "'"
        dtEntidad = GetDataTable(strSQL)
        Return dtEntidad
    End Function

    ''' <summary>
    ''' Reads the listed columns of a delimited text file through the Text driver and returns them
    ''' renamed to strNombreArchivo. On failure it returns Nothing with pDescripcionError set.
    ''' </summary>
    Public Function GetASCII(ByVal strNombreCampo As String, ByVal strRutaArchivoCargar As String, ByVal strNombreArchivoOrigen As String, ByVal strNombreArchivo As String) As DataTable
        ' The saved separators are declared outside the Try so the Catch can restore them.
        Dim tDecimalSepara As String = ""
        Dim tMilesSepara As String = ""
        Try
            Dim bSWASCII As Boolean = False
            bSWASCII = True
            Dim cadenalocal As String = New String(" "c, 100)
            GetLocaleInfo(1024, 14, cadenalocal, 99)
            tDecimalSepara = Microsoft.VisualBasic.Left(cadenalocal, InStr(cadenalocal, Chr(0)) - 1)
            SetLocaleInfo(1024, 14, ".")
            cadenalocal = New String(" "c, 100)
            GetLocaleInfo(1024, 22, cadenalocal, 99)
            tMilesSepara = Microsoft.VisualBasic.Left(cadenalocal, InStr(cadenalocal, Chr(0)) - 1)
            SetLocaleInfo(1024, 22, ".")
            If bSWASCII = True Then
                Dim objConexionDB As New DatabaseHelper(strCadenaConexion, Providers.OleDb)
                GetASCII = objConexionDB.ExecuteDataSet("SELECT " & strNombreCampo & " FROM [Text;DATABASE=" & strRutaArchivoCargar & "].[" & strNombreArchivoOrigen & "]").Tables(0)
                ' The returned table takes strNombreArchivo as its name, not the source file's
                ' name.
                GetASCII.TableName = strNombreArchivo
                GetASCII.Dispose()
                SetLocaleInfo(1024, 14, tDecimalSepara)
                SetLocaleInfo(1024, 22, tMilesSepara)
            Else
                SetLocaleInfo(1024, 14, tDecimalSepara)
                SetLocaleInfo(1024, 22, tMilesSepara)
                Return Nothing
            End If
        Catch ex As Exception
            ' Restoration here covers failures from the locale calls as well as from the query.
            pDescripcionError = ex.Message
            SetLocaleInfo(1024, 14, tDecimalSepara)
            SetLocaleInfo(1024, 22, tMilesSepara)
            Return Nothing
        End Try
    End Function

#End Region

End Class
