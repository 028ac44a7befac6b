Imports System.Data.OleDb
Imports Microsoft.Win32

Partial Public Class clsGlobal

#Region "mMetodos Desarrollo -ASCII"


    ''' <summary>
    ''' Reads the text file strNombreArchivoOrigen from the folder strRutaArchivoCargar and checks
    ''' it against the layout rows in dtFormatoArchivo, appending one row per problem to
    ''' dtTablaError. Files of more than 50000 rows are checked in 50000-row batches; smaller files
    ''' are checked in one pass. Returns the table as read from the file, or Nothing after an
    ''' exception. dtTablaError must already define every column written below, because assigning an
    ''' unknown column name raises an error.
    ''' </summary>
    Public Function GetMiTabla(ByVal dtTablaError As DataTable, ByVal strNombreCampo As String, ByVal strRutaArchivoCargar As String, ByVal strNombreArchivoOrigen As String, ByVal cVersion As Integer, ByVal cArchivo As Integer, ByVal tSeparador As String, ByVal dFecha As String, ByVal tSiglaEntidad As String, ByVal strNombreArchivo As String, ByVal cCodigoEntidad As String, ByVal cEntidad As Integer, ByVal cTipoEntidad As String, ByVal CodigoEnvio As String, ByVal nCampos As Integer, ByVal tNombreCampoGeneral As String, ByVal dtFormatoArchivo As DataTable, ByRef bBandera As Boolean, ByVal IncrementaFila As Integer) As DataTable
        ' grupo is the one range object for the whole call. Every batch's lote.Rango, the batch
        ' checker's Rango and the final-pass checker's Rango all refer to this same instance.
        ' Assigning FilaDesde or FilaHasta here therefore moves the filter for whichever object
        ' reads it next. No copy is ever taken, which is why the loop can set the bounds after
        ' lote.Rango = grupo and still have lote.EstaEnRango use the new values.
        Dim grupo As New RangoDeFilas
        ' grupo.NumeroColumnas is quoted in the column-count messages as the number of columns
        ' each row must have. It comes straight from nCampos, so a wrong nCampos makes every row
        ' fail that check.
        grupo.NumeroColumnas = nCampos
        ' m keeps the table exactly as the text driver returned it, with no Fila column and no
        ' checks applied. It is the success result at the end and also the value of the early
        ' return inside the batch loop. A caller gets the same table whether every batch was
        ' checked or the loop stopped after a failing one. After an exception, Nothing is returned
        ' instead.
        Dim m As DataTable
        ' Stays 0 until the file is loaded. After that it is the row count that chooses between
        ' the batched path (more than 50000) and the single pass. It also feeds the division into
        ' v and ar, and it becomes FilaHasta of the final partial pass.
        Dim NumTotal As Integer = 0
        ' v and ar get values only on the batched path. For 50001 rows they are 1 and 1: one full
        ' batch, then a final pass over a single row. On the single-pass branch both stay 0 and
        ' are never read.
        Dim v As Integer = 0
        Dim ar As Integer = 0
        ' FilaDesde and FilaHasta start at 0. The batch loop sets them to 1 and 50000 for the
        ' first batch and moves both up by 50000 for each later batch.
        grupo.FilaDesde = 0
        ' With both bounds at 0, EstaEnRango matches no row while Fila starts at 1 or above. The
        ' bounds only take effect once the batch loop sets them.
        grupo.FilaHasta = 0
        ' b is only the counter of the batch loop, running 1 to v. The loop body never reads it;
        ' the current batch is tracked through bInicio and grupo's bounds instead.
        Dim b As Integer
        ' Both saved separators start as Nothing so the Catch can tell whether they were read. If
        ' the layout queries fail before GetLocaleInfo runs, the Catch skips the restore instead
        ' of writing Nothing into the user's settings.
        Dim tLocaleDecimal As String = Nothing
        Dim tLocaleMiles As String = Nothing

        ' Everything from the layout queries to the last check runs inside this one Try. A failure
        ' at any step, such as a layout row with no nOrden, a column missing from dtTablaError or
        ' a failed file read, goes to the Catch, which returns Nothing. Rows already added to
        ' dtTablaError stay there.
        Try
            ' dtTabla is the working copy the checks read: m's rows and columns with the generated
            ' Fila in front. It is never returned. Its numbering reaches the caller only through
            ' the Fila values written into dtTablaError.
            Dim dtTabla As DataTable
            Dim dtColumnas As DataTable
            Dim strCampoEscapado As String
            Dim strSeparadorEscapado As String

            ' Only the first row of this result is read. If it has no rows, the index raises an
            ' error and the method returns Nothing before the file is opened.
            dtColumnas = ObtieneNroCampoTabla(cVersion, cArchivo)
            Dim iNroCampo As Integer
            ' The count comes back as text from ToString and is turned into an Integer by the
            ' assignment itself. A value that is not a whole number raises an error, which ends
            ' the call through the Catch.
            iNroCampo = dtColumnas(0).Item("Contador").ToString()

            ' An empty or Nothing result means the fields are not enclosed. That turns off every
            ' quote check below, and with it the start and end check of the single-pass branch.
            strCampoEscapado = ObtieneCampoEncerradoEntre(cVersion, cArchivo)
            ' The enclosing string is placed on both sides of the separator. For example, a double
            ' quote and ";" give a three-character string: quote, semicolon, quote. Both parts are
            ' trimmed first, so surrounding spaces in the stored values are ignored.
            strSeparadorEscapado = If(strCampoEscapado, String.Empty).Trim() + tSeparador.Trim() + If(strCampoEscapado, String.Empty).Trim()

            Dim dtDetalle As DataTable

            ' Only the first row's tTablaDeDatos and tArchivo are read from dtDetalle in this
            ' method. They are copied into NombreTabla and DescripcionTabla of every error row.
            ' The per-column rules come from dtFormatoArchivo, the caller's table, not from this
            ' query.
            dtDetalle = GetDetalleTabla(cVersion, cArchivo)

            ' bSW starts True and is set to False by every error row written below. Its final
            ' value goes to the Bandera column of each error row and to bBandera at the end.
            bSW = True

            ' The buffer holds 100 spaces, but only 99 are offered to the call. The returned text
            ' ends at the first null character the call writes.
            Dim strString As String = New String(CChar(" "), 100)
            ' The current value is read before anything is changed, so the saved value is the
            ' user's own decimal separator rather than the forced ".". Calling SetLocaleInfo first
            ' would lose the original value for the rest of the call.
            GetLocaleInfo(1024, 14, strString, 99)
            ' Keeps only the text before the first null character. InStr returns the 1-based
            ' position of that character, so subtracting 1 gives the length of the saved value.
            tLocaleDecimal = Microsoft.VisualBasic.Left(strString, InStr(strString, vbNullChar) - 1)
            ' SetLocaleInfo changes the user's regional settings for every program in the session,
            ' not only this one. That is why the old value is saved in tLocaleDecimal first and
            ' written back right after the load. The text driver reads the file under these
            ' settings, and both values are forced to "." only while the file is read.
            SetLocaleInfo(1024, 14, ".")

            ' The buffer is refilled with spaces before the second read, so no text from the first
            ' read is left behind.
            strString = New String(CChar(" "), 100)
            ' Same read as for the decimal separator, with code 22 for the thousands separator.
            ' Each read must come before its own SetLocaleInfo. The order of the two pairs does
            ' not matter because they touch different settings.
            GetLocaleInfo(1024, 22, strString, 99)
            ' Same cut at the first null character as for tLocaleDecimal. If the buffer held no
            ' null character, InStr would give 0 and Left would receive -1. That raises an error,
            ' and the Catch then restores only the decimal separator already saved.
            tLocaleMiles = Microsoft.VisualBasic.Left(strString, InStr(strString, vbNullChar) - 1)
            ' The second value is saved in tLocaleMiles before being set to ".". Both must be
            ' restored together after the read, using the same numbers 1024 and 22.
            SetLocaleInfo(1024, 22, ".")


            If bSW Then
                Dim tSql As String

                'CARGA EL ARCHIVO EN LA TABLA
                Dim gHelper As DatabaseHelper
                ' The helper connects with strCadenaConexion, the class's own connection string,
                ' not one built for the text file. The [Text;DATABASE=...] prefix inside the query
                ' is what reaches the folder, so the file is read through whatever database that
                ' string opens.
                gHelper = New DatabaseHelper(strCadenaConexion, Providers.OleDb)
                ' With the text driver, the folder in DATABASE= acts as the database and the file
                ' name in brackets acts as the table. tNombreCampoGeneral is inserted as the
                ' column list exactly as given.
                tSql = "SELECT " + tNombreCampoGeneral + " FROM [Text;DATABASE=" + strRutaArchivoCargar + "].[" + strNombreArchivoOrigen + "]"
                ' Only the first table of the returned set is used. It becomes m, which is also
                ' the value returned at the end.
                m = gHelper.ExecuteDataSet(tSql).Tables(0)

                ' m is renamed to match the name given to dtTabla below, so both tables carry
                ' strNombreArchivo before they are merged.
                m.TableName = strNombreArchivo

                ' A new empty table rather than m itself. The Fila column can then exist before
                ' any data row arrives and number each row as the merge adds it, while m stays
                ' untouched as the table the method returns.
                dtTabla = New DataTable(strNombreArchivo)

                ' Fila is the row number reported in the error rows. It is built here rather than
                ' read from the file.
                Dim col As New System.Data.DataColumn

                With col
                    ' Decimal matches the CDec conversions in EstaEnRango and DatosDeFila, which
                    ' read Fila back from each row. The values are always whole numbers, because
                    ' seed and step are integers.
                    .DataType = System.Type.GetType("System.Decimal")
                    .ColumnName = "Fila"
                    ' With AutoIncrement the column fills itself as rows are added, so nothing in
                    ' this method ever writes Fila. The seed and step below decide every value.
                    .AutoIncrement = True
                    ' Numbering starts at 1 + IncrementaFila and rises by 1 per row. For example,
                    ' IncrementaFila = 0 gives 1, 2, 3, and IncrementaFila = 1 gives 2, 3, 4.
                    .AutoIncrementSeed = 1 + IncrementaFila
                    ' With step 1 the values are contiguous, so a range from FilaDesde to
                    ' FilaHasta matches one row per Fila value in it. For IncrementaFila = 0, the
                    ' range 1 to 50000 is exactly the first 50000 rows of the file.
                    .AutoIncrementStep = 1
                End With
                ' DatosDeFila later reads each line from index 1, the column right after Fila. The
                ' first column selected by tNombreCampoGeneral is therefore the only text the
                ' checks receive. Any further selected columns are carried in dtTabla but never
                ' checked.
                dtTabla.Columns.Add(col)

                ' dtTabla has no primary key, so Merge appends every row of m rather than matching
                ' rows. Fila was added first, so each merged row receives the next number in the
                ' sequence as it is added. The file's own columns are added to dtTabla by the
                ' merge.
                dtTabla.Merge(m)

                ' Keeps Fila as the first column whatever order the merge leaves.
                dtTabla.Columns("Fila").SetOrdinal(0)

                ' The restore happens right after the merge and before any check runs. The changed
                ' setting is therefore in force only while the file is loaded. The checks below
                ' work only on dtTabla, which is already in memory.
                SetLocaleInfo(1024, 14, tLocaleDecimal)
                SetLocaleInfo(1024, 22, tLocaleMiles)


                ' NumTotal counts the rows as the text driver returned them. Any line the driver
                ' does not turn into a row is not counted or checked.
                NumTotal = dtTabla.Rows.Count()

                ' The batch path runs only above 50000 rows. A file of exactly 50000 rows goes
                ' through the single-pass branch further down.
                If (NumTotal > 50000) Then
                    ' bInicio is cleared on the first pass through the loop. From the second
                    ' iteration on, the range moves forward only after the gblErrorFormato test.
                    ' So either the next batch runs or the method returns; a batch is never
                    ' silently skipped.
                    Dim bInicio As Boolean = True
                    ' v is the number of full 50000-row batches and ar the rows left over. For
                    ' 120000 rows, v = 2 and ar = 20000. For 100000 rows, v = 2 and ar = 0, so the
                    ' final partial pass is skipped.
                    v = NumTotal \ 50000
                    ' Mod uses the same divisor, so v * 50000 + ar equals NumTotal. For 50001
                    ' rows, v = 1 and ar = 1: the loop runs one full batch, and the final pass
                    ' checks a single row.
                    ar = NumTotal Mod (50000)

                    ' The first batch receives Nothing here. Each later batch is built from the
                    ' object of the batch before it.
                    Dim lote As RangoDeFilas.Lote = Nothing

                    ' One iteration per full batch. With v = 1 the body runs once through the
                    ' bInicio branch, so the gblErrorFormato test is never reached. The final
                    ' pass, when ar is above 0, then follows whatever the batch found.
                    For b = 1 To v

                        ' Passing the previous lote copies its Rango reference and
                        ' PiezasConComillas into the new one. Both are assigned again in this same
                        ' iteration, lote.Rango just below and PiezasConComillas further down, so
                        ' nothing from the previous batch survives in effect.
                        lote = New RangoDeFilas.Lote(lote)
                        ' Points at grupo itself, not a copy. The FilaDesde and FilaHasta set just
                        ' below are already what lote.EstaEnRango sees when the batch query runs.
                        lote.Rango = grupo

                        ' The first batch always runs, whatever gblErrorFormato holds on entry.
                        If bInicio = True Then
                            bInicio = False
                            ' First batch: the values 1 and 50000.
                            grupo.FilaDesde = 1
                            ' These bounds are compared with Fila values, which start at 1 +
                            ' IncrementaFila, not with positions in dtTabla.
                            grupo.FilaHasta = 50000
                        Else
                            ' Batches after the first go on only while gblErrorFormato is True.
                            ' Every error row written below sets it to False, and nothing in this
                            ' method sets it back to True. So after a batch that recorded any
                            ' error, the method returns the loaded table here. The remaining full
                            ' batches and the final partial pass are then not checked. Because
                            ' nothing here resets the flag, its value on entry also decides
                            ' whether the second batch runs at all.
                            If gblErrorFormato = True Then
                                ' Each later batch starts one past the previous end and spans
                                ' 50000 more. The second batch gets 50001 and 100000, the third
                                ' 100001 and 150000.
                                grupo.FilaDesde = grupo.FilaHasta + 1
                                ' += keeps each batch 50000 wide, because FilaDesde was taken from
                                ' the old FilaHasta one line above. An old end of 100000 gives
                                ' 100001 to 150000.
                                grupo.FilaHasta += 50000
                            Else
                                ' This return leaves from inside the Try without a restore call of
                                ' its own. Both separators were already written back right after
                                ' the merge, so the user's settings are back in place.
                                Return m
                            End If

                        End If

                        ' ToList runs the query once. Every check of this batch then works on the
                        ' resulting list instead of reading dtTabla again.
                        Dim query As List(Of DatosASCII) = (From d In dtTabla Where lote.EstaEnRango(d) Select DatosDeFila(d)).ToList()

                        ' The separator global is set before query11 and the checks below are
                        ' built. In this path it holds the separator alone, without the quote
                        ' characters.
                        gbltSeparador = tSeparador

                        ' The reset makes this batch's value independent of the one copied from
                        ' the previous lote. Both branches of the If below assign it again.
                        lote.PiezasConComillas = 0
                        ' In Visual Basic a Nothing string compares equal to String.Empty. So
                        ' either test alone rejects both Nothing and "". Because And evaluates
                        ' both operands, no error is raised when strCampoEscapado is Nothing.
                        If (Not (strCampoEscapado Is Nothing)) And (strCampoEscapado <> String.Empty) Then
                            ' These globals are set once per batch, before any query of the batch
                            ' is built. gblbEstaEntreComillas is what decides, further down,
                            ' whether the quote-count check runs at all.
                            gblbEstaEntreComillas = True
                            ' ObtieneCampoEncerradoEntre already returns its value trimmed, so
                            ' this holds the enclosing string without surrounding spaces.
                            gbltEstaEntreComillas = strCampoEscapado

                            ' With nCampos = 5 this gives 5 * 2 + 1 = 11. Without an enclosing
                            ' string it stays 0.
                            lote.PiezasConComillas = grupo.NumeroColumnas * 2 + 1
                        Else
                            ' Without an enclosing string, all three values are cleared. These
                            ' globals outlive the call, so a value left from a previous file would
                            ' otherwise switch the quote check on.
                            gblbEstaEntreComillas = False
                            gbltEstaEntreComillas = String.Empty
                            lote.PiezasConComillas = 0
                        End If


                        ' The test is on the whole table, not on this batch's rows. A batch whose
                        ' range matches no Fila values still runs every check over empty lists and
                        ' writes nothing.
                        If dtTabla.Rows.Count > 0 Then

                            ' A new checker for each batch, so LoteActual is always the current
                            ' lote, and ComillasDistintas compares against this batch's
                            ' PiezasConComillas.
                            Dim chequeo As New RangoDeFilas.Lote.ChequeoDeColumna
                            chequeo.LoteActual = lote
                            ' chequeo.Rango is grupo as well. ColumnasDistintas therefore compares
                            ' each row's separadores with grupo.NumeroColumnas, which is nCampos
                            ' for the whole call.
                            chequeo.Rango = grupo

                            ' query11 is built once per batch, and every later query of this batch
                            ' reads from it. Changing its element type affects all the checks
                            ' below.
                            Dim query11 As List(Of resultadoColumnas) = (From cp In query Select ColumnasDeLinea(cp)).ToList()

                            ' Every result here becomes one column-count error row. Its Fila comes
                            ' from q0.fila and its column count from q0.separadores.
                            Dim queryColumnasDiferentes As List(Of resultadoColumnas) = (From p In query11 Where chequeo.ColumnasDistintas(p) Select p).ToList()

                            ' ToList has already run the query, so the Count read in the limit
                            ' test below is taken from the finished list.
                            If queryColumnasDiferentes.Any = True Then

                                ' nContador restarts at 1 for every check. The 50-row limit
                                ' therefore applies to each check and each column separately, not
                                ' to the whole file.
                                nContador = 1
                                ' Rows come in the order of query11. That follows dtTabla's row
                                ' order and so rising Fila, so the first 50 reported are the
                                ' earliest failing rows of the batch.
                                For Each q0 In queryColumnasDiferentes

                                    ' Setting gblErrorFormato to False here is what makes the
                                    ' batch loop return before the next batch.
                                    gblErrorFormato = False
                                    ' Set on every failing row, not only the first. Nothing in
                                    ' this method sets it back to True after the start, so once
                                    ' False it stays False for the rest of the call.
                                    bSW = False


                                    ' NewRow gives a detached row with dtTablaError's columns. It
                                    ' joins the table only at Rows.Add below, so an error while
                                    ' filling it leaves no partial row behind.
                                    Dim r As DataRow = dtTablaError.NewRow()

                                    ' The icon file under strRutaProyectoGlobal is read again for
                                    ' each error row, and its bytes are stored in iImagen.
                                    Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                    r("iImagen") = imagen
                                    ' cVersion, cArchivo, Entidad and dFechaCorte repeat the
                                    ' call's own arguments in every error row. Rows from several
                                    ' calls collected in one dtTablaError can still be told apart.
                                    r("cVersion") = cVersion
                                    r("cArchivo") = cArchivo
                                    r("Entidad") = tSiglaEntidad
                                    r("dFechaCorte") = dFecha
                                    ' Table name and description come from the first row of
                                    ' dtDetalle, the same for every error row. An empty dtDetalle
                                    ' raises an error here, and the method returns Nothing.
                                    r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                    ' DescripcionTabla takes tArchivo from the same first row of
                                    ' dtDetalle. Both columns describe the file type as the layout
                                    ' defines it, not the particular file read.
                                    r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                    ' NombreArchivo is strNombreArchivo, the name also given to m
                                    ' and dtTabla, not strNombreArchivoOrigen, the file actually
                                    ' read from the folder.
                                    r("NombreArchivo") = strNombreArchivo
                                    ' Row-level errors leave TipoDato, Valor and Columna empty,
                                    ' because they concern a whole line rather than one field.
                                    r("TipoDato") = String.Empty
                                    r("Valor") = String.Empty
                                    ' Fila is the generated number, which starts at 1 +
                                    ' IncrementaFila. With IncrementaFila = 1, the first line of
                                    ' the file is reported as row 2.
                                    r("Fila") = (q0.fila).ToString()
                                    r("Columna") = String.Empty
                                    r("DescripcionCampo") = ""
                                    ' Worked example: nCampos = 5 and a row at Fila 12 with
                                    ' separadores = 4 give "EN LA FILA: 12, EL NUMERO DE COLUMNAS
                                    ' DEBE SER IGUAL A : 5.  EXISTE(N) 4 COLUMNA(S)."
                                    r("DescripcionError") = "EN LA FILA: " + (q0.fila).ToString() + ", EL NUMERO DE COLUMNAS DEBE SER IGUAL A : " + grupo.NumeroColumnas.ToString() + ".  EXISTE(N) " + (q0.separadores).ToString + " COLUMNA(S)."
                                    ' bSW was set False a few lines above, so Bandera is False in
                                    ' every row this method adds to dtTablaError. The column never
                                    ' carries True.
                                    r("Bandera") = bSW
                                    ' Advertencia carries the same instruction text in every error
                                    ' row, detailed and summary alike.
                                    r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                    ' Tipo, cTipoValidacion and cIdValidacion take the same three
                                    ' fixed values in each row this method writes, row-level and
                                    ' field-level alike. Only bEsCampo and the descriptive columns
                                    ' vary between kinds of error.
                                    r("Tipo") = 1
                                    r("cTipoValidacion") = 2
                                    r("cIdValidacion") = 0
                                    ' tNombreCampo stays empty even in field-level rows. The field
                                    ' is identified by Columna and DescripcionCampo instead.
                                    r("tNombreCampo") = ""
                                    ' bEsCampo is 0 for row-level problems (column count and
                                    ' quoting) and 1 for field-level problems. That is the only
                                    ' column that tells the two kinds apart besides Columna.
                                    r("bEsCampo") = 0
                                    ' cEntidad, cCodigoEntidad, cTipoEntidad and CodigoEnvio are
                                    ' written as passed in. This method neither looks them up nor
                                    ' checks them.
                                    r("cEntidad") = cEntidad
                                    r("cCodigoEntidad") = cCodigoEntidad
                                    r("cTipoEntidad") = cTipoEntidad
                                    r("CodigoEnvio") = CodigoEnvio
                                    ' Each error row is added and then accepted at once, so every
                                    ' row in dtTablaError ends in the Unchanged state. GetChanges
                                    ' or a RowState filter for Added returns none of them. Rows
                                    ' added before an exception stay in the table even though the
                                    ' method then returns Nothing.
                                    dtTablaError.Rows.Add(r)
                                    dtTablaError.AcceptChanges()

                                    ' nContador starts at 1, so after the nth detailed row it
                                    ' holds n + 1. After row 50 it is 51, the first value that
                                    ' passes the limit test below.
                                    nContador += 1
                                    ' The summary row is added right after the 50th detailed row,
                                    ' only when more failures follow. Exit For then stops
                                    ' this check. With 50 failures the table holds 50 detailed
                                    ' rows; with 200 it holds 50 detailed rows plus the summary.
                                    If nContador > 50 And queryColumnasDiferentes.Count > 50 Then

                                        ' A second NewRow for the summary. r now refers to the new
                                        ' row, and the detailed row for this same failure was
                                        ' already added and stays in the table.
                                        r = dtTablaError.NewRow()

                                        imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                        r("iImagen") = imagen
                                        r("cVersion") = cVersion
                                        r("cArchivo") = cArchivo
                                        r("Entidad") = tSiglaEntidad
                                        r("dFechaCorte") = dFecha
                                        r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                        r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                        r("NombreArchivo") = strNombreArchivo
                                        r("TipoDato") = String.Empty
                                        r("Valor") = String.Empty
                                        ' For row-level checks, the summary keeps the Fila of the
                                        ' 50th reported row. Field-level summaries leave Fila
                                        ' empty.
                                        r("Fila") = (q0.fila).ToString()
                                        r("Columna") = String.Empty
                                        r("DescripcionCampo") = ""
                                        ' The summary quotes q0.separadores, the count found in
                                        ' the 50th failing row, not grupo.NumeroColumnas. With 5
                                        ' expected and 4 found in that row, the text reads
                                        ' "DIFERENTE A: 4 COLUMNA(S)".
                                        r("DescripcionError") = "EN EL ARCHIVO EXISTEN MAS DE '50' REGISTROS QUE TIENEN NUMERO DE COLUMNA(S) DIFERENTE A: " + (q0.separadores).ToString + " COLUMNA(S), LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                        r("Bandera") = bSW
                                        r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                        r("Tipo") = 1
                                        r("cTipoValidacion") = 2
                                        r("cIdValidacion") = 0
                                        r("tNombreCampo") = ""
                                        r("bEsCampo") = 0
                                        r("cEntidad") = cEntidad
                                        r("cCodigoEntidad") = cCodigoEntidad
                                        r("cTipoEntidad") = cTipoEntidad
                                        r("CodigoEnvio") = CodigoEnvio
                                        dtTablaError.Rows.Add(r)
                                        dtTablaError.AcceptChanges()

                                        ' Exit For ends only this check's loop. The quote check
                                        ' and the per-column checks below still run and can add
                                        ' their own rows.
                                        Exit For

                                    End If

                                Next

                            End If

                            ' The quote check runs only when the layout defines an enclosing
                            ' string.
                            If gblbEstaEntreComillas = True Then
                                ' Every result here is reported as a row with a missing or extra
                                ' quote, using the fixed message below.
                                Dim queryEntreComillas As List(Of resultadoColumnas) = (From p In query11 Where chequeo.ComillasDistintas(p) Select p).ToList()

                                ' Quote failures are found independently of column-count failures.
                                ' One line can appear in both lists and receive two error rows,
                                ' one from each check.
                                If queryEntreComillas.Any = True Then
                                    ' The counter restarts, so quote errors get their own 50-row
                                    ' allowance apart from column-count errors.
                                    nContador = 1
                                    ' q1 takes the failing rows in the same rising Fila order as
                                    ' the column-count loop.
                                    For Each q1 In queryEntreComillas

                                        ' gblErrorFormato is cleared here too. A batch whose only
                                        ' problems are quotes still stops the loop before the next
                                        ' batch.
                                        gblErrorFormato = False
                                        bSW = False

                                        Dim r0 As DataRow = dtTablaError.NewRow()

                                        Dim imagen0 As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                        r0("iImagen") = imagen0
                                        r0("cVersion") = cVersion
                                        r0("cArchivo") = cArchivo
                                        r0("Entidad") = tSiglaEntidad
                                        r0("dFechaCorte") = dFecha
                                        r0("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                        r0("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                        r0("NombreArchivo") = strNombreArchivo
                                        r0("TipoDato") = String.Empty
                                        r0("Valor") = String.Empty
                                        r0("Fila") = (q1.fila).ToString()
                                        r0("Columna") = String.Empty
                                        r0("DescripcionCampo") = ""
                                        ' The fixed message names the row but not the expected
                                        ' piece count, which for nCampos = 5 is 11.
                                        r0("DescripcionError") = "EN LA FILA: " + (q1.fila).ToString() + ", FALTA ALGUNA COMILLA O EXISTEN MAS COMILLAS; CADA CAMPO DEBE ESTAR ENTRE COMILLAS O FALTAN COLUMNAS O EXISTEN MAS COLUMNAS."
                                        r0("Bandera") = bSW
                                        r0("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                        r0("Tipo") = 1
                                        r0("cTipoValidacion") = 2
                                        r0("cIdValidacion") = 0
                                        r0("tNombreCampo") = ""
                                        r0("bEsCampo") = 0
                                        r0("cEntidad") = cEntidad
                                        r0("cCodigoEntidad") = cCodigoEntidad
                                        r0("cTipoEntidad") = cTipoEntidad
                                        r0("CodigoEnvio") = CodigoEnvio
                                        dtTablaError.Rows.Add(r0)
                                        dtTablaError.AcceptChanges()

                                        nContador += 1
                                        ' Same limit as the column-count check. With 51 quote
                                        ' failures, rows 1 to 50 are detailed and the summary
                                        ' follows the 50th; the 51st failure is never listed on
                                        ' its own.
                                        If nContador > 50 And queryEntreComillas.Count > 50 Then

                                            ' The summary row is filled from scratch. Nothing is
                                            ' copied from the detailed row that r0 held a moment
                                            ' ago.
                                            r0 = dtTablaError.NewRow()

                                            imagen0 = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r0("iImagen") = imagen0
                                            r0("cVersion") = cVersion
                                            r0("cArchivo") = cArchivo
                                            r0("Entidad") = tSiglaEntidad
                                            r0("dFechaCorte") = dFecha
                                            r0("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r0("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r0("NombreArchivo") = strNombreArchivo
                                            r0("TipoDato") = String.Empty
                                            r0("Valor") = String.Empty
                                            r0("Fila") = (q1.fila).ToString()
                                            r0("Columna") = String.Empty
                                            r0("DescripcionCampo") = ""
                                            ' The quote summary's text quotes neither a count nor
                                            ' a row number. The Fila column still stores the 50th
                                            ' row's number.
                                            r0("DescripcionError") = "EN EL ARCHIVO EXISTEN MAS DE '50' REGISTROS, QUE LES FALTA ALGUNA COMILLA O EXISTEN MAS COMILLAS EN LA COLUMNA, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                            r0("Bandera") = bSW
                                            r0("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r0("Tipo") = 1
                                            r0("cTipoValidacion") = 2
                                            r0("cIdValidacion") = 0
                                            r0("tNombreCampo") = ""
                                            r0("bEsCampo") = 0
                                            r0("cEntidad") = cEntidad
                                            r0("cCodigoEntidad") = cCodigoEntidad
                                            r0("cTipoEntidad") = cTipoEntidad
                                            r0("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r0)
                                            dtTablaError.AcceptChanges()

                                            Exit For

                                        End If

                                    Next

                                End If

                            End If


                            ' se verifica si cumple el formato
                            chequeo.Columna = 0
                            ' The layout rows are processed in the order dtFormatoArchivo holds
                            ' them. For each column, the empty check runs first, then the checks
                            ' for its declared type.
                            For Each d As DataRow In dtFormatoArchivo.Rows

                                ' nOrden is 1-based, as shown in the Columna field of the error
                                ' rows. The value passed on is one less: column 1 gives 0 and
                                ' column 3 gives 2. CShort means nOrden must stay below 32769.
                                chequeo.Columna = CShort(CInt(d("nOrden")) - 1)

                                ' Columns that allow empty values skip this check entirely. Their
                                ' empty fields can still fail the type checks below.
                                If (d("bPermiteVacio") = False) Then

                                    ' Two steps: the first query builds one result per row for
                                    ' this column, and the second keeps only those that fail.
                                    Dim queryEstaVacio As List(Of resultadoCampoVacio) = (From q3 In query11 Where chequeo.TieneColumna(q3) Select chequeo.CampoVacio(q3)).ToList()
                                    ' queryEstaVacio1 keeps only results whose EsValida is False.
                                    ' What counts as empty is decided inside resultadoCampoVacio,
                                    ' not here.
                                    Dim queryEstaVacio1 As List(Of resultadoCampoVacio) = (From p In queryEstaVacio Where Not p.EsValida Select p).ToList()

                                    ' When every present field of the column passes, no row is
                                    ' written and nContador keeps whatever the previous check
                                    ' left. The next check resets it before using it.
                                    If queryEstaVacio1.Any = True Then
                                        ' A fresh count for this column's empty check. Another
                                        ' column can report its own 50 rows.
                                        nContador = 1
                                        ' p carries the generated row number and the raw text
                                        ' found at chequeo.Columna in that row.
                                        For Each p In queryEstaVacio1
                                            gblErrorFormato = False
                                            bSW = False
                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            ' Field-level rows take the data type, column number
                                            ' and description from the layout row d. The offending
                                            ' value comes from the result.
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            ' Valor is the field as taken from arregloSeparador,
                                            ' untrimmed. The decimal and whole-number checks trim
                                            ' it before writing.
                                            r("Valor") = p.Campo.ToString()
                                            r("Fila") = (p.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            ' DescripcionCampo is the layout's description of this
                                            ' column, the same text in every row about it.
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            ' The message names only the row number; the column is
                                            ' reported in Columna.
                                            r("DescripcionError") = "EN LA FILA: " + (p.filaRegistro).ToString() + ", EL CAMPO NO DEBER SER VACIO O NULO."
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            ' 1 marks a field-level error, as in every per-column
                                            ' check below.
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            ' With exactly 50 empty fields in the column,
                                            ' nContador reaches 51 but Count is not above 50. The
                                            ' result is 50 detailed rows and no summary.
                                            If nContador > 50 And queryEstaVacio1.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                ' The summary's Valor is the 50th failing field of
                                                ' this column, the same value already shown in the
                                                ' last detailed row.
                                                r("Valor") = p.Campo.ToString()
                                                ' The column summary stands for many rows, so Fila
                                                ' is left empty. Columna still names the column.
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                ' nOrden appears here as stored, so the user sees
                                                ' the same 1-based number as in Columna.
                                                r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE EL CAMPO ES VACIO O NULO, EL CAMPO NO DEBE SER VACIO O NULO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                ' Ends only this column's empty check. The type
                                                ' checks for the same column still run next.
                                                Exit For

                                            End If

                                        Next
                                    End If

                                End If

                                ' Only the exact values "Text", "Number" and "Date" trigger type
                                ' checks. A column with any other tTipoDato gets only the empty
                                ' check above.
                                If d("tTipoDato") = "Text" Then

                                    ' The type, minimum and maximum are stored in globals as
                                    ' trimmed strings before the queries below are built. The same
                                    ' minimum and maximum are quoted in the summary message.
                                    gblTipoDato = d("tTipoDato").ToString().Trim()
                                    ' ToString and Trim turn the stored limits into text such as
                                    ' "1" and "30", whatever type the layout columns have. That
                                    ' text is what the summary message quotes.
                                    gblValorMinimo = d("nLongitudMin").ToString().Trim()
                                    gblValorMaximo = d("nLongitudMax").ToString().Trim()
                                    ' As with the empty check, the first query builds results for
                                    ' this column and the second keeps those outside the length
                                    ' rules.
                                    Dim q7 = (From q6 In query11 Where chequeo.TieneColumna(q6) Select chequeo.MinMax(q6)).ToList()

                                    ' q8 holds only the failures. Any and Count below read this
                                    ' list, not q7.
                                    Dim q8 = (From rMinMax In q7 Where Not rMinMax.EsValida Select rMinMax).ToList()
                                    If q8.Any = True Then
                                        ' Reset per column and per check. Text failures in column
                                        ' 2 and in column 5 each get up to 50 detailed rows and a
                                        ' summary of their own.
                                        nContador = 1
                                        ' d1 is a resultadoMinMax. Besides Campo and filaRegistro,
                                        ' it carries Mensaje, which becomes the error text below.
                                        For Each d1 In q8


                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Campo.ToString()
                                            r("Fila") = (d1.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            ' This check's message comes from the result itself,
                                            ' unlike the fixed texts of the other checks. It can
                                            ' differ from row to row.
                                            r("DescripcionError") = d1.Mensaje
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            ' With 120 Text failures in one column, 50 detailed
                                            ' rows and one summary are written. The other 70
                                            ' values are not listed anywhere.
                                            If nContador > 50 And q8.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Campo.ToString()
                                                ' Column summary: no single row number applies.
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                ' The summary quotes gblValorMinimo and
                                                ' gblValorMaximo as set above for this column.
                                                r("DescripcionError") = "EL TEXTO DEL CAMPO DEBE SER DIFERENTE DE NULO O VACIO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + (gblValorMinimo).ToString() + " CARACTER(ES) Y VALOR MAXIMO DE: " + (gblValorMaximo).ToString() + " CARACTER(ES). EN LA COLUMNA " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE NO CUMPLEN CON EL FORMATO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                ' Ends the Text check for this column. The next
                                                ' layout row, and with it the next column, follows.
                                                Exit For

                                            End If

                                        Next
                                    End If

                                ElseIf d("tTipoDato") = "Number" Then
                                    ' Number columns also store the decimal count. That count
                                    ' decides below whether the decimal-places check or the
                                    ' whole-number check runs.
                                    gblTipoDato = d("tTipoDato").ToString().Trim()
                                    ' Minimum and maximum are stored as for Text columns, but for
                                    ' a Number column the messages quote them as values rather
                                    ' than character counts.
                                    gblValorMinimo = d("nLongitudMin").ToString().Trim()
                                    gblValorMaximo = d("nLongitudMax").ToString().Trim()
                                    ' The decimal count is compared with 0 further down. A stored
                                    ' 2 takes the decimal-places path, and a stored 0 the
                                    ' whole-number path.
                                    gblCantidadDecimal = d("nCantidadDecimales").ToString().Trim()

                                    ' The numeric check runs first. Its failures are reported with
                                    ' the fixed message below.
                                    Dim q12 = (From q11 In query11 Where chequeo.TieneColumna(q11) Select chequeo.Numero(q11)).ToList()

                                    ' q13 holds the values that failed the numeric test. The range
                                    ' and decimal checks below are built from query11, not from
                                    ' what passed here, so they run on every present value,
                                    ' including these.
                                    Dim q13 = (From rNum In q12 Where Not rNum.EsValida Select rNum).ToList()
                                    If q13.Any = True Then
                                        nContador = 1
                                        For Each d1 In q13

                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            ' Valor is left untrimmed in this check, so a number
                                            ' written with spaces around it shows them.
                                            r("Valor") = d1.Campo.ToString()
                                            r("Fila") = (d1.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            ' A fixed text, with no row number. The row is shown
                                            ' in Fila.
                                            r("DescripcionError") = "EL VALOR DEL CAMPO DEBE SER DE TIPO NUMERICO"
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            ' The limit uses q13.Count, the failures of the
                                            ' numeric test only, not q12.Count, the values present
                                            ' in the column.
                                            If nContador > 50 And q13.Count > 50 Then


                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Campo.ToString()
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                ' Unlike the Text and range summaries, this one
                                                ' quotes only the column number, with no limit.
                                                r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE EL VALOR DEL CAMPO DEBE NO ES DE TIPO NUMERICO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."

                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                ' Ends the numeric check only. The range check just
                                                ' below still runs for the same column.
                                                Exit For


                                            End If

                                        Next
                                    End If

                                    ' The range check uses the same nLongitudMin and nLongitudMax
                                    ' fields as the Text length check. Its messages come from each
                                    ' result.
                                    Dim q9 As List(Of resultadoMinMax) = (From q6 In query11 Where chequeo.TieneColumna(q6) Select chequeo.MinMax(q6)).ToList()
                                    Dim q10 = (From rMinMax In q9 Where Not rMinMax.EsValida Select rMinMax).ToList()

                                    If q10.Any = True Then
                                        nContador = 1
                                        For Each d1 In q10

                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Campo.ToString()
                                            r("Fila") = (d1.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            ' Message supplied by the result, as in the Text
                                            ' check.
                                            r("DescripcionError") = d1.Mensaje
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            If nContador > 50 And q10.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Campo.ToString()
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                ' Unlike the Text summary, the limits are quoted
                                                ' without "CARACTER(ES)". For limits 0 and 999 the
                                                ' text reads "ENTRE EL VALOR MINIMO DE: 0 Y VALOR
                                                ' MAXIMO DE: 999".
                                                r("DescripcionError") = "EL NUMERO DEL CAMPO DEBE SER DIFERENTE DE NULO O VACIO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + (gblValorMinimo).ToString() + " Y VALOR MAXIMO DE: " + (gblValorMaximo).ToString() + ". EN LA COLUMNA " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE NO CUMPLEN CON EL FORMATO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                ' Ends the range check. The decimal or whole-number
                                                ' check still follows for this column.
                                                Exit For

                                            End If

                                        Next
                                    End If

                                    ' With a decimal count above 0, the decimal-places check runs.
                                    ' With 0, the whole-number check in the Else part runs
                                    ' instead, never both.
                                    If gblCantidadDecimal > 0 Then
                                        ' Builds the decimal-places results for this column, then
                                        ' keeps only the failing ones.
                                        Dim q14 = (From q6 In query11 Where chequeo.TieneColumna(q6) Select chequeo.PuntoDecimal(q6)).ToList()
                                        Dim q15 = (From rDec In q14 Where Not rDec.EsValida Select rDec).ToList()

                                        If q15.Any = True Then
                                            nContador = 1
                                            For Each d1 As resultadoPuntoDecimal In q15

                                                gblErrorFormato = False
                                                bSW = False

                                                Dim r As DataRow = dtTablaError.NewRow()

                                                Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                ' Valor is trimmed here, so spaces around the number
                                                ' do not appear in the error row.
                                                r("Valor") = d1.Campo.Trim().ToString()
                                                r("Fila") = (d1.filaRegistro).ToString()
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                r("DescripcionError") = d1.Mensaje
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                nContador += 1
                                                ' A column with 60 decimal-place failures writes 50
                                                ' detailed rows and one summary. The remaining 10
                                                ' are not listed.
                                                If nContador > 50 And q15.Count > 50 Then

                                                    r = dtTablaError.NewRow()

                                                    imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                    r("iImagen") = imagen
                                                    r("cVersion") = cVersion
                                                    r("cArchivo") = cArchivo
                                                    r("Entidad") = tSiglaEntidad
                                                    r("dFechaCorte") = dFecha
                                                    r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                    r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                    r("NombreArchivo") = strNombreArchivo
                                                    r("TipoDato") = d("tTipoDato").ToString()
                                                    ' The summary's Valor is left untrimmed, while the
                                                    ' detailed rows above trim the same field.
                                                    r("Valor") = d1.Campo.ToString()
                                                    r("Fila") = ""
                                                    r("Columna") = d("nOrden").ToString()
                                                    r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                    ' The summary quotes gblCantidadDecimal, the allowed
                                                    ' number of decimal digits for this column.
                                                    r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + ", EL VALOR NUMERICO DEL CAMPO DEBE TENER NECESARIAMENTE LA PARTE ENTERA O EL VALOR NUMERICO DEL CAMPO DEBE TENER: '" + CStr(gblCantidadDecimal) + "' DIGITOS DECIMALES A LO MUHCO, EXISTEN MAS DE '50' REGISTROS EN LA COLUMNA QUE NO CUMPLEN CON LA CONDICION, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                    r("Bandera") = bSW
                                                    r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                    r("Tipo") = 1
                                                    r("cTipoValidacion") = 2
                                                    r("cIdValidacion") = 0
                                                    r("tNombreCampo") = ""
                                                    r("bEsCampo") = 1
                                                    r("cEntidad") = cEntidad
                                                    r("cCodigoEntidad") = cCodigoEntidad
                                                    r("cTipoEntidad") = cTipoEntidad
                                                    r("CodigoEnvio") = CodigoEnvio
                                                    dtTablaError.Rows.Add(r)
                                                    dtTablaError.AcceptChanges()

                                                    ' Ends the decimal check, and with it this Number
                                                    ' column. The loop moves on to the next layout row.
                                                    Exit For

                                                End If

                                            Next
                                        End If

                                    Else
                                        ' Reached only when nCantidadDecimales is 0 or less, so
                                        ' values in this column must be whole numbers.
                                        Dim q16 = (From q6 In query11 Where chequeo.TieneColumna(q6) Select chequeo.NumeroEntero(q6)).ToList()
                                        Dim q17 = (From rEnt In q16 Where Not rEnt.EsValida Select rEnt).ToList()

                                        If q17.Any = True Then
                                            nContador = 0
                                            For Each d1 In q17

                                                gblErrorFormato = False
                                                bSW = False

                                                ' Here the counter is raised before the limit test,
                                                ' not after the row is added. It starts at 0, so
                                                ' failing values 1 to 50 each get their own row and
                                                ' the 51st produces the summary row instead. This
                                                ' check records at most 50 detailed rows plus the
                                                ' summary.
                                                nContador += 1
                                                Dim r As DataRow = dtTablaError.NewRow()

                                                Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                ' When the limit is reached, the row built above is
                                                ' replaced by a fresh one for the summary. A row
                                                ' from NewRow that is never added leaves
                                                ' dtTablaError unchanged, so only the summary is
                                                ' stored for this value.
                                                If nContador > 50 Then


                                                    r = dtTablaError.NewRow()

                                                    imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                    r("iImagen") = imagen
                                                    r("cVersion") = cVersion
                                                    r("cArchivo") = cArchivo
                                                    r("Entidad") = tSiglaEntidad
                                                    r("dFechaCorte") = dFecha
                                                    r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                    r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                    r("NombreArchivo") = strNombreArchivo
                                                    r("TipoDato") = d("tTipoDato").ToString()
                                                    r("Valor") = d1.Campo.ToString()
                                                    r("Fila") = ""
                                                    r("Columna") = d("nOrden").ToString()
                                                    r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                    ' With 51 failures in column 4, values 1 to 50 get
                                                    ' detailed rows and the 51st produces this summary.
                                                    ' Its Valor is that 51st value, untrimmed.
                                                    r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EL VALOR NUMERICO DEL CAMPO DEBE SER UN NUMERO ENTERO, EXISTEN MAS DE '50' REGISTROS EN LA COLUMNA QUE NO SON NUMEROS ENTEROS, LOS MISMOS DEBEN SER CORREGIDOS PARA ENVIAR EL ARCHIVO."
                                                    r("Bandera") = bSW
                                                    r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                    r("Tipo") = 1
                                                    r("cTipoValidacion") = 2
                                                    r("cIdValidacion") = 0
                                                    r("tNombreCampo") = ""
                                                    r("bEsCampo") = 1
                                                    r("cEntidad") = cEntidad
                                                    r("cCodigoEntidad") = cCodigoEntidad
                                                    r("cTipoEntidad") = cTipoEntidad
                                                    r("CodigoEnvio") = CodigoEnvio
                                                    dtTablaError.Rows.Add(r)
                                                    dtTablaError.AcceptChanges()

                                                    ' Exit For comes before the detailed assignments
                                                    ' below, so the value that reached the limit never
                                                    ' gets a row of its own.
                                                    Exit For
                                                End If

                                                ' Reached only while the limit has not been hit: the
                                                ' row from NewRow above is filled with this value's
                                                ' details.
                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Campo.Trim().ToString()
                                                r("Fila") = (d1.filaRegistro).ToString()
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                ' Valor and the message both use the trimmed value,
                                                ' so they match what the user sees.
                                                r("DescripcionError") = "EL VALOR NUMERICO DEBE DEBE SER UN NUMERO ENTERO, EL VALOR ACTUAL: '" + d1.Campo.Trim().ToString() + "' NO ES UN NUMERO ENTERO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                            Next

                                        End If

                                    End If

                                ElseIf d("tTipoDato") = "Date" Then
                                    ' The date format is stored before the queries are built, and
                                    ' the same text is shown in the messages below.
                                    gblFormatoFecha = d("tFormatoFecha").ToString().Trim()

                                    ' As in the other checks, the first query builds results for
                                    ' this column and the second keeps those that do not match the
                                    ' date format.
                                    Dim q18 As List(Of resultadoFechas) = (From q6 In query11 Where chequeo.TieneColumna(q6) Select chequeo.Fecha(q6)).ToList()
                                    Dim q19 = (From rFec In q18 Where Not rFec.EsValida Select rFec).ToList()

                                    ' Count > 0 has the same effect as Any used in the other
                                    ' checks.
                                    If q19.Count > 0 Then
                                        ' Starts at 1, as in the other checks. Only the batch
                                        ' whole-number check above starts at 0.
                                        nContador = 1
                                        For Each d1 In q19

                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            ' For dates, Valor holds the result's Fecha rather
                                            ' than a Campo value.
                                            r("Valor") = d1.Fecha.ToString()
                                            r("Fila") = (d1.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            ' The expected format is quoted from tFormatoFecha,
                                            ' trimmed.
                                            r("DescripcionError") = "LA FECHA NO ES VALIDA Y DEBE ESTAR EN EL SIGUIENTE FORMATO: " + CStr(d("tFormatoFecha").ToString().Trim()) + "."
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            ' With 75 failing dates, the first 50 get detailed
                                            ' rows and then the summary. The last 25 are not
                                            ' listed.
                                            If nContador > 50 And q19.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                ' Valor is the result's Fecha, here that of the 50th
                                                ' failing date.
                                                r("Valor") = d1.Fecha.ToString()
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EL VALOR DEL CAMPO FECHA NO ESTA EN FORMATO REQUERIDO, EXISTEN MAS DE '50' REGISTROS EN LA COLUMNA QUE NO ESTAN DE ACUERDO AL FORMATO DE FECHA, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                ' Ends the date check for this column. Date is the
                                                ' last type branch, so the next layout row follows.
                                                Exit For

                                            End If

                                        Next
                                    End If

                                End If
                            Next


                        End If

                    Next


                    ' Covers the rows after the last full batch. For 120000 rows, the values
                    ' become 100001 and 120000.
                    If (ar > 0) Then
                        ' Reached only when the loop ran every full batch. The loop's early return
                        ' leaves the method before this pass.
                        grupo.FilaDesde = grupo.FilaHasta + 1
                        ' FilaHasta is NumTotal itself. For 120000 rows and IncrementaFila = 0,
                        ' this is Fila 120000, the last row.
                        grupo.FilaHasta = NumTotal

                        ' The final pass filters with grupo directly rather than a batch object.
                        Dim query4 As List(Of DatosASCII) = (From d In dtTabla Where grupo.EstaEnRango(d) Select DatosDeFila(d)).ToList()

                        ' The separator global is reset to the plain separator for this pass, as
                        ' at the start of each batch.
                        gbltSeparador = tSeparador
                        ' The quote flags are set again for this pass, with the same
                        ' Nothing-or-empty rule as in the batches.
                        If (Not (strCampoEscapado Is Nothing)) And (strCampoEscapado <> String.Empty) Then
                            ' The quote flags are set, but on this pass gbltSeparador keeps the
                            ' plain separator. Only the single pass builds the quoted form.
                            gblbEstaEntreComillas = True
                            gbltEstaEntreComillas = strCampoEscapado

                        Else
                            gblbEstaEntreComillas = False
                            gbltEstaEntreComillas = String.Empty
                        End If

                        ' This pass runs only when the final rows exist. Its checks mirror those
                        ' of each batch, with its own counters.
                        If dtTabla.Rows.Count > 0 Then
                            ' The final pass has no lote, so it uses the checker that computes the
                            ' expected quote pieces from grupo.NumeroColumnas itself. nCampos = 5
                            ' again gives 11.
                            Dim chequeo As New RangoDeFilas.ChequeoDeColumnaSinLote
                            chequeo.Rango = grupo
                            ' Built once for the final pass. Every check below reads from this
                            ' list.
                            Dim query2 As List(Of resultadoColumnas) = (From p3 In query4 Select ColumnasDeLinea(p3)).ToList()
                            ' Rows listed here get the column-count message, with the expected
                            ' count from grupo.NumeroColumnas.
                            Dim query3 As List(Of resultadoColumnas) = (From p In query2 Where chequeo.ColumnasDistintas(p) Select p).ToList()

                            If query3.Any = True Then
                                ' nContador restarts, so the final pass gets its own 50-row
                                ' allowance for each check, separate from anything the batches
                                ' reported.
                                nContador = 1
                                For Each q0 In query3

                                    ' Clearing gblErrorFormato here affects no batch, since the
                                    ' batch loop has already finished. The value is left for
                                    ' whatever reads the global after the call.
                                    gblErrorFormato = False
                                    bSW = False


                                    Dim r As DataRow = dtTablaError.NewRow()

                                    Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                    r("iImagen") = imagen
                                    r("cVersion") = cVersion
                                    r("cArchivo") = cArchivo
                                    r("Entidad") = tSiglaEntidad
                                    r("dFechaCorte") = dFecha
                                    r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                    r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                    r("NombreArchivo") = strNombreArchivo
                                    r("TipoDato") = String.Empty
                                    r("Valor") = String.Empty
                                    r("Fila") = (q0.fila).ToString()
                                    r("Columna") = String.Empty
                                    r("DescripcionCampo") = ""
                                    r("DescripcionError") = "EN LA FILA: " + (q0.fila).ToString() + ", EL NUMERO DE COLUMNAS DEBE SER IGUAL A : " + grupo.NumeroColumnas.ToString() + ".  EXISTE(N) " + (q0.separadores).ToString + " COLUMNA(S)."
                                    r("Bandera") = bSW
                                    r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                    r("Tipo") = 1
                                    r("cTipoValidacion") = 2
                                    r("cIdValidacion") = 0
                                    r("tNombreCampo") = ""
                                    r("bEsCampo") = 0
                                    r("cEntidad") = cEntidad
                                    r("cCodigoEntidad") = cCodigoEntidad
                                    r("cTipoEntidad") = cTipoEntidad
                                    r("CodigoEnvio") = CodigoEnvio
                                    dtTablaError.Rows.Add(r)
                                    dtTablaError.AcceptChanges()

                                    nContador += 1
                                    If nContador > 50 And query3.Count > 50 Then

                                        r = dtTablaError.NewRow()

                                        imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                        r("iImagen") = imagen
                                        r("cVersion") = cVersion
                                        r("cArchivo") = cArchivo
                                        r("Entidad") = tSiglaEntidad
                                        r("dFechaCorte") = dFecha
                                        r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                        r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                        r("NombreArchivo") = strNombreArchivo
                                        r("TipoDato") = String.Empty
                                        r("Valor") = String.Empty
                                        r("Fila") = (q0.fila).ToString()
                                        r("Columna") = String.Empty
                                        r("DescripcionCampo") = ""
                                        r("DescripcionError") = "EN EL ARCHIVO EXISTEN MAS DE '50' REGISTROS QUE TIENEN NUMERO DE COLUMNA(S) DIFERENTE A: " + (q0.separadores).ToString + " COLUMNA(S), LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                        r("Bandera") = bSW
                                        r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                        r("Tipo") = 1
                                        r("cTipoValidacion") = 2
                                        r("cIdValidacion") = 0
                                        r("tNombreCampo") = ""
                                        r("bEsCampo") = 0
                                        r("cEntidad") = cEntidad
                                        r("cCodigoEntidad") = cCodigoEntidad
                                        r("cTipoEntidad") = cTipoEntidad
                                        r("CodigoEnvio") = CodigoEnvio
                                        dtTablaError.Rows.Add(r)
                                        dtTablaError.AcceptChanges()

                                        Exit For

                                    End If

                                Next
                            End If

                            ' Quote errors are checked only when an enclosing string is set for
                            ' this file type.
                            If gblbEstaEntreComillas = True Then
                                Dim query5 As List(Of resultadoColumnas) = (From p In query2 Where chequeo.ComillasDistintas(p) Select p).ToList()
                                ' Quote failures of the final rows get the same messages and the
                                ' same 50-row limit as in the batches.
                                If query5.Any = True Then
                                    nContador = 1
                                    For Each q1 In query5

                                        gblErrorFormato = False
                                        bSW = False

                                        Dim r0 As DataRow = dtTablaError.NewRow()

                                        Dim imagen0 As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                        r0("iImagen") = imagen0
                                        r0("cVersion") = cVersion
                                        r0("cArchivo") = cArchivo
                                        r0("Entidad") = tSiglaEntidad
                                        r0("dFechaCorte") = dFecha
                                        r0("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                        r0("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                        r0("NombreArchivo") = strNombreArchivo
                                        r0("TipoDato") = String.Empty
                                        r0("Valor") = String.Empty
                                        r0("Fila") = (q1.fila).ToString()
                                        r0("Columna") = String.Empty
                                        r0("DescripcionCampo") = ""
                                        r0("DescripcionError") = "EN LA FILA: " + (q1.fila).ToString() + ", FALTA ALGUNA COMILLA O EXISTEN MAS COMILLAS; CADA CAMPO DEBE ESTAR ENTRE COMILLAS O FALTAN COLUMNAS O EXISTEN MAS COLUMNAS."
                                        r0("Bandera") = bSW
                                        r0("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                        r0("Tipo") = 1
                                        r0("cTipoValidacion") = 2
                                        r0("cIdValidacion") = 0
                                        r0("tNombreCampo") = ""
                                        r0("bEsCampo") = 0
                                        r0("cEntidad") = cEntidad
                                        r0("cCodigoEntidad") = cCodigoEntidad
                                        r0("cTipoEntidad") = cTipoEntidad
                                        r0("CodigoEnvio") = CodigoEnvio
                                        dtTablaError.Rows.Add(r0)
                                        dtTablaError.AcceptChanges()

                                        nContador += 1
                                        If nContador > 50 And query5.Count > 50 Then

                                            r0 = dtTablaError.NewRow()

                                            imagen0 = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r0("iImagen") = imagen0
                                            r0("cVersion") = cVersion
                                            r0("cArchivo") = cArchivo
                                            r0("Entidad") = tSiglaEntidad
                                            r0("dFechaCorte") = dFecha
                                            r0("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r0("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r0("NombreArchivo") = strNombreArchivo
                                            r0("TipoDato") = String.Empty
                                            r0("Valor") = String.Empty
                                            r0("Fila") = (q1.fila).ToString()
                                            r0("Columna") = String.Empty
                                            r0("DescripcionCampo") = ""
                                            r0("DescripcionError") = "EN EL ARCHIVO EXISTEN MAS DE '50' REGISTROS, QUE LES FALTA ALGUNA COMILLA O EXISTEN MAS COMILLAS EN LA COLUMNA, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                            r0("Bandera") = bSW
                                            r0("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r0("Tipo") = 1
                                            r0("cTipoValidacion") = 2
                                            r0("cIdValidacion") = 0
                                            r0("tNombreCampo") = ""
                                            r0("bEsCampo") = 0
                                            r0("cEntidad") = cEntidad
                                            r0("cCodigoEntidad") = cCodigoEntidad
                                            r0("cTipoEntidad") = cTipoEntidad
                                            r0("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r0)
                                            dtTablaError.AcceptChanges()

                                            Exit For

                                        End If

                                    Next
                                End If
                            End If

                            ' The loop sets this value per column before building that column's
                            ' queries.
                            chequeo.Columna = 0
                            ' The layout loop starts again from the first layout row. Every column
                            ' is checked once more, now over the final rows only.
                            For Each d As DataRow In dtFormatoArchivo.Rows()

                                ' Same conversion as in the batches: nOrden 1 gives 0.
                                chequeo.Columna = CShort(CInt(d("nOrden")) - 1)
                                ' gblPermiteVacio is set before any of this column's queries are
                                ' built.
                                gblPermiteVacio = d("bPermiteVacio")

                                ' Only columns that do not allow empty values are checked for
                                ' empty fields.
                                If (d("bPermiteVacio") = False) Then

                                    ' query16 and query17 are this pass's counterparts of
                                    ' queryEstaVacio and queryEstaVacio1, built from query2
                                    ' instead of query11.
                                    Dim query16 As List(Of resultadoCampoVacio) = (From q3 In query2 Where chequeo.TieneColumna(q3) Select chequeo.CampoVacio(q3)).ToList()
                                    Dim query17 As List(Of resultadoCampoVacio) = (From p In query16 Where Not p.EsValida Select p).ToList()

                                    If query17.Any = True Then
                                        nContador = 1
                                        ' p takes only final-pass failures, all with Fila between
                                        ' grupo.FilaDesde and grupo.FilaHasta, in rising order.
                                        For Each p In query17
                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = p.Campo.ToString()
                                            r("Fila") = (p.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = "EN LA FILA: " + (p.filaRegistro).ToString() + ", EL CAMPO NO DEBER SER VACIO O NULO."
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            If nContador > 50 And query17.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = p.Campo.ToString()
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE EL CAMPO ES VACIO O NULO, EL CAMPO NO DEBE SER VACIO O NULO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                Exit For

                                            End If

                                        Next
                                    End If
                                End If

                                ' The Text checks mirror those of the batches, applied to the
                                ' final rows only.
                                If d("tTipoDato") = "Text" Then
                                    gblTipoDato = d("tTipoDato").ToString()
                                    ' Here the limits are stored as the raw field values, not as
                                    ' trimmed text as in the batches. The summary below converts
                                    ' them with ToString.
                                    gblValorMinimo = d("nLongitudMin")
                                    gblValorMaximo = d("nLongitudMax")

                                    ' MinMax is the same call as in the batches; only the source
                                    ' list, query2, differs.
                                    Dim query5 As List(Of resultadoMinMax) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.MinMax(q6)).ToList()
                                    Dim query6 As List(Of resultadoMinMax) = (From rMinMax In query5 Where Not rMinMax.EsValida Select rMinMax).ToList()

                                    If query6.Any = True Then
                                        nContador = 1
                                        For Each d1 In query6
                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Campo.ToString()
                                            r("Fila") = (d1.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = d1.Mensaje
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            If nContador > 50 And query6.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Campo.ToString()
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                r("DescripcionError") = "EL TEXTO DEL CAMPO DEBE SER DIFERENTE DE NULO O VACIO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + (gblValorMinimo).ToString() + " CARACTER(ES) Y VALOR MAXIMO DE: " + (gblValorMaximo).ToString() + " CARACTER(ES). EN LA COLUMNA " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE NO CUMPLEN CON EL FORMATO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                Exit For

                                            End If

                                        Next
                                    End If

                                ElseIf d("tTipoDato") = "Number" Then
                                    ' Number columns: first the numeric check, then the range
                                    ' check, then the decimal-places check.
                                    gblTipoDato = d("tTipoDato")
                                    ' In this pass gblTipoDato gets the raw field value, without
                                    ' ToString or Trim.
                                    gblValorMinimo = d("nLongitudMin")
                                    gblValorMaximo = d("nLongitudMax")
                                    ' The decimal count is stored with ToString but not trimmed in
                                    ' this pass. The test against 0 further down reads it.
                                    gblCantidadDecimal = d("nCantidadDecimales").ToString()

                                    Dim query5 As List(Of resultadoNumeros) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.Numero(q6)).ToList()

                                    Dim query6 As List(Of resultadoNumeros) = (From rNum In query5 Where Not rNum.EsValida Select rNum).ToList()
                                    If query6.Any = True Then
                                        nContador = 1
                                        For Each d1 In query6
                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Campo.ToString()
                                            r("Fila") = (d1.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = "EL VALOR DEL CAMPO DEBE SER DE TIPO NUMERICO"
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            If nContador > 50 And query6.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Campo.ToString()
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE EL VALOR DEL CAMPO DEBE NO ES DE TIPO NUMERICO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                Exit For

                                            End If

                                        Next
                                    End If

                                    ' Range failures are reported with each result's own message.
                                    Dim query7 As List(Of resultadoMinMax) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.MinMax(q6)).ToList()
                                    Dim query8 As List(Of resultadoMinMax) = (From rMinMax In query7 Where Not rMinMax.EsValida Select rMinMax).ToList()

                                    If query8.Any = True Then
                                        nContador = 1
                                        For Each d1 In query8
                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Campo.ToString()
                                            r("Fila") = (d1.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = d1.Mensaje
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            If nContador > 50 And query8.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Campo.ToString()
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                r("DescripcionError") = "EL NUMERO DEL CAMPO DEBE SER DIFERENTE DE NULO O VACIO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + (gblValorMinimo).ToString() + " Y VALOR MAXIMO DE: " + (gblValorMaximo).ToString() + ". EN LA COLUMNA " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE NO CUMPLEN CON EL FORMATO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                Exit For

                                            End If

                                        Next
                                    End If

                                    ' Decimal places are checked only when the layout allows more
                                    ' than 0 decimals.
                                    If gblCantidadDecimal > 0 Then
                                        ' This If has no Else in the final pass. A column with 0
                                        ' decimals gets no whole-number check over these rows,
                                        ' while the batches and the single pass do run one.
                                        Dim query16 As List(Of resultadoPuntoDecimal) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.PuntoDecimal(q6)).ToList()
                                        Dim query17 As List(Of resultadoPuntoDecimal) = (From rDec In query16 Where Not rDec.EsValida Select rDec).ToList()

                                        If query17.Any = True Then
                                            nContador = 1
                                            For Each d1 As resultadoPuntoDecimal In query17
                                                gblErrorFormato = False
                                                bSW = False

                                                Dim r As DataRow = dtTablaError.NewRow()

                                                Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Campo.Trim().ToString()
                                                r("Fila") = (d1.filaRegistro).ToString()
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                r("DescripcionError") = d1.Mensaje
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                nContador += 1
                                                If nContador > 50 And query17.Count > 50 Then

                                                    r = dtTablaError.NewRow()

                                                    imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                    r("iImagen") = imagen
                                                    r("cVersion") = cVersion
                                                    r("cArchivo") = cArchivo
                                                    r("Entidad") = tSiglaEntidad
                                                    r("dFechaCorte") = dFecha
                                                    r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                    r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                    r("NombreArchivo") = strNombreArchivo
                                                    r("TipoDato") = d("tTipoDato").ToString()
                                                    r("Valor") = d1.Campo.ToString()
                                                    r("Fila") = ""
                                                    r("Columna") = d("nOrden").ToString()
                                                    r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                    r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + ", EL VALOR NUMERICO DEL CAMPO DEBE TENER NECESARIAMENTE LA PARTE ENTERA O EL VALOR NUMERICO DEL CAMPO DEBE TENER: '" + CStr(gblCantidadDecimal) + "' DIGITOS DECIMALES A LO MUHCO, EXISTEN MAS DE '50' REGISTROS EN LA COLUMNA QUE NO CUMPLEN LA CONDICION, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                    r("Bandera") = bSW
                                                    r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                    r("Tipo") = 1
                                                    r("cTipoValidacion") = 2
                                                    r("cIdValidacion") = 0
                                                    r("tNombreCampo") = ""
                                                    r("bEsCampo") = 1
                                                    r("cEntidad") = cEntidad
                                                    r("cCodigoEntidad") = cCodigoEntidad
                                                    r("cTipoEntidad") = cTipoEntidad
                                                    r("CodigoEnvio") = CodigoEnvio
                                                    dtTablaError.Rows.Add(r)
                                                    dtTablaError.AcceptChanges()

                                                    Exit For

                                                End If

                                            Next
                                        End If

                                    End If

                                ElseIf d("tTipoDato") = "Date" Then
                                    ' The date format is stored before this pass's date queries
                                    ' are built.
                                    gblFormatoFecha = d("tFormatoFecha").ToString().Trim()

                                    ' Builds one result per row for this column, then keeps only
                                    ' those failing the date format.
                                    Dim query18 As List(Of resultadoFechas) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.Fecha(q6)).ToList()

                                    ' Rows too short to have this column were dropped by
                                    ' TieneColumna in query18, so they are never reported as bad
                                    ' dates.
                                    Dim query19 As List(Of resultadoFechas) = (From rFec In query18 Where Not rFec.EsValida Select rFec).ToList()

                                    If query19.Any = True Then
                                        nContador = 1
                                        For Each d1 In query19

                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Fecha.ToString()
                                            r("Fila") = (d1.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = "LA FECHA NO ES VALIDA Y DEBE ESTAR EN EL SIGUIENTE FORMATO: " + d("tFormatoFecha").ToString().Trim() + "."
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()


                                            nContador += 1
                                            If nContador > 50 And query19.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Fecha.ToString()
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EL VALOR DEL CAMPO FECHA NO ESTA EN FORMATO REQUERIDO, EXISTEN MAS DE '50' REGISTROS EN LA COLUMNA QUE NO ESTAN DE ACUERDO AL FORMATO DE FECHA, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()


                                                Exit For

                                            End If

                                        Next
                                    End If

                                End If
                            Next

                        End If

                    End If



                Else
                    ' Files of 50000 rows or fewer are read in one query over all rows. The batch
                    ' values in grupo stay at 0.
                    Dim query4 As List(Of DatosASCII) = (From d In dtTabla Select DatosDeFila(d)).ToList()

                    ' The separator global starts as the plain separator. It gains the quote
                    ' characters only when an enclosing string is set.
                    gbltSeparador = tSeparador
                    ' The same Nothing-or-empty test as in the batches. Only this branch also
                    ' builds the quoted form of the separator.
                    If (Not (strCampoEscapado Is Nothing)) And (strCampoEscapado <> String.Empty) Then
                        gblbEstaEntreComillas = True
                        gbltEstaEntreComillas = strCampoEscapado
                        ' With a double quote and ";" the separator global becomes quote,
                        ' semicolon, quote.
                        gbltSeparador = strCampoEscapado + gbltSeparador + strCampoEscapado

                    Else
                        ' Without quotes, gbltSeparador keeps the plain separator assigned just
                        ' above, and the start-and-end check below is skipped.
                        gblbEstaEntreComillas = False
                        gbltEstaEntreComillas = String.Empty

                    End If


                    ' This check of the quote at the start and end of each line is made only in
                    ' this single-pass branch.
                    If (gblbEstaEntreComillas = True) Then
                        ' The first query builds one result per row; the second keeps rows missing
                        ' the quote at the start or end.
                        Dim query5 As List(Of resultadoEmpiezaTerminaCon) = (From rEtc In query4 Select InicioYFinDeLinea(rEtc)).ToList()
                        ' A row passes only when both EmpiezaCon and TerminaCon are True. A line
                        ' quoted at the start but not at the end is still reported.
                        Dim query6 As List(Of resultadoEmpiezaTerminaCon) = (From rEtc In query5 Where Not (rEtc.EmpiezaCon AndAlso rEtc.TerminaCon) Select rEtc).ToList()

                        ' d0 counts detailed rows for this check only. It replaces nContador here.
                        Dim d0 As Integer = 1

                        ' There is no Any test before this loop; with no failures it simply runs
                        ' zero times.
                        For Each d1 In query6

                            gblErrorFormato = False
                            bSW = False

                            ' The row is created before the limit test because both branches fill
                            ' this same row: the summary branch when d0 is past 50, the detailed
                            ' branch otherwise.
                            Dim r As DataRow = dtTablaError.NewRow()

                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")


                            ' The limit is tested before the row is filled, and d0 is raised only
                            ' after a row is added. Failing rows 1 to 50 each get a detailed row.
                            ' The 51st gets the summary instead and ends the loop, so the summary
                            ' appears only when at least 51 rows fail this check.
                            If d0 > 50 Then


                                ' The summary row carries the Fila of the first row past the
                                ' limit.
                                r("iImagen") = imagen
                                r("cVersion") = cVersion
                                r("cArchivo") = cArchivo
                                r("Entidad") = tSiglaEntidad
                                r("dFechaCorte") = dFecha
                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                r("NombreArchivo") = strNombreArchivo
                                r("TipoDato") = String.Empty
                                r("Valor") = String.Empty
                                r("Fila") = (d1.fila).ToString()
                                r("Columna") = String.Empty
                                r("DescripcionCampo") = ""
                                ' The message quotes the enclosing string itself, so the user sees
                                ' which character is expected.
                                r("DescripcionError") = "EN EL ARCHIVO EXISTEN MAS DE '50' REGISTROS, QUE FALTA ALGUNA COMILLA (" + gbltEstaEntreComillas.ToString + ") AL PRINCIPIO O AL FINAL EN ALGUNAS O TODAS LAS FILAS."
                                r("Bandera") = bSW
                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                r("Tipo") = 1
                                r("cTipoValidacion") = 2
                                r("cIdValidacion") = 0
                                r("tNombreCampo") = ""
                                r("bEsCampo") = 0
                                r("cEntidad") = cEntidad
                                r("cCodigoEntidad") = cCodigoEntidad
                                r("cTipoEntidad") = cTipoEntidad
                                r("CodigoEnvio") = CodigoEnvio
                                dtTablaError.Rows.Add(r)
                                dtTablaError.AcceptChanges()
                                ' Ends only the start and end check. The column-count and
                                ' per-column checks below still run.
                                Exit For


                            End If

                            ' Reached for rows 1 to 50: one detailed row per line that lacks the
                            ' quote at its start or end.
                            r("iImagen") = imagen
                            r("cVersion") = cVersion
                            r("cArchivo") = cArchivo
                            r("Entidad") = tSiglaEntidad
                            r("dFechaCorte") = dFecha
                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                            r("NombreArchivo") = strNombreArchivo
                            r("TipoDato") = String.Empty
                            r("Valor") = String.Empty
                            r("Fila") = (d1.fila).ToString()
                            r("Columna") = String.Empty
                            r("DescripcionCampo") = ""
                            ' With a double quote as the enclosing string and a failing line at
                            ' Fila 7, the text reads: EN LA FILA: 7 FALTA ALGUNA COMILLA (") AL
                            ' PRINCIPIO O AL FINAL DE LA FILA.
                            r("DescripcionError") = "EN LA FILA: " + (d1.fila).ToString() + " FALTA ALGUNA COMILLA (" + gbltEstaEntreComillas.ToString + ") AL PRINCIPIO O AL FINAL DE LA FILA."
                            r("Bandera") = bSW
                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                            r("Tipo") = 1
                            r("cTipoValidacion") = 2
                            r("cIdValidacion") = 0
                            r("tNombreCampo") = ""
                            r("bEsCampo") = 0
                            r("cEntidad") = cEntidad
                            r("cCodigoEntidad") = cCodigoEntidad
                            r("cTipoEntidad") = cTipoEntidad
                            r("CodigoEnvio") = CodigoEnvio
                            dtTablaError.Rows.Add(r)
                            dtTablaError.AcceptChanges()

                            ' d0 is raised only after a row is added, so the next line is compared
                            ' with the updated count.
                            d0 += 1

                        Next
                    End If

                    ' An empty file skips every check below. No error row is written, and bSW
                    ' stays True.
                    If dtTabla.Rows.Count > 0 Then
                        ' The single-pass branch uses its own object and query set, fed from
                        ' grupo.
                        Dim chequeo As New RangoDeFilas.ChequeoDeColumnaSinLote
                        ' grupo's bounds are still 0 here. This checker reads only NumeroColumnas
                        ' from its Rango, so the bounds play no part on this branch.
                        chequeo.Rango = grupo
                        ' Built once. Every check below reads from this list rather than from
                        ' dtTabla.
                        Dim query2 As List(Of resultadoColumnas) = (From p3 In query4 Select ColumnasDeLinea(p3)).ToList()
                        ' Rows listed here get the column-count message, with the expected count
                        ' from grupo.NumeroColumnas.
                        Dim query3 As List(Of resultadoColumnas) = (From p In query2 Where chequeo.ColumnasDistintas(p) Select p).ToList()

                        If query3.Any = True Then
                            ' nContador starts fresh for each check, as in the batches. Only the
                            ' start-and-end check above keeps its own counter, d0.
                            nContador = 1
                            For Each q0 In query3

                                ' This path has no batch loop, so clearing gblErrorFormato stops
                                ' nothing here. The value is left for whatever reads the global
                                ' after the call.
                                gblErrorFormato = False
                                bSW = False


                                Dim r As DataRow = dtTablaError.NewRow()

                                Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                r("iImagen") = imagen
                                r("cVersion") = cVersion
                                r("cArchivo") = cArchivo
                                r("Entidad") = tSiglaEntidad
                                r("dFechaCorte") = dFecha
                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                r("NombreArchivo") = strNombreArchivo
                                r("TipoDato") = String.Empty
                                r("Valor") = String.Empty
                                r("Fila") = (q0.fila).ToString()
                                r("Columna") = String.Empty
                                r("DescripcionCampo") = ""
                                r("DescripcionError") = "EN LA FILA: " + (q0.fila).ToString() + ", EL NUMERO DE COLUMNAS DEBE SER IGUAL A : " + grupo.NumeroColumnas.ToString() + ".  EXISTE(N) " + (q0.separadores).ToString + " COLUMNA(S)."
                                r("Bandera") = bSW
                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                r("Tipo") = 1
                                r("cTipoValidacion") = 2
                                r("cIdValidacion") = 0
                                r("tNombreCampo") = ""
                                r("bEsCampo") = 0
                                r("cEntidad") = cEntidad
                                r("cCodigoEntidad") = cCodigoEntidad
                                r("cTipoEntidad") = cTipoEntidad
                                r("CodigoEnvio") = CodigoEnvio
                                dtTablaError.Rows.Add(r)
                                dtTablaError.AcceptChanges()

                                nContador += 1
                                If nContador > 50 And query3.Count > 50 Then

                                    r = dtTablaError.NewRow()

                                    imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                    r("iImagen") = imagen
                                    r("cVersion") = cVersion
                                    r("cArchivo") = cArchivo
                                    r("Entidad") = tSiglaEntidad
                                    r("dFechaCorte") = dFecha
                                    r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                    r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                    r("NombreArchivo") = strNombreArchivo
                                    r("TipoDato") = String.Empty
                                    r("Valor") = String.Empty
                                    r("Fila") = (q0.fila).ToString()
                                    r("Columna") = String.Empty
                                    r("DescripcionCampo") = ""
                                    r("DescripcionError") = "EN EL ARCHIVO EXISTEN MAS DE '50' REGISTROS QUE TIENEN NUMERO DE COLUMNA(S) DIFERENTE A: " + (q0.separadores).ToString + " COLUMNA(S), LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                    r("Bandera") = bSW
                                    r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                    r("Tipo") = 1
                                    r("cTipoValidacion") = 2
                                    r("cIdValidacion") = 0
                                    r("tNombreCampo") = ""
                                    r("bEsCampo") = 0
                                    r("cEntidad") = cEntidad
                                    r("cCodigoEntidad") = cCodigoEntidad
                                    r("cTipoEntidad") = cTipoEntidad
                                    r("CodigoEnvio") = CodigoEnvio
                                    dtTablaError.Rows.Add(r)
                                    dtTablaError.AcceptChanges()

                                    Exit For

                                End If

                            Next
                        End If

                        ' Quote errors are checked only when an enclosing string is set for this
                        ' file type.
                        If gblbEstaEntreComillas = True Then
                            ' A line that failed the start-and-end check can also fail this count.
                            ' It may then be reported once by each check.
                            Dim query5 As List(Of resultadoColumnas) = (From p In query2 Where chequeo.ComillasDistintas(p) Select p).ToList()
                            If query5.Any = True Then
                                nContador = 1
                                For Each q1 In query5

                                    gblErrorFormato = False
                                    bSW = False

                                    Dim r0 As DataRow = dtTablaError.NewRow()

                                    Dim imagen0 As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                    r0("iImagen") = imagen0
                                    r0("cVersion") = cVersion
                                    r0("cArchivo") = cArchivo
                                    r0("Entidad") = tSiglaEntidad
                                    r0("dFechaCorte") = dFecha
                                    r0("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                    r0("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                    r0("NombreArchivo") = strNombreArchivo
                                    r0("TipoDato") = String.Empty
                                    r0("Valor") = String.Empty
                                    r0("Fila") = (q1.fila).ToString()
                                    r0("Columna") = String.Empty
                                    r0("DescripcionCampo") = ""
                                    r0("DescripcionError") = "EN LA FILA: " + (q1.fila).ToString() + ", FALTA ALGUNA COMILLA O EXISTEN MAS COMILLAS; CADA CAMPO DEBE ESTAR ENTRE COMILLAS O FALTAN COLUMNAS O EXISTEN MAS COLUMNAS."
                                    r0("Bandera") = bSW
                                    r0("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                    r0("Tipo") = 1
                                    r0("cTipoValidacion") = 2
                                    r0("cIdValidacion") = 0
                                    r0("tNombreCampo") = ""
                                    r0("bEsCampo") = 0
                                    r0("cEntidad") = cEntidad
                                    r0("cCodigoEntidad") = cCodigoEntidad
                                    r0("cTipoEntidad") = cTipoEntidad
                                    r0("CodigoEnvio") = CodigoEnvio
                                    dtTablaError.Rows.Add(r0)
                                    dtTablaError.AcceptChanges()

                                    nContador += 1
                                    If nContador > 50 And query5.Count > 50 Then

                                        r0 = dtTablaError.NewRow()

                                        imagen0 = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                        r0("iImagen") = imagen0
                                        r0("cVersion") = cVersion
                                        r0("cArchivo") = cArchivo
                                        r0("Entidad") = tSiglaEntidad
                                        r0("dFechaCorte") = dFecha
                                        r0("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                        r0("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                        r0("NombreArchivo") = strNombreArchivo
                                        r0("TipoDato") = String.Empty
                                        r0("Valor") = String.Empty
                                        r0("Fila") = (q1.fila).ToString()
                                        r0("Columna") = String.Empty
                                        r0("DescripcionCampo") = ""
                                        r0("DescripcionError") = "EN EL ARCHIVO EXISTEN MAS DE '50' REGISTROS, QUE LES FALTA ALGUNA COMILLA O EXISTEN MAS COMILLAS EN LA COLUMNA, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                        r0("Bandera") = bSW
                                        r0("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                        r0("Tipo") = 1
                                        r0("cTipoValidacion") = 2
                                        r0("cIdValidacion") = 0
                                        r0("tNombreCampo") = ""
                                        r0("bEsCampo") = 0
                                        r0("cEntidad") = cEntidad
                                        r0("cCodigoEntidad") = cCodigoEntidad
                                        r0("cTipoEntidad") = cTipoEntidad
                                        r0("CodigoEnvio") = CodigoEnvio
                                        dtTablaError.Rows.Add(r0)
                                        dtTablaError.AcceptChanges()

                                        Exit For

                                    End If

                                Next
                            End If
                        End If

                        ' Each layout row sets this value to its own column before its queries are
                        ' built.
                        chequeo.Columna = 0
                        ' The same per-column loop as in the batches, now over every row of the
                        ' file at once.
                        For Each d As DataRow In dtFormatoArchivo.Rows()

                            ' nOrden 1 gives 0, nOrden 4 gives 3.
                            chequeo.Columna = CShort(CInt(d("nOrden")) - 1)
                            ' gblPermiteVacio is set for every column, including those that allow
                            ' empty values, before any of its queries run.
                            gblPermiteVacio = d("bPermiteVacio")

                            ' Columns that allow empty values skip straight to their type checks.
                            If (d("bPermiteVacio") = False) Then

                                ' Built from query2, which here covers the whole file, so the
                                ' empty check sees every row in one list.
                                Dim query16 As List(Of resultadoCampoVacio) = (From q3 In query2 Where chequeo.TieneColumna(q3) Select chequeo.CampoVacio(q3)).ToList()
                                Dim query17 As List(Of resultadoCampoVacio) = (From p In query16 Where Not p.EsValida Select p).ToList()

                                If query17.Any = True Then
                                    nContador = 1
                                    For Each p In query17
                                        gblErrorFormato = False
                                        bSW = False

                                        Dim r As DataRow = dtTablaError.NewRow()

                                        Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                        r("iImagen") = imagen
                                        r("cVersion") = cVersion
                                        r("cArchivo") = cArchivo
                                        r("Entidad") = tSiglaEntidad
                                        r("dFechaCorte") = dFecha
                                        r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                        r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                        r("NombreArchivo") = strNombreArchivo
                                        r("TipoDato") = d("tTipoDato").ToString()
                                        r("Valor") = p.Campo.ToString()
                                        r("Fila") = (p.filaRegistro).ToString()
                                        r("Columna") = d("nOrden").ToString()
                                        r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                        r("DescripcionError") = "EN LA FILA: " + (p.filaRegistro).ToString() + ", EL CAMPO NO DEBER SER VACIO O NULO."
                                        r("Bandera") = bSW
                                        r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                        r("Tipo") = 1
                                        r("cTipoValidacion") = 2
                                        r("cIdValidacion") = 0
                                        r("tNombreCampo") = ""
                                        r("bEsCampo") = 1
                                        r("cEntidad") = cEntidad
                                        r("cCodigoEntidad") = cCodigoEntidad
                                        r("cTipoEntidad") = cTipoEntidad
                                        r("CodigoEnvio") = CodigoEnvio
                                        dtTablaError.Rows.Add(r)
                                        dtTablaError.AcceptChanges()

                                        nContador += 1
                                        If nContador > 50 And query17.Count > 50 Then

                                            r = dtTablaError.NewRow()

                                            imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = p.Campo.ToString()
                                            r("Fila") = ""
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE EL CAMPO ES VACIO O NULO, EL CAMPO NO DEBE SER VACIO O NULO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            Exit For

                                        End If

                                    Next
                                End If
                            End If

                            ' The type, minimum and maximum are stored as trimmed strings before
                            ' this column's Text queries are built.
                            If d("tTipoDato") = "Text" Then
                                gblTipoDato = d("tTipoDato").ToString().Trim()
                                gblValorMinimo = d("nLongitudMin").ToString().Trim()
                                gblValorMaximo = d("nLongitudMax").ToString().Trim()

                                Dim query5 As List(Of resultadoMinMax) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.MinMax(q6)).ToList()
                                Dim query6 As List(Of resultadoMinMax) = (From rMinMax In query5 Where Not rMinMax.EsValida Select rMinMax).ToList()

                                If query6.Any = True Then
                                    nContador = 1
                                    For Each d1 In query6
                                        gblErrorFormato = False
                                        bSW = False

                                        Dim r As DataRow = dtTablaError.NewRow()

                                        Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                        r("iImagen") = imagen
                                        r("cVersion") = cVersion
                                        r("cArchivo") = cArchivo
                                        r("Entidad") = tSiglaEntidad
                                        r("dFechaCorte") = dFecha
                                        r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                        r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                        r("NombreArchivo") = strNombreArchivo
                                        r("TipoDato") = d("tTipoDato").ToString()
                                        r("Valor") = d1.Campo.ToString()
                                        r("Fila") = (d1.filaRegistro).ToString()
                                        r("Columna") = d("nOrden").ToString()
                                        r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                        r("DescripcionError") = d1.Mensaje
                                        r("Bandera") = bSW
                                        r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                        r("Tipo") = 1
                                        r("cTipoValidacion") = 2
                                        r("cIdValidacion") = 0
                                        r("tNombreCampo") = ""
                                        r("bEsCampo") = 1
                                        r("cEntidad") = cEntidad
                                        r("cCodigoEntidad") = cCodigoEntidad
                                        r("cTipoEntidad") = cTipoEntidad
                                        r("CodigoEnvio") = CodigoEnvio
                                        dtTablaError.Rows.Add(r)
                                        dtTablaError.AcceptChanges()

                                        nContador += 1
                                        If nContador > 50 And query6.Count > 50 Then

                                            r = dtTablaError.NewRow()

                                            imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Campo.ToString()
                                            r("Fila") = ""
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = "EL TEXTO DEL CAMPO DEBE SER DIFERENTE DE NULO O VACIO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + (gblValorMinimo).ToString() + " CARACTER(ES) Y VALOR MAXIMO DE: " + (gblValorMaximo).ToString() + " CARACTER(ES). EN LA COLUMNA " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE NO CUMPLEN CON EL FORMATO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            Exit For

                                        End If

                                    Next
                                End If

                            ElseIf d("tTipoDato") = "Number" Then
                                ' The type, limits and decimal count are stored as trimmed strings
                                ' before this column's Number queries are built.
                                gblTipoDato = d("tTipoDato").ToString().Trim()
                                gblValorMinimo = d("nLongitudMin").ToString().Trim()
                                gblValorMaximo = d("nLongitudMax").ToString().Trim()
                                gblCantidadDecimal = d("nCantidadDecimales").ToString().Trim()

                                ' As in the batches, the numeric check, the range check and the
                                ' decimal or whole-number check each run on every present value of
                                ' the column. One value can therefore appear under several checks.
                                Dim query5 As List(Of resultadoNumeros) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.Numero(q6)).ToList()

                                Dim query6 As List(Of resultadoNumeros) = (From rNum In query5 Where Not rNum.EsValida Select rNum).ToList()
                                If query6.Any = True Then
                                    nContador = 1
                                    For Each d1 In query6
                                        gblErrorFormato = False
                                        bSW = False

                                        Dim r As DataRow = dtTablaError.NewRow()

                                        Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                        r("iImagen") = imagen
                                        r("cVersion") = cVersion
                                        r("cArchivo") = cArchivo
                                        r("Entidad") = tSiglaEntidad
                                        r("dFechaCorte") = dFecha
                                        r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                        r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                        r("NombreArchivo") = strNombreArchivo
                                        r("TipoDato") = d("tTipoDato").ToString()
                                        r("Valor") = d1.Campo.ToString()
                                        r("Fila") = (d1.filaRegistro).ToString()
                                        r("Columna") = d("nOrden").ToString()
                                        r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                        r("DescripcionError") = "EL VALOR DEL CAMPO DEBE SER DE TIPO NUMERICO"
                                        r("Bandera") = bSW
                                        r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                        r("Tipo") = 1
                                        r("cTipoValidacion") = 2
                                        r("cIdValidacion") = 0
                                        r("tNombreCampo") = ""
                                        r("bEsCampo") = 1
                                        r("cEntidad") = cEntidad
                                        r("cCodigoEntidad") = cCodigoEntidad
                                        r("cTipoEntidad") = cTipoEntidad
                                        r("CodigoEnvio") = CodigoEnvio
                                        dtTablaError.Rows.Add(r)
                                        dtTablaError.AcceptChanges()

                                        nContador += 1
                                        If nContador > 50 And query6.Count > 50 Then

                                            r = dtTablaError.NewRow()

                                            imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Campo.ToString()
                                            r("Fila") = ""
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE EL VALOR DEL CAMPO DEBE NO ES DE TIPO NUMERICO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            Exit For

                                        End If

                                    Next
                                End If

                                ' The range check also sees values that failed the numeric test
                                ' just above. A non-numeric value can get a row from each.
                                Dim query7 As List(Of resultadoMinMax) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.MinMax(q6)).ToList()
                                Dim query8 As List(Of resultadoMinMax) = (From rMinMax In query7 Where Not rMinMax.EsValida Select rMinMax).ToList()

                                If query8.Any = True Then
                                    nContador = 1
                                    For Each d1 In query8
                                        gblErrorFormato = False
                                        bSW = False

                                        Dim r As DataRow = dtTablaError.NewRow()

                                        Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                        r("iImagen") = imagen
                                        r("cVersion") = cVersion
                                        r("cArchivo") = cArchivo
                                        r("Entidad") = tSiglaEntidad
                                        r("dFechaCorte") = dFecha
                                        r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                        r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                        r("NombreArchivo") = strNombreArchivo
                                        r("TipoDato") = d("tTipoDato").ToString()
                                        r("Valor") = d1.Campo.ToString()
                                        r("Fila") = (d1.filaRegistro).ToString()
                                        r("Columna") = d("nOrden").ToString()
                                        r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                        r("DescripcionError") = d1.Mensaje
                                        r("Bandera") = bSW
                                        r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                        r("Tipo") = 1
                                        r("cTipoValidacion") = 2
                                        r("cIdValidacion") = 0
                                        r("tNombreCampo") = ""
                                        r("bEsCampo") = 1
                                        r("cEntidad") = cEntidad
                                        r("cCodigoEntidad") = cCodigoEntidad
                                        r("cTipoEntidad") = cTipoEntidad
                                        r("CodigoEnvio") = CodigoEnvio
                                        dtTablaError.Rows.Add(r)
                                        dtTablaError.AcceptChanges()

                                        nContador += 1
                                        If nContador > 50 And query8.Count > 50 Then

                                            r = dtTablaError.NewRow()

                                            imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Campo.ToString()
                                            r("Fila") = ""
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = "EL NUMERO DEL CAMPO DEBE SER DIFERENTE DE NULO O VACIO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + (gblValorMinimo).ToString() + " Y VALOR MAXIMO DE: " + (gblValorMaximo).ToString() + ". EN LA COLUMNA " + (d("nOrden").ToString()) + " EXISTEN MAS DE '50' REGISTROS QUE NO CUMPLEN CON EL FORMATO, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            Exit For

                                        End If

                                    Next
                                End If

                                ' Above 0 decimals, the decimal-places check runs. Otherwise the
                                ' whole-number check in the Else part runs.
                                If gblCantidadDecimal > 0 Then
                                    Dim query16 As List(Of resultadoPuntoDecimal) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.PuntoDecimal(q6)).ToList()
                                    Dim query17 As List(Of resultadoPuntoDecimal) = (From rDec In query16 Where Not rDec.EsValida Select rDec).ToList()

                                    If query17.Any = True Then
                                        nContador = 1
                                        For Each d1 As resultadoPuntoDecimal In query17
                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Campo.Trim().ToString()
                                            r("Fila") = (d1.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = d1.Mensaje
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            If nContador > 50 And query17.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Campo.ToString()
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + ", EL VALOR NUMERICO DEL CAMPO DEBE TENER NECESARIAMENTE LA PARTE ENTERA O EL VALOR NUMERICO DEL CAMPO DEBE TENER: '" + CStr(gblCantidadDecimal) + "' DIGITOS DECIMALES A LO MUHCO, EXISTEN MAS DE '50' REGISTROS EN LA COLUMNA QUE NO CUMPLEN LA CONDICION, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                Exit For

                                            End If

                                        Next
                                    End If


                                Else
                                    ' Reached when nCantidadDecimales is 0 or less. Every value in
                                    ' the column must be a whole number.
                                    Dim query16 As List(Of resultadoNumeroEntero) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.NumeroEntero(q6)).ToList()
                                    Dim query17 As List(Of resultadoNumeroEntero) = (From rEnt In query16 Where Not rEnt.EsValida Select rEnt).ToList()

                                    If query17.Any = True Then
                                        ' This whole-number check counts from 1 after each add,
                                        ' like the other checks. The batch version instead starts
                                        ' at 0 and counts before the test.
                                        nContador = 1
                                        For Each d1 In query17
                                            gblErrorFormato = False
                                            bSW = False

                                            Dim r As DataRow = dtTablaError.NewRow()

                                            Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Campo.Trim().ToString()
                                            r("Fila") = (d1.filaRegistro).ToString()
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            ' The message quotes both gblCantidadDecimal and the
                                            ' trimmed value that failed.
                                            r("DescripcionError") = "EL VALOR NUMERICO DEBE TENER: '" + CStr(gblCantidadDecimal) + "' DIGITOS DECIMALES, EL VALOR ACTUAL: '" + d1.Campo.Trim().ToString() + "' NO ES UN NUMERO ENTERO VALIDO."
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()

                                            nContador += 1
                                            If nContador > 50 And query17.Count > 50 Then

                                                r = dtTablaError.NewRow()

                                                imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                                r("iImagen") = imagen
                                                r("cVersion") = cVersion
                                                r("cArchivo") = cArchivo
                                                r("Entidad") = tSiglaEntidad
                                                r("dFechaCorte") = dFecha
                                                r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                                r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                                r("NombreArchivo") = strNombreArchivo
                                                r("TipoDato") = d("tTipoDato").ToString()
                                                r("Valor") = d1.Campo.ToString()
                                                r("Fila") = ""
                                                r("Columna") = d("nOrden").ToString()
                                                r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                                ' The summary quotes gblCantidadDecimal, which on
                                                ' this branch is 0 or less. A stored 0 reads "DEBE
                                                ' TENER: '0' DIGITOS DECIMALES".
                                                r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EL VALOR NUMERICO DEL CAMPO DEBE TENER: '" + CStr(gblCantidadDecimal) + "' DIGITOS DECIMALES A LO MUHCO, EXISTEN MAS DE '50' REGISTROS EN LA COLUMNA, DONDE EL VALOR DE LA COLUMNAS NO ES UN ENTERO VALIDO."

                                                r("Bandera") = bSW
                                                r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                                r("Tipo") = 1
                                                r("cTipoValidacion") = 2
                                                r("cIdValidacion") = 0
                                                r("tNombreCampo") = ""
                                                r("bEsCampo") = 1
                                                r("cEntidad") = cEntidad
                                                r("cCodigoEntidad") = cCodigoEntidad
                                                r("cTipoEntidad") = cTipoEntidad
                                                r("CodigoEnvio") = CodigoEnvio
                                                dtTablaError.Rows.Add(r)
                                                dtTablaError.AcceptChanges()

                                                Exit For


                                            End If

                                        Next
                                    End If

                                End If

                            ElseIf d("tTipoDato") = "Date" Then
                                ' The date format is stored before this column's date queries are
                                ' built.
                                gblFormatoFecha = d("tFormatoFecha").ToString().Trim()

                                Dim query18 As List(Of resultadoFechas) = (From q6 In query2 Where chequeo.TieneColumna(q6) Select chequeo.Fecha(q6)).ToList()

                                Dim query19 As List(Of resultadoFechas) = (From rFec In query18 Where Not rFec.EsValida Select rFec).ToList()

                                If query19.Any = True Then
                                    nContador = 1
                                    For Each d1 In query19

                                        gblErrorFormato = False
                                        bSW = False

                                        Dim r As DataRow = dtTablaError.NewRow()

                                        Dim imagen As Byte() = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                        r("iImagen") = imagen
                                        r("cVersion") = cVersion
                                        r("cArchivo") = cArchivo
                                        r("Entidad") = tSiglaEntidad
                                        r("dFechaCorte") = dFecha
                                        r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                        r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                        r("NombreArchivo") = strNombreArchivo
                                        r("TipoDato") = d("tTipoDato").ToString()
                                        r("Valor") = d1.Fecha.ToString()
                                        r("Fila") = (d1.filaRegistro).ToString()
                                        r("Columna") = d("nOrden").ToString()
                                        r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                        r("DescripcionError") = "LA FECHA NO ES VALIDA Y DEBE ESTAR EN EL SIGUIENTE FORMATO: " + CStr(d("tFormatoFecha").ToString().Trim()) + "."
                                        r("Bandera") = bSW
                                        r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                        r("Tipo") = 1
                                        r("cTipoValidacion") = 2
                                        r("cIdValidacion") = 0
                                        r("tNombreCampo") = ""
                                        r("bEsCampo") = 1
                                        r("cEntidad") = cEntidad
                                        r("cCodigoEntidad") = cCodigoEntidad
                                        r("cTipoEntidad") = cTipoEntidad
                                        r("CodigoEnvio") = CodigoEnvio
                                        dtTablaError.Rows.Add(r)
                                        dtTablaError.AcceptChanges()

                                        nContador += 1
                                        If nContador > 50 And query19.Count > 50 Then

                                            r = dtTablaError.NewRow()

                                            imagen = ReadBinaryFile(strRutaProyectoGlobal + "\imagenes\Error.ico")

                                            r("iImagen") = imagen
                                            r("cVersion") = cVersion
                                            r("cArchivo") = cArchivo
                                            r("Entidad") = tSiglaEntidad
                                            r("dFechaCorte") = dFecha
                                            r("NombreTabla") = dtDetalle(0).Item("tTablaDeDatos").ToString()
                                            r("DescripcionTabla") = dtDetalle(0).Item("tArchivo").ToString()
                                            r("NombreArchivo") = strNombreArchivo
                                            r("TipoDato") = d("tTipoDato").ToString()
                                            r("Valor") = d1.Fecha.ToString()
                                            r("Fila") = ""
                                            r("Columna") = d("nOrden").ToString()
                                            r("DescripcionCampo") = d("tDescripcionCampo").ToString()
                                            r("DescripcionError") = "EN LA COLUMNA: " + (d("nOrden").ToString()) + " EL VALOR DEL CAMPO FECHA NO ESTA EN FORMATO REQUERIDO, EXISTEN MAS DE '50' REGISTROS EN LA COLUMNA QUE NO ESTAN DE ACUERDO AL FORMATO DE FECHA, LOS MISMOS DEBEN SER CORREJIDOS PARA ENVIAR EL ARCHIVO."
                                            r("Bandera") = bSW
                                            r("Advertencia") = "CORRIJA EL ERROR EN EL ARCHIVO."
                                            r("Tipo") = 1
                                            r("cTipoValidacion") = 2
                                            r("cIdValidacion") = 0
                                            r("tNombreCampo") = ""
                                            r("bEsCampo") = 1
                                            r("cEntidad") = cEntidad
                                            r("cCodigoEntidad") = cCodigoEntidad
                                            r("cTipoEntidad") = cTipoEntidad
                                            r("CodigoEnvio") = CodigoEnvio
                                            dtTablaError.Rows.Add(r)
                                            dtTablaError.AcceptChanges()


                                            Exit For

                                        End If

                                    Next
                                End If

                            End If
                        Next

                    End If


                End If

            Else
                SetLocaleInfo(1024, 14, tLocaleDecimal)
                SetLocaleInfo(1024, 22, tLocaleMiles)
                Return Nothing
            End If

        Catch ex As Exception
            ' Each separator is restored only if it was read. An error in the layout queries,
            ' before either read, leaves the user's settings untouched.
            If tLocaleDecimal IsNot Nothing Then SetLocaleInfo(1024, 14, tLocaleDecimal)
            ' If the error came after the merge, the saved values were already written back once,
            ' and writing them again changes nothing.
            If tLocaleMiles IsNot Nothing Then SetLocaleInfo(1024, 22, tLocaleMiles)
            ' Any exception ends the whole check. Its message is kept in pDescripcionError, and
            ' the caller receives Nothing instead of a table. Error rows already added to
            ' dtTablaError are not removed.
            pDescripcionError = ex.Message
            Return Nothing
        End Try

        ' bSW is False once any error row has been written, and True otherwise.
        bBandera = bSW
        ' The caller receives the table as read from the file. The Fila numbering and the merged
        ' copy in dtTabla are not returned.
        Return m
    End Function




#End Region

End Class
