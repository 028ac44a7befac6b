Imports System.Reflection
Imports System.Windows.Forms
Imports SCIP

''' <summary>
''' Capture: cut-off date and group, the files of a folder, their format check and load.
''' </summary>
Public Class CapturaTests
    ''' <summary>
    ''' xUnit builds a new instance for every test, so these two setup calls run again before each
    ''' test method rather than once for the whole class.
    ''' </summary>
    Public Sub New()
        BaseDeDatosNueva()
        UsuariosConEntidad()
    End Sub

    ''' <summary>The operator opens the capture window from the menu.</summary>
    Friend Shared Function Principal() As frmPrincipal
        ' The menu is opened for an operator of entity 1001, and its load-information item shows
        ' the capture window as an MDI child of that menu.
        Dim menu As New frmMenu("ciro.opera", gblContrasenia, "Operador", 1001, "BCO", "Banco de Prueba S.A.")
        Abre(menu)
        menu.tsmiCargarInformacion.PerformClick()
        ' DoEvents lets the click's window be created before MdiChildren is read; Single fails the
        ' test if there is no child or more than one.
        Application.DoEvents()
        Return menu.MdiChildren.Single()
    End Function

    ''' <summary>The user picks a day in the calendar and then a group in the list.</summary>
    Friend Shared Function EligeFechaYGrupo(ByVal f As frmPrincipal, ByVal fecha As Date, ByVal grupo As String) As List(Of String)
        ' Returns the message texts that Responde gathers while the action runs; callers expect
        ' this list to be empty.
        Return Responde(Sub()
                            f.mcCalendario.SetDate(fecha)
                            ' SetDate only raises DateChanged, so the protected OnDateSelected is
                            ' called through reflection with a one-day range, as a mouse pick
                            ' would do, before the group is chosen.
                            GetType(MonthCalendar).GetMethod("OnDateSelected", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.mcCalendario, {New DateRangeEventArgs(fecha, fecha)})
                            Elige(f.cboPeriodo, grupo)
                        End Sub)
    End Function

    <Fact>
    Public Sub FechaYGrupoListanLosArchivosEsperados()
        Dim f As frmPrincipal = Principal()
        ' Cut-off date and group "1;1" must give no message, a file list that opens with the daily
        ' heading, and a line for the entity's expected file.
        Dim textos = EligeFechaYGrupo(f, #12/14/2026#, "1;1")
        Assert.Empty(textos)
        Assert.StartsWith("- Diaria:", f.rtxtArchivos.Text)
        Assert.Contains("C -> BCO - Banco de Prueba S.A.", f.rtxtArchivos.Text)
    End Sub
    ''' <summary>Picks a file in the open-file window, as the user types its path there.</summary>
    Private Shared Sub EligeArchivo(ByVal ventana As Form, ByVal ruta As String)
        ' Gathers the dialog and every nested control with an explicit stack, depth first, so
        ' controls held inside panels are found too.
        Dim controles As New List(Of Control)
        Dim pendientes As New Stack(Of Control)({ventana})
        While pendientes.Count > 0
            Dim c As Control = pendientes.Pop()
            controles.Add(c)
            For Each h As Control In c.Controls
                pendientes.Push(h)
            Next
        End While
        ' The path goes into the first editable combo box; the Open button is matched with its
        ' accelerator ampersand removed, so a caption of "&Open" also matches.
        controles.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = ruta
        controles.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

    ''' <summary>Writes a day's file of a group (the portfolio of 14/12 by default) in a folder of its own, examines it and processes it, until the worker ends.</summary>
    Friend Shared Function Procesa(ByVal contenido As String, Optional ByVal nombre As String = "CBCO20261214.CAR", Optional ByVal grupo As String = "1;1", Optional ByVal fecha As Date = #12/14/2026#) As frmPrincipal
        ' A fixed folder under the temp path is removed with its contents and made again, so it
        ' holds only the file written next.
        Dim carpeta As String = IO.Path.Combine(IO.Path.GetTempPath(), "scip-examinar")
        If IO.Directory.Exists(carpeta) Then IO.Directory.Delete(carpeta, True)
        IO.Directory.CreateDirectory(carpeta)
        Dim archivo As String = IO.Path.Combine(carpeta, nombre)
        IO.File.WriteAllText(archivo, contenido)
        Dim f As frmPrincipal = Principal()
        EligeFechaYGrupo(f, fecha, grupo)
        ' Adding a file opens the open-file dialog, which EligeArchivo answers; afterwards the
        ' path list must hold exactly that path and the file grid one row.
        Assert.Empty(Responde(Sub() f.btnAdicionarArchivo.PerformClick(), alVentana:=Sub(v) EligeArchivo(v, archivo)))
        Assert.Equal({archivo}, f.lstRutaArchivo.Items.Cast(Of String)())
        Assert.Equal(1, f.dgvArchivo.Rows.Count)
        Assert.Empty(Responde(Sub()
                                  f.btnAdicionar.PerformClick()
                                  ' The loop waits for both the worker and the progress image, so
                                  ' it does not stop before the completion handler on the UI
                                  ' thread has hidden the image; the last DoEvents drains what
                                  ' that handler queued.
                                  While f.bgpProgreso.IsBusy OrElse f.pbxFormato.Visible
                                      Application.DoEvents()
                                  End While
                                  Application.DoEvents()
                              End Sub))
        Return f
    End Function

    <Fact>
    Public Sub ProcesarCargaUnArchivoCorrecto()
        ' Each row holds entity, cut-off date, currency, credit type and amount; two good rows
        ' give no error, one correct file, a visible validate button and two Cartera rows, the
        ' first by currency having 1500.5.
        Dim f As frmPrincipal = Procesa("BCO|14/12/2026|1|CON|1500.50" & vbCrLf & "BCO|14/12/2026|2|CON|20" & vbCrLf)
        Assert.Equal(0, f.gvListaError.Rows.Count)
        Assert.Equal(1, f.dgvCorrectos.Rows.Count)
        Assert.True(f.btnValidar.Visible)
        Dim filas As DataTable = Consulta("SELECT CodEnvio, FechaCorte, Moneda, MontoCredito FROM Cartera ORDER BY Moneda")
        Assert.Equal(2, filas.Rows.Count)
        Assert.Equal(#12/14/2026#, filas.Rows(0)("FechaCorte"))
        Assert.Equal(1500.5, CDbl(filas.Rows(0)("MontoCredito")))
    End Sub

    <Fact>
    Public Sub ProcesarCargaUnArchivoDeExtensionTxt()
        ' Group 4's detail type is set to .TXT, so a file named with that extension is accepted
        ' and its one row is loaded.
        Call New clsGlobal().AddDelUpdRegistro("UPDATE mctrArchivoNombreGrupo SET tArchivoNombreGrupoTipoDetalle = '.TXT' WHERE cArchivoNombreGrupo = 4")
        Dim f As frmPrincipal = Procesa("BCO|14/12/2026|1|CON|1500.50" & vbCrLf, "CBCO20261214.TXT")
        Assert.Equal(0, f.gvListaError.Rows.Count)
        Assert.Equal(1, Consulta("SELECT * FROM Cartera").Rows.Count)
    End Sub

    <Fact>
    Public Sub ProcesarDosVecesUnArchivoSinCamposDeEntidadNiFechaLoCargaUnaVez()
        ' With no field check and no send-period date for file 1, processing the same two rows
        ' twice still leaves 2 rows, not 4, in Cartera.
        Call New clsGlobal().AddDelUpdRegistro("UPDATE mctrFormatoArchivo SET tValidaCampo = '', bFechaDelPeriodoDeEnvio = 0 WHERE cArchivo = 1")
        For vez As Integer = 1 To 2
            ' Each capture window is closed before the next run opens a new menu and window.
            Procesa("BCO|14/12/2026|1|CON|1500.50" & vbCrLf & "BCO|14/12/2026|2|CON|20" & vbCrLf).Close()
        Next
        Assert.Equal(2, Consulta("SELECT * FROM Cartera").Rows.Count)
    End Sub

    <Fact>
    Public Sub ProcesarListaLosErroresConSuFila()
        ' Row 1 is good; rows 2 to 6 have four fields, day 31 in February, three decimals, an
        ' empty currency and an amount that is not a number.
        Dim f As frmPrincipal = Procesa("BCO|14/12/2026|1|CON|1500.50" & vbCrLf &
                                        "BCO|14/12/2026|1|CON" & vbCrLf &
                                        "BCO|31/02/2026|1|CON|10.00" & vbCrLf &
                                        "BCO|14/12/2026|1|CON|12.345" & vbCrLf &
                                        "BCO|14/12/2026||CON|10.00" & vbCrLf &
                                        "BCO|14/12/2026|1|CON|1X" & vbCrLf)
        Dim errores As List(Of String) = f.gvListaError.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("DescripcionError").Value)).ToList()
        ' Messages are matched by fragment; "FILA: 5" for the empty currency shows that rows are
        ' counted from 1, starting with the first data row.
        For Each texto In {"EN LA FILA: 2, EL NUMERO DE COLUMNAS", "LA FECHA NO ES VALIDA", "EN LA FILA: 5, EL CAMPO NO DEBER SER VACIO", "'12.345' TIENE MAS DIGITOS DECIMALES", "'1X' NO ES UN NUMERO VALIDO", "VALORES (31/02/2026) NO PERTENECEN"}
            Assert.Contains(errores, Function(e) e.Contains(texto))
        Next
        ' One bad row keeps the whole file out: there is no correct file and there are no Cartera
        ' rows, even for the good first row.
        Assert.Equal(0, f.dgvCorrectos.Rows.Count)
        Assert.Equal(0, Consulta("SELECT * FROM Cartera").Rows.Count)
    End Sub

    <Fact>
    Public Sub ProcesarRevisaElRangoDeUnNumeroQuePuedeIrVacio()
        ' MontoCredito may now be empty with a minimum of 1: the empty amount passes, and only -5
        ' gives the single range error, which quotes that minimum.
        Call New clsGlobal().AddDelUpdRegistro("UPDATE mctrFormatoArchivo SET bPermiteVacio = 1, nLongitudMin = 1 WHERE cArchivo = 1 AND tNombreCampo = 'MontoCredito'")
        Dim f As frmPrincipal = Procesa("BCO|14/12/2026|1|CON|" & vbCrLf & "BCO|14/12/2026|2|CON|-5" & vbCrLf)
        Dim fila As DataGridViewRow = f.gvListaError.Rows.Cast(Of DataGridViewRow)().Single()
        Assert.StartsWith("EL NUMERO DEL CAMPO DEBE SER DIFERENTE DE VACIO O NULO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: 1 ", fila.Cells("DescripcionError").Value)
    End Sub

    <Fact>
    Public Sub ProcesarResumeLosErroresSoloPasadosLosCincuenta()
        ' One good row plus 50 rows that lack a field gives exactly 50 column-count errors and no
        ' line summarising more than fifty.
        Dim f As frmPrincipal = Procesa("BCO|14/12/2026|1|CON|1500.50" & vbCrLf & String.Concat(Enumerable.Repeat("BCO|14/12/2026|1|CON" & vbCrLf, 50)))
        Dim errores As List(Of String) = f.gvListaError.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("DescripcionError").Value)).ToList()
        Assert.Equal(50, errores.Where(Function(e) e.Contains("EL NUMERO DE COLUMNAS")).Count())
        Assert.DoesNotContain(errores, Function(e) e.Contains("MAS DE '50'"))
    End Sub

    <Fact>
    Public Sub ProcesarRechazaUnValorAjenoALaTablaDeReferencia()
        ' Currency 9 is not in the Monedas table, so the single error names the field and that
        ' table, and nothing is loaded.
        Dim f As frmPrincipal = Procesa("BCO|14/12/2026|9|CON|1500.50" & vbCrLf)
        Assert.Equal(1, f.gvListaError.Rows.Count)
        Assert.Equal("LOS DATOS DE LOS CAMPOS: Moneda, NO ESTAN DE ACUERDO A Monedas.", f.gvListaError.Rows(0).Cells("DescripcionError").Value)
        Assert.Equal(0, Consulta("SELECT * FROM Cartera").Rows.Count)
    End Sub

    ''' <summary>Writes a workbook with one sheet whose cells are all text.</summary>
    Private Shared Sub EscribeLibro(ByVal ruta As String, ByVal hoja As String, ByVal filas As String()())
        ' Builds a minimal package: content types, the root link to the workbook, the workbook
        ' naming the sheet, its link to sheet1, and the sheet itself with inline-string cells, so
        ' no shared-strings part is needed.
        Const principal As String = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
        Const relaciones As String = "http://schemas.openxmlformats.org/package/2006/relationships"
        Const tipos As String = "http://schemas.openxmlformats.org/officeDocument/2006/relationships/"
        Dim partes As New Dictionary(Of String, String) From {
            {"[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
            {"_rels/.rels", "<Relationships xmlns=""" & relaciones & """><Relationship Id=""rId1"" Type=""" & tipos & "officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
            {"xl/workbook.xml", "<workbook xmlns=""" & principal & """ xmlns:r=""" & tipos.TrimEnd("/"c) & """><sheets><sheet name=""" & hoja & """ sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
            {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""" & relaciones & """><Relationship Id=""rId1"" Type=""" & tipos & "worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
            {"xl/worksheets/sheet1.xml", "<worksheet xmlns=""" & principal & """><sheetData>" & String.Concat(filas.Select(Function(f) "<row>" & String.Concat(f.Select(Function(v) "<c t=""inlineStr""><is><t>" & v & "</t></is></c>")) & "</row>")) & "</sheetData></worksheet>"}}
        ' ZipArchiveMode.Create opens the file with CreateNew, so a workbook left at the same path
        ' must be deleted first; File.Delete does nothing when the file is absent.
        IO.File.Delete(ruta)
        Using zip As IO.Compression.ZipArchive = IO.Compression.ZipFile.Open(ruta, IO.Compression.ZipArchiveMode.Create)
            For Each parte In partes
                ' Each entry stream is written and disposed before the next CreateEntry, since
                ' Create mode allows only one open entry at a time.
                Using w As New IO.StreamWriter(zip.CreateEntry(parte.Key).Open())
                    w.Write(parte.Value)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExcelSeLeePorHojaYSeCopiaALaBaseDeCaptura()
        ' The capture database is deleted first, so the rows read at the end can only come from
        ' this test's InsertaExcel.
        Dim captura As String = IO.Path.Combine(modCliente.strRutaProyectoGlobal, "basedatos", "bdModuloGenericoCaptura.mdb")
        IO.File.Delete(captura)
        Dim libro As String = IO.Path.Combine(IO.Path.GetTempPath(), "CBCO20261214.xlsx")
        EscribeLibro(libro, "Cartera", {New String() {"CodEnvio", "FechaCorte", "Moneda", "CodigoTipoCredito", "MontoCredito"},
                                        New String() {"BCO", "14/12/2026", "1", "CON", "1500.50"}})
        Dim campos As String = "CodEnvio, FechaCorte, Moneda, CodigoTipoCredito, MontoCredito"
        Dim g As New clsGlobal()
        ' GetTablaExcel reads the sheet named in the last argument; the header row is skipped, and
        ' the first data row comes back as text.
        Dim hoja As DataTable = g.GetTablaExcel(campos, libro, "CBCO20261214.xlsx", 1, 1, "", "2026/12/14", "BCO", "CBCO20261214.xlsx", ".xlsx", "Cartera")
        Assert.Equal({"BCO", "14/12/2026", "1", "CON", "1500.50"}, hoja.Rows(0).ItemArray.Cast(Of String)())
        ' A sheet name that the workbook lacks gives Nothing rather than a table.
        Assert.Null(g.GetTablaExcel(campos, libro, "CBCO20261214.xlsx", 1, 1, "", "2026/12/14", "BCO", "CBCO20261214.xlsx", ".xlsx", "Garantia"))

        ' An empty return means the sheet was copied; reading it back through Jet OLE DB shows the
        ' text stored as a date and a number.
        Assert.Equal("", g.InsertaExcel(campos, libro, "CBCO20261214.xlsx", "14/12/2026", "BCO", "CBCO20261214.xlsx", ".xlsx", "Cartera"))
        Dim cargadas As DataTable = New DotNet.Utilities.DatabaseHelper("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & captura, DotNet.Utilities.Providers.OleDb).ExecuteDataSet("SELECT FechaCorte, MontoCredito FROM Cartera").Tables(0)
        Assert.Equal(#12/14/2026#, cargadas.Rows(0)("FechaCorte"))
        Assert.Equal(1500.5, CDbl(cargadas.Rows(0)("MontoCredito")))
    End Sub
End Class
