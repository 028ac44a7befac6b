Imports QuavibexSeguridad.SeguridadQUAVIBEX
''' <summary>
''' Holds no user data itself apart from the last successful login: every method receives the
''' AdministracionUsuario DataSet as a parameter, changes it only in memory, and leaves saving to
''' ReescribeLeeDataSet.
''' </summary>
Public Class clsUsuario

#Region "Variables Generales"

    ''' <summary>
    ''' Supplies EncriptaSH1, which is applied to every password before it is stored or compared, so
    ''' the Usuario table only ever holds EncriptaSH1 output, never the typed text.
    ''' </summary>
    Private objSeguridad As New clsSeguridad
    ''' <summary>
    ''' Usuario, Contrasenia and RolUsuario are filled only by a successful VerificaUsuario call. A
    ''' failed call leaves them untouched, so they keep the previous login's values. Contrasenia
    ''' holds the password as typed, not its hash.
    ''' </summary>
    Public Usuario As String = String.Empty
    Public Contrasenia As String = String.Empty
    Public RolUsuario As String = String.Empty

#End Region

    ''' <summary>
    ''' Crea el DataSet para los usuarios
    ''' </summary>
    Public Sub CreaDataSet()

        ' Builds a fresh store containing four tables, seeds the roles and one administrator, then
        ' writes it to disk encrypted. Any existing Administracion file at that location is
        ' overwritten.
        Dim dsAdministracionUsuario As New DataSet("AdministracionUsuario")
        Dim dtCargo As DataTable = CreaDataTableCargo()
        Dim dtUsuario As DataTable = CreaDataTableUsuario()
        Dim dtFirmante As DataTable = CreaDataTableFirmante()
        Dim dtEntidad As DataTable = CreaDataTableEntidad() 'Se agrego dataTable entidad
        ' Cargo must be filled and all tables added to the set before AdicionaUsuario runs. Its
        ' existence check joins Usuario with Cargo by name, so a missing table would make
        ' Tables("...") return Nothing and the query would fail.
        AdicionaCargo(dtCargo)
        dsAdministracionUsuario.Tables.Add(dtCargo)
        dsAdministracionUsuario.Tables.Add(dtUsuario)
        dsAdministracionUsuario.Tables.Add(dtFirmante)
        dsAdministracionUsuario.Tables.Add(dtEntidad)

        ' Seeds the first account with IdCargo 1, which is the "Administrador" row added above,
        ' and with the global gblContrasenia, which AdicionaUsuario hashes. PrimerAcceso is True,
        ' so EsPrimerAcceso reports this account as needing a password change. The Usuario table
        ' is empty at this point, so the call always adds the row.
        AdicionaUsuario(dsAdministracionUsuario, _
               "Administrador", _
               "Administrador de Administradores", _
               1, _
               "administrador", _
               gblContrasenia, _
               "", _
               "", _
               True, _
               True, _
               True)

        Dim strNombreArchivoADMIN As String = "Administracion"

        ' The file name is appended straight to gblUnidadSistema with no separator inserted.
        ' WriteSchema stores the column types, so LeeDataSet's ReadSchema rebuilds Int16, Boolean
        ' and DateTime columns. Without them, the Field(Of Int16) and Field(Of Boolean) reads used
        ' throughout would hit string values and throw.
        dsAdministracionUsuario.WriteXml(gblUnidadSistema & strNombreArchivoADMIN & ".xml", XmlWriteMode.WriteSchema)

        ' The same fixed key string appears in CreaDataSet, LeeDataSet and ReescribeLeeDataSet,
        ' and all three must agree or the file cannot be read back. The plain XML is deleted right
        ' after so only the .quavibex copy remains.
        QuavibexSeguridad.SeguridadQUAVIBEX.EncriptarArchivo(gblUnidadSistema & strNombreArchivoADMIN & ".xml", gblUnidadSistema & strNombreArchivoADMIN & ".quavibex", "12345678")
        IO.File.Delete(gblUnidadSistema & strNombreArchivoADMIN & ".xml")

    End Sub

    ''' <summary>
    ''' Retorna un DataSet con la información de usuarios
    ''' </summary>
    Public Function LeeDataSet() As DataSet

        ' Expects the .quavibex file that CreaDataSet or ReescribeLeeDataSet produced. It is
        ' decrypted to a temporary XML file, loaded with its schema, and the plain file is then
        ' removed.
        Dim dsAdministracionUsuario As New DataSet("AdministracionUsuario")
        Dim strNombreArchivoADMIN As String = "Administracion"
        'Desencriptamos el archivo.
        QuavibexSeguridad.SeguridadQUAVIBEX.DesencriptarArchivo(gblUnidadSistema & strNombreArchivoADMIN & ".quavibex", gblUnidadSistema & strNombreArchivoADMIN & ".xml", "12345678")

        'Leenos el archivo desencriptado
        dsAdministracionUsuario.ReadXml(gblUnidadSistema & strNombreArchivoADMIN & ".xml", XmlReadMode.ReadSchema)
        ' Re-encrypts from the XML that was just decrypted before deleting it. The .quavibex file
        ' is therefore rewritten with identical content, and the plain copy exists only during the
        ' read.
        QuavibexSeguridad.SeguridadQUAVIBEX.EncriptarArchivo(gblUnidadSistema & strNombreArchivoADMIN & ".xml", gblUnidadSistema & strNombreArchivoADMIN & ".quavibex", "12345678")
        IO.File.Delete(gblUnidadSistema & strNombreArchivoADMIN & ".xml")
        Return dsAdministracionUsuario

    End Function

    ''' <summary>
    ''' The only save path after creation. Callers change the set in memory through the other
    ''' methods, then pass it here to write XML with schema, encrypt it and delete the plain file.
    ''' The same instance is returned unchanged.
    ''' </summary>
    Public Function ReescribeLeeDataSet(ByVal dsAdministracionUsuario As DataSet) As DataSet

        Dim strNombreArchivoADMIN As String = "Administracion"
        dsAdministracionUsuario.WriteXml(gblUnidadSistema & strNombreArchivoADMIN & ".xml", XmlWriteMode.WriteSchema)
        QuavibexSeguridad.SeguridadQUAVIBEX.EncriptarArchivo(gblUnidadSistema & strNombreArchivoADMIN & ".xml", gblUnidadSistema & strNombreArchivoADMIN & ".quavibex", "12345678")
        IO.File.Delete(gblUnidadSistema & strNombreArchivoADMIN & ".xml")

        Return dsAdministracionUsuario
    End Function

    ''' <summary>
    ''' Adiciona los cargo al DaTable de Cargo
    ''' </summary>
    Private Sub AdicionaCargo(ByVal dtCargo As DataTable)

        ' Seeds four fixed roles, which the rest of the class finds by their text ("Firmante",
        ' "Operador") or by IdCargo. Row 0 is a prompt entry for selection lists, so Minimo
        ' returns 0 on seeded data.
        Dim drCargo As DataRow
        drCargo = dtCargo.NewRow
        drCargo("IdCargo") = 0
        drCargo("tCargo") = "<Seleccione un cargo para el usuario>"
        dtCargo.Rows.Add(drCargo)
        ' AcceptChanges after each Add marks the row Unchanged, so the seeded rows carry no
        ' pending-insert state into the saved file.
        dtCargo.AcceptChanges()

        drCargo = dtCargo.NewRow
        drCargo("IdCargo") = 1
        drCargo("tCargo") = "Administrador"
        dtCargo.Rows.Add(drCargo)
        dtCargo.AcceptChanges()

        drCargo = dtCargo.NewRow
        drCargo("IdCargo") = 2
        drCargo("tCargo") = "Firmante"
        dtCargo.Rows.Add(drCargo)
        dtCargo.AcceptChanges()

        drCargo = dtCargo.NewRow
        drCargo("IdCargo") = 3
        drCargo("tCargo") = "Operador"
        dtCargo.Rows.Add(drCargo)
        dtCargo.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Crea el DataTable de Usuario
    ''' </summary>
    Private Function CreaDataTableUsuario() As DataTable

        ' Column names are referenced as strings throughout the class and are also stored in the
        ' saved schema. Renaming one means changing every query and any file already written.
        Dim dtUsuario As New DataTable("Usuario")
        dtUsuario.Columns.Add(New DataColumn("NombresPersona", GetType(String)))
        dtUsuario.Columns.Add(New DataColumn("ApellidosPersona", GetType(String)))
        ' IdCargo is Int16 here and in Cargo. Every join reads it on both sides with Field(Of
        ' Int16), so changing the type in one table would make those casts throw.
        dtUsuario.Columns.Add(New DataColumn("IdCargo", GetType(Int16)))
        dtUsuario.Columns.Add(New DataColumn("NombreUsuario", GetType(String)))
        dtUsuario.Columns.Add(New DataColumn("ContraseniaUsuario", GetType(String)))
        dtUsuario.Columns.Add(New DataColumn("Pregunta", GetType(String)))
        dtUsuario.Columns.Add(New DataColumn("RespuestaPregunta", GetType(String)))
        dtUsuario.Columns.Add(New DataColumn("PrimerAcceso", GetType(Boolean)))
        dtUsuario.Columns.Add(New DataColumn("Activo", GetType(Boolean)))
        dtUsuario.Columns.Add(New DataColumn("EsAdministrador", GetType(Boolean)))

        Return dtUsuario

    End Function

    ''' <summary>
    ''' Crea el DataTable de Cargo
    ''' </summary>
    Private Function CreaDataTableCargo() As DataTable

        Dim dtCargo As New DataTable("Cargo")
        dtCargo.Columns.Add(New DataColumn("IdCargo", GetType(Int16)))
        dtCargo.Columns.Add(New DataColumn("tCargo", GetType(String)))

        Return dtCargo

    End Function

    ''' <summary>
    ''' Crea el DataTable de Firmantes
    ''' </summary>
    Private Function CreaDataTableFirmante() As DataTable

        ' Receives one row per AdicionaFirmante call. VerificaFirma reads the Firma flag, and
        ' EliminaFirmante clears the whole table.
        Dim dtFirmante As New DataTable("Firmante")
        dtFirmante.Columns.Add(New DataColumn("NombreUsuario", GetType(String)))
        dtFirmante.Columns.Add(New DataColumn("RolFirmante", GetType(String)))
        dtFirmante.Columns.Add(New DataColumn("Firma", GetType(Boolean)))
        dtFirmante.Columns.Add(New DataColumn("Fecha", GetType(DateTime)))

        Return dtFirmante

    End Function

    ''' <summary>
    ''' Crea el DataTable de Entidad
    ''' </summary>
    Private Function CreaDataTableEntidad() As DataTable
        ' Holds the registered entity. EliminaEntidad and AdicionaEntidad together keep it at one
        ' row. VerificaEntidadActiva recreates this table when a loaded set lacks it.
        Dim dtEntidad As New DataTable("Entidad")
        dtEntidad.Columns.Add(New DataColumn("cEntidad", GetType(Int32)))
        dtEntidad.Columns.Add(New DataColumn("cCodigoEntidad", GetType(String)))
        dtEntidad.Columns.Add(New DataColumn("tSiglaEntidad", GetType(String)))
        dtEntidad.Columns.Add(New DataColumn("tDetalleEntidad", GetType(String)))
        dtEntidad.Columns.Add(New DataColumn("cTipoEntidad", GetType(String)))

        Return dtEntidad
    End Function

    ''' <summary>
    ''' Inner join on IdCargo, so a user whose IdCargo has no Cargo row is left out of the result.
    ''' Rows are sorted by first name and include the stored password hash and the administrator
    ''' flag.
    ''' </summary>
    Public Function ObtieneConsulta(ByVal dsAdministracionUsuario As DataSet, ByVal bsUsuario As BindingSource) As BindingSource
        '' Realiza Join entre dos tablas unicamente donde la llave primaria sea IdCargo (Conjuntos
        'Realiza un orden ascendente por campo NombrePersona 
        Dim consulta = (From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                       On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                       Order By Us.Field(Of String)("NombresPersona") Ascending _
                       Select NombresPersona = Us.Field(Of String)("NombresPersona"), ApellidosPersona = Us.Field(Of String)("ApellidosPersona"), _
                       IdCargo = Cg.Field(Of Int16)("IdCargo"), tCargo = Cg.Field(Of String)("tCargo"), _
                       NombreUsuario = Us.Field(Of String)("NombreUsuario"), ContraseniaUsuario = Us.Field(Of String)("ContraseniaUsuario"), Activo = Us.Field(Of Boolean)("Activo"), Admin = Us.Field(Of Boolean)("EsAdministrador"))
        ' ToList materialises the join once, so the BindingSource shows a snapshot. Later edits to
        ' the DataSet only appear after this method is called again.
        bsUsuario.DataSource = consulta.ToList

        Return bsUsuario
    End Function
    ''' <summary>
    ''' Returns the lowest IdCargo, which is 0 with the seeded roles.
    ''' </summary>
    Public Function Minimo(ByVal dsAdministracionUsuario As DataSet) As Int32
        '' Realiza el menor valor de un campo de la tabla
        ''Extiende el datarowCollection de un datatable, definiendo el mimo. Es consulta con funciones lambda
        Dim valor As Int16 = 0
        ' Enumerable.Min throws InvalidOperationException when Cargo has no rows, and Field(Of
        ' Int16) throws on a null IdCargo.
        valor = (From Cg In dsAdministracionUsuario.Tables("Cargo") Select Cg.Field(Of Int16)("IdCargo")).Min
        ' The Int16 result is widened to the Int32 return type, so the value is unchanged.
        Return Convert.ToInt16(valor)
    End Function
    Public Function Maximo(ByVal dsAdministracionUsuario As DataSet) As Int32
        '' Realiza el mayor valor de un campo de la tabla
        ''Extiende el datarowCollection de un datatable, definiendo el maximo
        Dim valor As Int16 = 0
        ' Returns the highest IdCargo: 3 ("Operador") with the seeded roles. As with Minimo, an
        ' empty Cargo table makes Max throw.
        valor = (From Cg In dsAdministracionUsuario.Tables("Cargo") Select Cg.Field(Of Int16)("IdCargo")).Max

        Return Convert.ToInt16(valor)
    End Function
    ''' <summary>
    ''' Obtiene los cargos ordenadose por IdCargo , 
    ''' </summary>
    Public Function ObtieneCargo(ByVal dsAdministracionUsuario As DataSet) As DataTable

        '' Consulta una columna de la tabla ordenado de menor a mayor
        Dim consulta = From Cg In dsAdministracionUsuario.Tables("Cargo") _
                      Order By Cg.Field(Of Int16)("IdCargo") Ascending _
                      Select IdCargo = Cg.Field(Of Int16)("IdCargo"), tCargo = Cg.Field(Of String)("tCargo")


        ' The result is a new table that is not part of the DataSet. Binding or editing it leaves
        ' the stored Cargo rows untouched. Rows are copied in ascending IdCargo order.
        Dim dtCargo As New DataTable("Cargo")
        dtCargo.Columns.Add(New DataColumn("IdCargo", GetType(Int16)))
        dtCargo.Columns.Add(New DataColumn("tCargo", GetType(String)))
        Dim drCargo As DataRow

        '' Ricorre un DataTable imprimiendo la solicitud de la consulta
        For Each item In consulta
            drCargo = dtCargo.NewRow
            drCargo("IdCargo") = item.IdCargo
            drCargo("tCargo") = item.tCargo
            dtCargo.Rows.Add(drCargo)
            dtCargo.AcceptChanges()
        Next

        Return dtCargo

    End Function

    ''' <summary>
    ''' Crea un nuevo usuario en el DataSet de AdministracionUsuario
    ''' </summary>
    Public Function AdicionaUsuario(ByVal dsAdministracionUsuario As DataSet, _
                                    ByVal strNombrePersona As String, _
                                    ByVal strApellidoPersona As String, _
                                    ByVal intIdCargo As Int32, _
                                    ByVal strNombreUsuario As String, _
                                    ByVal strContraseniaUsuario As String, _
                                    ByVal strPregunta As String, _
                                    ByVal strRespuestaPregunta As String, _
                                    ByVal bPrimerAcceso As Boolean, _
                                    ByVal bActivo As Boolean, _
                                    ByVal bAdmin As Boolean) As Boolean

        Dim bExisteUsuario As Boolean = False

        ' VerificaUsuarioExiste returns True when the name is free, so the row is added only for
        ' an unused name. For a taken name the method returns False and adds nothing.
        If VerificaUsuarioExiste(dsAdministracionUsuario, strNombreUsuario) Then

            Dim drUsuario As DataRow

            drUsuario = dsAdministracionUsuario.Tables("Usuario").NewRow
            drUsuario("NombresPersona") = strNombrePersona
            drUsuario("ApellidosPersona") = strApellidoPersona
            ' The IdCargo should exist in Cargo. A row whose IdCargo has no match is skipped by
            ' every joined query, including the existence check above, so a second row with the
            ' same name would then be accepted.
            drUsuario("IdCargo") = intIdCargo
            drUsuario("NombreUsuario") = strNombreUsuario
            ' Only the EncriptaSH1 result is stored. VerificaUsuario, ModificaContrasenia and
            ' VerificaContraseniaAnterior compare hashes, so they must use the same function.
            drUsuario("ContraseniaUsuario") = objSeguridad.EncriptaSH1(strContraseniaUsuario)
            drUsuario("Pregunta") = strPregunta
            ' The question and answer are stored as given. VerificaRepuestaPregunta compares the
            ' answer exactly, including case and spaces.
            drUsuario("RespuestaPregunta") = strRespuestaPregunta
            drUsuario("PrimerAcceso") = bPrimerAcceso
            drUsuario("Activo") = bActivo
            drUsuario("EsAdministrador") = bAdmin
            dsAdministracionUsuario.Tables("Usuario").Rows.Add(drUsuario)
            dsAdministracionUsuario.Tables("Usuario").AcceptChanges()

            Return True

        Else

            Return False

        End If

    End Function

    ''' <summary>
    ''' Se actualiza las filas con consulta lambda
    ''' Acepta los camios de cada fila afectada
    ''' </summary>
    Public Sub ActualizaUsuario(ByVal dsAdministracionUsuario As DataSet, _
                                ByVal intIndice As Integer, _
                                ByVal strNombrePersona As String, _
                                ByVal strApellidoPersona As String, _
                                ByVal intIdCargo As Int32, _
                                ByVal strNombreUsuario As String, _
                                ByVal bActivo As Boolean, _
                                ByVal bAdmin As Boolean)

        ' Rows are matched by NombreUsuario, so the user name itself cannot be changed here;
        ' writing it back stores the same value. The password, question, answer and PrimerAcceso
        ' are left as they were, and intIndice is not read.
        For Each Row As DataRow In dsAdministracionUsuario.Tables("Usuario").Rows

            If Row.Item("NombreUsuario").ToString = strNombreUsuario Then


                Row.Item("NombresPersona") = strNombrePersona
                Row.Item("ApellidosPersona") = strApellidoPersona
                Row.Item("IdCargo") = intIdCargo
                Row.Item("NombreUsuario") = strNombreUsuario
                Row.Item("Activo") = bActivo
                Row.Item("EsAdministrador") = bAdmin
                ' Every row with the given name is updated, and the table's changes are accepted
                ' after each match.
                dsAdministracionUsuario.Tables("Usuario").AcceptChanges()

            End If

        Next

    End Sub

    ''' <summary>
    '''  Se elimina una fila por un nombre de usuario
    ''' </summary>
    Public Sub EliminaUsuario(ByVal dsAdministracionUsuario As DataSet, ByVal strNombreUsuario As String)

        ' Finds the position of the first row with the given name. For rows [ana, luis, eva] and
        ' "luis": ana increments intIndice to 1, luis clears bBandera, and eva adds nothing
        ' because bBandera is now False. Row 1 is deleted.
        Dim bBandera As Boolean = True
        Dim intIndice As Integer = 0

        For Each Row As DataRow In dsAdministracionUsuario.Tables("Usuario").Rows

            If Row.Item("NombreUsuario").ToString = strNombreUsuario Then
                bBandera = False
            End If

            If bBandera Then
                intIndice = intIndice + 1
            End If

        Next

        ' Only the first matching row is deleted, and only if one was found. AcceptChanges then
        ' removes the deleted row from the table.
        If Not bBandera Then dsAdministracionUsuario.Tables("Usuario").Rows(intIndice).Delete()
        dsAdministracionUsuario.Tables("Usuario").AcceptChanges()

    End Sub

    ''' <summary>
    ''' Verifica al usuario si esta en el DataSet
    ''' </summary>
    Public Function VerificaUsuario(ByVal dsAdministracionUsuario As DataSet, _
                                     ByVal strUsuario As String, _
                                     ByVal strContrasenia As String) As Boolean

        ' Checks name and password in one DataTable.Select. On success it records the user and
        ' looks up the role text through IdCargo.
        Dim bExisteUsuario As Boolean = True
        ' Single quotes in the name are doubled so the value stays inside the filter's string
        ' literal. The password is hashed first so it matches the stored form.
        Dim drUsuario() As DataRow = dsAdministracionUsuario.Tables("Usuario").Select("NombreUsuario = '" & Replace(strUsuario, "'", "''") & "' And " & _
                                      " ContraseniaUsuario = '" & objSeguridad.EncriptaSH1(strContrasenia) & "'")

        If drUsuario.Length > 0 Then
            Dim RolI As Integer = 0

            Usuario = strUsuario
            Contrasenia = strContrasenia

            For i = 0 To drUsuario.Length - 1
                ' IdCargo is read as text and converted implicitly to Integer, which relies on
                ' late-bound conversion. When several rows match, the last one's IdCargo is used.
                RolI = drUsuario(i).Item("IdCargo").ToString
            Next

            ' If no Cargo row has that IdCargo, the loop does not run and RolUsuario keeps
            ' whatever it held before.
            Dim drCargo() As DataRow = dsAdministracionUsuario.Tables("Cargo").Select("IdCargo =" & RolI)

            For j = 0 To drCargo.Length - 1
                RolUsuario = drCargo(j).Item("tCargo")
            Next

        Else

            ' The public fields are left as they were, so they can still describe an earlier
            ' login.
            bExisteUsuario = False

        End If

        Return bExisteUsuario

    End Function

    ''' <summary>
    ''' Verifica si el usuario existe en el Dataset
    ''' </summary>
    Public Function VerificaUsuarioExiste(ByVal dsAdministracionUsuario As DataSet, _
                                     ByVal strUsuario As String) As Boolean
        '' Variable bool para retornar verdadero o falso(boolean)
        Dim bExisteUsuario As Boolean = False
        '//// Consulta con funcion lambda
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                       On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                       Where Us.Field(Of String)("NombreUsuario") = strUsuario _
                       Select NombresPersona = Us.Field(Of String)("NombresPersona"), ApellidosPersona = Us.Field(Of String)("ApellidosPersona"), _
                       IdCargo = Cg.Field(Of Int16)("IdCargo"), tCargo = Cg.Field(Of String)("tCargo"), _
                       NombreUsuario = Us.Field(Of String)("NombreUsuario"), ContraseniaUsuario = Us.Field(Of String)("ContraseniaUsuario"), Activo = Us.Field(Of Boolean)("Activo")
        '' Se cuenta los renglones si existe ? falso : verdadero
        If consulta.LongCount > 0 Then
            ' The result is inverted: False means a row with this name joined to a Cargo row was
            ' found, True means the name is free. Right after CreaDataSet, "administrador" gives
            ' False.
            bExisteUsuario = False 'existe el usuario
        Else
            bExisteUsuario = True 'no existe el usuario
        End If
        Return bExisteUsuario

    End Function

    ''' <summary>
    ''' Verifica si el usuario es mayor
    ''' y tiene autorizacopn como administrador
    ''' </summary>
    Public Function EsAdministrador(ByVal dsAdministracionUsuario As DataSet, _
                                    ByVal strUsuario As String, _
                                    ByVal strRolUsuario As String) As Boolean
        '' Se almecana el dato lambda a una variable tipo boolean
        Dim bEsAdministrador As Boolean = False
        ' True only when a row has this name, its Cargo text equals strRolUsuario, and its
        ' EsAdministrador flag is set. Activo is projected but not filtered, so an inactive
        ' account can still pass.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                       On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                       Where Us.Field(Of String)("NombreUsuario") = strUsuario _
                       And Cg.Field(Of String)("tCargo") = strRolUsuario _
                   And Us.Field(Of Boolean)("EsAdministrador") = True _
                       Select NombresPersona = Us.Field(Of String)("NombresPersona"), ApellidosPersona = Us.Field(Of String)("ApellidosPersona"), _
                       NombreUsuario = Us.Field(Of String)("NombreUsuario"), _
                Activo = Us.Field(Of Boolean)("Activo")
        If consulta.LongCount > 0 Then
            bEsAdministrador = True
        Else
            bEsAdministrador = False
        End If
        Return bEsAdministrador

    End Function

    ''' <summary>
    ''' Indica si el usuario esta registrado como operadador
    ''' Se usan operadores logicos And
    ''' hace consulta de union y la condicion es que el cargo del DataTable Usuarios debe coincidir con el andato
    ''' Si el usuario es un operador y activo
    ''' </summary>
    Public Function EsOperador(ByVal dsAdministracionUsuario As DataSet, _
                               ByVal strUsuario As String, _
                               ByVal strRolUsuario As String) As Boolean

        Dim bEsOperador As Boolean = False
        ' Both Cargo conditions must hold, so the result is True only if strRolUsuario is
        ' "Operador" and the user's role is Operador. For a user with IdCargo 3, "Operador" gives
        ' True and "Firmante" gives False.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                       On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                       Where Us.Field(Of String)("NombreUsuario") = strUsuario _
                       And Cg.Field(Of String)("tCargo") = strRolUsuario And Cg.Field(Of String)("tCargo") = "Operador" _
                       Select NombresPersona = Us.Field(Of String)("NombresPersona"), ApellidosPersona = Us.Field(Of String)("ApellidosPersona"), _
                       NombreUsuario = Us.Field(Of String)("NombreUsuario"), _
                       Activo = Us.Field(Of Boolean)("Activo")
        If consulta.LongCount > 0 Then
            bEsOperador = True
        Else
            bEsOperador = False
        End If
        Return bEsOperador

    End Function

    ''' <summary>
    ''' Verifica si el usuario es un firmante
    ''' </summary>
    Public Function EsFirmante(ByVal dsAdministracionUsuario As DataSet, _
                               ByVal strUsuario As String, _
                               ByVal strRolUsuario As String) As Boolean
        '' Verifica If usuario com firmante
        Dim bEsFirmante As Boolean = False
        ' Same shape as EsOperador with "Firmante": the role text passed in and the user's stored
        ' role must both be "Firmante". EsAdministrador and Activo are not checked.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                       On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                       Where Us.Field(Of String)("NombreUsuario") = strUsuario _
                       And Cg.Field(Of String)("tCargo") = strRolUsuario And Cg.Field(Of String)("tCargo") = "Firmante" _
                       Select NombresPersona = Us.Field(Of String)("NombresPersona"), ApellidosPersona = Us.Field(Of String)("ApellidosPersona"), _
                       NombreUsuario = Us.Field(Of String)("NombreUsuario"), _
                       Activo = Us.Field(Of Boolean)("Activo")

        If consulta.LongCount > 0 Then
            bEsFirmante = True
        Else
            bEsFirmante = False
        End If

        Return bEsFirmante

    End Function

    ''' <summary>
    ''' Obtiene todos los usuarios de la tabla usuario
    ''' </summary>
    Public Function ObtieneTodoUsuario(ByVal dsAdministracionUsuario As DataSet, ByVal bsUsuario As BindingSource) As BindingSource

        ' Same join and ordering as ObtieneConsulta, but without IdCargo, the password hash or the
        ' administrator flag. Users with an unknown IdCargo are left out, and the list is a
        ' snapshot.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                        Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                        On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                        Order By Us.Field(Of String)("NombresPersona") Ascending _
                        Select NombresPersona = Us.Field(Of String)("NombresPersona"), ApellidosPersona = Us.Field(Of String)("ApellidosPersona"), _
                        NombreUsuario = Us.Field(Of String)("NombreUsuario"), tCargo = Cg.Field(Of String)("tCargo"), _
                        Activo = Us.Field(Of Boolean)("Activo")

        bsUsuario.DataSource = consulta.ToList

        Return bsUsuario

    End Function

    ''' <summary>
    ''' Se permite la modificacion de la contraseña para un usario
    ''' </summary>
    Public Function ModificaContrasenia(ByVal dsAdministracionUsuario As DataSet, _
                                          ByVal strUsuario As String, _
                                          ByVal strContraseniaAnterior As String, _
                                          ByVal strNuevaContrasenia As String, _
                                          ByVal strConfirmarNuevaContrsenia As String, _
                                          ByVal strPregunta As String, _
                                          ByVal strRespuesta As String) As Boolean

        ' Three gates must pass in order: name plus current-password hash found, new password
        ' equal to its confirmation, and the new password passing VerificaFormatoContrasenia. Only
        ' then is the row rewritten.
        Dim BuscaUsuario = From Us In dsAdministracionUsuario.Tables("Usuario") _
       Where Us.Field(Of String)("NombreUsuario") = strUsuario And _
       Us.Field(Of String)("ContraseniaUsuario") = objSeguridad.EncriptaSH1(strContraseniaAnterior) _
       Select NombresPersona = Us.Field(Of String)("NombresPersona"), ApellidosPersona = Us.Field(Of String)("ApellidosPersona"), _
       NombreUsuario = Us.Field(Of String)("NombreUsuario"), Activo = Us.Field(Of Boolean)("Activo")

        Dim bExisteUsuario As Boolean = False

        If BuscaUsuario.LongCount > 0 Then
            bExisteUsuario = True
        Else
            bExisteUsuario = False
        End If

        ' An exact comparison with no Trim, unlike ComparaContraseniaNueva. "Abcd123!" and
        ' "Abcd123! " do not match here.
        If bExisteUsuario AndAlso strNuevaContrasenia = strConfirmarNuevaContrsenia Then
            bExisteUsuario = True
        Else
            bExisteUsuario = False
        End If

        ' AndAlso skips the format check once an earlier gate has failed. A new "abcd12!" fails
        ' here with only two digits, and the method returns False without changing anything.
        If bExisteUsuario AndAlso VerificaFormatoContrasenia(strNuevaContrasenia) Then
            bExisteUsuario = True
        Else
            bExisteUsuario = False
        End If

        If bExisteUsuario Then
            ' The caller still has to call ReescribeLeeDataSet for the new hash to reach the file.
            CambiaContrasenia(dsAdministracionUsuario, strUsuario, strNuevaContrasenia, strPregunta, strRespuesta)
        End If

        Return bExisteUsuario

    End Function

    ''' <summary>
    ''' Se cambia la contraseña de un usuario
    ''' </summary>
    Private Sub CambiaContrasenia(ByVal dsAdministracionUsuario As DataSet, ByVal strUsuario As String, _
                                  ByVal strNuevaContrasenia As String, _
                                  ByVal strPregunta As String, ByVal strRepuesta As String)

        ' Every row with this name gets the new hash, question and answer. The comparison is
        ' late-bound Object equality on the NombreUsuario value.
        For Each Row As DataRow In dsAdministracionUsuario.Tables("Usuario").Rows
            If Row("NombreUsuario") = strUsuario Then
                Row("ContraseniaUsuario") = objSeguridad.EncriptaSH1(strNuevaContrasenia)
                Row("Pregunta") = strPregunta
                Row("RespuestaPregunta") = strRepuesta
                ' Clearing PrimerAcceso makes EsPrimerAcceso return False until ReseteaContrasenia
                ' sets it again.
                Row("PrimerAcceso") = False
            End If
        Next

        dsAdministracionUsuario.Tables("Usuario").AcceptChanges()

    End Sub

    ''' <summary>
    ''' Obtiene al usuarios que ingreso al sistema
    ''' </summary>
    Public Function ObtieneUsuarioActual(ByVal dsAdministracionUsuario As DataSet, ByVal strUsuario As String) As DataTable

        ' Copies the matching user's names, question and stored answer into a new detached table.
        ' If the IdCargo has no Cargo row, the table comes back empty.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                       On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                       Where Us.Field(Of String)("NombreUsuario") = strUsuario _
                       Select NombresPersona = Us.Field(Of String)("NombresPersona"), ApellidosPersona = Us.Field(Of String)("ApellidosPersona"), _
                       NombreUsuario = Us.Field(Of String)("NombreUsuario"), Pregunta = Us.Field(Of String)("Pregunta"), RespuestaPregunta = Us.Field(Of String)("RespuestaPregunta")

        Dim dtUsuario As New DataTable("Usuario")
        dtUsuario.Columns.Add(New DataColumn("NombresPersona", GetType(String)))
        dtUsuario.Columns.Add(New DataColumn("ApellidosPersona", GetType(String)))
        dtUsuario.Columns.Add(New DataColumn("NombreUsuario", GetType(String)))
        dtUsuario.Columns.Add(New DataColumn("Pregunta", GetType(String)))
        dtUsuario.Columns.Add(New DataColumn("RespuestaPregunta", GetType(String)))
        Dim drUsuario As DataRow

        For Each item In consulta
            drUsuario = dtUsuario.NewRow
            drUsuario("NombresPersona") = item.NombresPersona
            drUsuario("ApellidosPersona") = item.ApellidosPersona
            drUsuario("NombreUsuario") = item.NombreUsuario
            drUsuario("Pregunta") = item.Pregunta
            drUsuario("RespuestaPregunta") = item.RespuestaPregunta
            dtUsuario.Rows.Add(drUsuario)
            dtUsuario.AcceptChanges()
        Next

        Return dtUsuario

    End Function

    ''' <summary>
    ''' Resetea la contraseña inicial
    ''' </summary>
    Public Sub ReseteaContrasenia(ByVal dsAdministracionUsuario As DataSet, ByVal strUsuario As String)
        ' Only the first row with the name is reset, to the hash of gblContrasenia. PrimerAcceso
        ' is set back to True so the next login is treated as a first access.
        For Each Row As DataRow In dsAdministracionUsuario.Tables("Usuario").Rows
            If Row("NombreUsuario") = strUsuario Then
                Row("ContraseniaUsuario") = objSeguridad.EncriptaSH1(gblContrasenia)
                Row("PrimerAcceso") = True
                dsAdministracionUsuario.Tables("Usuario").AcceptChanges()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Metodo que verifica que el formato de la contraseña sea segura
    ''' </summary>
    Private Function VerificaFormatoContrasenia(ByVal strContrasenia As String) As Boolean

        ' Counts three kinds of characters and requires at least 3 digits, 4 ASCII letters and 1
        ' listed special character.
        Dim bFormato As Boolean = False
        Dim intCantNumerica As Integer = 0
        Dim intCantAlfabetica As Integer = 0
        Dim intCantEspecial As Integer = 0
        ' Only these nine characters count as special. A character matching none of the three
        ' groups, such as a space, "ñ" or "-", is ignored rather than rejected.
        Dim carEspeciales() As String = {"@", "!", "#", "$", "%", "&", "¡", "¿", "?"}

        For Each caracter In strContrasenia
            If Asc(caracter) >= Asc("0") And Asc(caracter) <= Asc("9") Then
                intCantNumerica = intCantNumerica + 1
            ElseIf Asc(caracter) >= Asc("a") And Asc(caracter) <= Asc("z") Or Asc(caracter) >= Asc("A") And Asc(caracter) <= Asc("Z") Then
                intCantAlfabetica = intCantAlfabetica + 1
            Else
                ' A character is compared with each listed string. Each entry is distinct, so a
                ' character adds at most one to intCantEspecial.
                For i = 0 To carEspeciales.Length - 1
                    If (caracter = carEspeciales(i)) Then
                        intCantEspecial += 1
                    End If
                Next
            End If
        Next

        ' "abcd123!" has 4 letters, 3 digits and 1 special, so it passes. "abc1234!" has only 3
        ' letters and fails. Length is not checked beyond these minimums.
        If intCantNumerica >= 3 Then
            If intCantAlfabetica >= 4 Then
                If intCantEspecial >= 1 Then
                    bFormato = True
                Else
                    bFormato = False
                End If
            Else
                bFormato = False
            End If
        Else
            bFormato = False
        End If

        Return bFormato

    End Function

    ''' <summary>
    ''' Verifica si es el primer acceso al sistema
    ''' </summary>
    Public Function EsPrimerAcceso(ByVal dsAdministracionUsuario As DataSet, ByVal strUsuario As String) As Boolean

        Dim bPrimerAcceso As Boolean = False
        ' True when a row has this name and PrimerAcceso set, as CreaDataSet and
        ' ReseteaContrasenia leave it. False for an unknown name.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Where Us.Field(Of String)("NombreUsuario") = strUsuario And _
                       Us.Field(Of Boolean)("PrimerAcceso") _
                       Select NombresPersona = Us.Field(Of String)("NombresPersona"), ApellidosPersona = Us.Field(Of String)("ApellidosPersona"), _
                       NombreUsuario = Us.Field(Of String)("NombreUsuario"), _
                       Activo = Us.Field(Of Boolean)("Activo")

        If consulta.LongCount > 0 Then
            bPrimerAcceso = True
        Else
            bPrimerAcceso = False
        End If

        Return bPrimerAcceso

    End Function

    ''' <summary>
    ''' Verifica la contraseña anterior
    ''' </summary>
    Public Function VerificaContraseniaAnterior(ByVal dsAdministracionUsuario As DataSet, ByVal strUsuario As String, _
                                                ByVal strContraseniaAnteriorUsuario As String) As Boolean

        Dim bContraseniaAnterior As Boolean = True

        ' Takes the stored hash of the last row with this name and compares it with the hash of
        ' the typed password.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Where Us.Field(Of String)("NombreUsuario") = strUsuario _
                       Select ContraseniaAnterior = Us.Field(Of String)("ContraseniaUsuario")
        Dim strContraseniaAnterior As String = String.Empty
        For Each item In consulta
            strContraseniaAnterior = item
        Next

        If objSeguridad.EncriptaSH1(strContraseniaAnteriorUsuario) = strContraseniaAnterior Then
            bContraseniaAnterior = True
        Else
            bContraseniaAnterior = False
        End If

        Return bContraseniaAnterior

    End Function

    ''' <summary>
    ''' Compara la contraseña nueva con su confirmacion de nueva contraseña
    ''' </summary>
    Public Function ComparaContraseniaNueva(ByVal strContraseniaNueva As String, ByVal strConfirmarContraseniaNueva As String) As Boolean

        Dim bContraseniaCoincide As Boolean = True

        ' Both sides are trimmed, so "Clave1 " and "Clave1" count as equal here, although
        ' ModificaContrasenia itself compares them untrimmed.
        If strContraseniaNueva.Trim = strConfirmarContraseniaNueva.Trim Then
            bContraseniaCoincide = True
        Else
            bContraseniaCoincide = False
        End If

        Return bContraseniaCoincide

    End Function

    ''' <summary>
    ''' Compara la contraseña anterior con la contraseña nueva
    ''' </summary>
    Public Function ComparaContrasenias(ByVal strContraseniaAnterior As String, ByVal strContraseniaNueva As String) As Boolean

        Dim bContrasenia As Boolean = False

        ' The meaning is inverted: True when the two passwords differ, False when their hashes are
        ' equal.
        If (objSeguridad.EncriptaSH1(strContraseniaAnterior) = objSeguridad.EncriptaSH1(strContraseniaNueva)) Then
            bContrasenia = False
        Else
            bContrasenia = True
        End If

        Return bContrasenia

    End Function

    ''' <summary>
    ''' Verifica si existe en el data set 
    ''' </summary>
    Public Function VerificaRepuestaPregunta(ByVal dsAdministracionUsuario As DataSet, ByVal strUsuario As String, _
                                             ByVal strRespuesta As String) As Boolean
        Dim bRespuesta As Boolean = False
        ' Exact, case-sensitive match on the stored answer for this name. A match immediately
        ' resets the password.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Where Us.Field(Of String)("NombreUsuario") = strUsuario And _
                       Us.Field(Of String)("RespuestaPregunta") = strRespuesta _
                       Select NombresPersona = Us.Field(Of String)("NombresPersona"), ApellidosPersona = Us.Field(Of String)("ApellidosPersona"), _
                       NombreUsuario = Us.Field(Of String)("NombreUsuario"), _
                       Activo = Us.Field(Of Boolean)("Activo")

        If consulta.LongCount > 0 Then
            bRespuesta = True
            ' Side effect: the password returns to gblContrasenia and PrimerAcceso to True in
            ' memory. Saving still depends on ReescribeLeeDataSet.
            ReseteaContrasenia(dsAdministracionUsuario, strUsuario)
        Else
            bRespuesta = False
        End If

        Return bRespuesta

    End Function

    ''' <summary>
    ''' Obtiene a los Firmantes
    ''' </summary>
    Public Function ObtieneFirmantes(ByVal dsAdministracionUsuario As DataSet) As DataTable

        Dim dtFirmante As New DataTable("Firmante")
        dtFirmante.Columns.Add(New DataColumn("NombreUsuario", GetType(String)))

        ' Same filter as the signer count in VerificaNroFirmanteNroOperador: role "Firmante", not
        ' an administrator, and active. The result is a one-column detached table of user names.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                       On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                   Where Cg.Field(Of String)("tCargo") = "Firmante" And Not Us.Field(Of Boolean)("EsAdministrador") And Us.Field(Of Boolean)("Activo") _
                       Select NombreUsuario = Us.Field(Of String)("NombreUsuario")

        Dim drFirmante As DataRow

        For Each item In consulta
            drFirmante = dtFirmante.NewRow
            drFirmante("NombreUsuario") = item
            dtFirmante.Rows.Add(drFirmante)
            dtFirmante.AcceptChanges()
        Next

        Return dtFirmante

    End Function

    ''' <summary>
    ''' Solicita que el usuario ya no sea FIrmante a partir de cierta fecha
    ''' </summary>
    Public Function AdicionaFirmante(ByVal dsAdministracionUsuario As DataSet, ByVal strNombreUsuario As String, ByVal bFirma As Boolean) As Boolean

        ' Adds one Firmante row per joined match, normally one. RolFirmante takes the user's
        ' current role text, whatever role that is.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                       On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                       Where Us.Field(Of String)("NombreUsuario") = strNombreUsuario _
                       Select NombreUsuario = Us.Field(Of String)("NombreUsuario"), Firmante = Cg.Field(Of String)("tCargo")

        Dim bSolicitudFirmante As Boolean = True

        For Each item In consulta
            Dim drFirmante As DataRow = dsAdministracionUsuario.Tables("Firmante").NewRow
            drFirmante("NombreUsuario") = item.NombreUsuario
            drFirmante("RolFirmante") = item.Firmante
            drFirmante("Firma") = bFirma
            ' The current time is stored as text, and the DateTime column converts it back when
            ' the row is filled.
            drFirmante("Fecha") = DateTime.Now.ToString
            dsAdministracionUsuario.Tables("Firmante").Rows.Add(drFirmante)
            dsAdministracionUsuario.Tables("Firmante").AcceptChanges()
        Next

        ' Returns True whether or not any row was added, including for an unknown name.
        Return bSolicitudFirmante

    End Function

    ''' <summary>
    ''' Verifica si no hay firmante
    ''' </summary>
    Public Function VerificaFirma(ByVal dsAdministracionUsuario As DataSet) As Boolean

        Dim bNoHayFirmante As Boolean = False

        ' Returns True when the Firmante table is empty or every row has Firma True. One row with
        ' Firma False makes it return False.
        If dsAdministracionUsuario.Tables("Firmante").Rows.Count > 0 Then

            Dim consulta = From Fir In dsAdministracionUsuario.Tables("Firmante") _
                        Where Fir.Field(Of Boolean)("Firma") = False _
                     Select NombreUsuario = Fir.Field(Of String)("NombreUsuario")

            If consulta.Count > 0 Then
                bNoHayFirmante = False
            Else
                bNoHayFirmante = True
            End If

        Else
            bNoHayFirmante = True
        End If

        Return bNoHayFirmante

    End Function

    ''' <summary>
    ''' Elimina algun firmante que no fue aceptado
    ''' </summary>
    Public Sub EliminaFirmante(ByVal dsAdministracionUsuario As DataSet)

        Dim intContador As Integer
        Dim intDiferencia As Integer = dsAdministracionUsuario.Tables("Firmante").Rows.Count - 1
        If intDiferencia >= 0 Then
            ' Rows are deleted from the last index down. AcceptChanges removes each deleted row at
            ' once, which shifts the indexes after it, so counting upward would skip rows and go
            ' out of range.
            For intContador = dsAdministracionUsuario.Tables("Firmante").Rows.Count - 1 To 0 Step -1
                dsAdministracionUsuario.Tables("Firmante").Rows(intContador).Delete()
                dsAdministracionUsuario.Tables("Firmante").AcceptChanges()
            Next
        End If

    End Sub

    ''' <summary>
    ''' Verificar que exista por lo menos dos firmantes
    ''' y un operador
    ''' </summary>
    Public Function VerificaNroFirmanteNroOperador(ByVal dsAdministracionUsuario As DataSet) As Boolean

        Dim bExisteMinimoFirmanteOperador As Boolean = False

        ' If the set has no Usuario table the result stays False.
        If Not dsAdministracionUsuario.Tables("Usuario") Is Nothing Then

            '' Firmantes
            Dim consultaF = From Us In dsAdministracionUsuario.Tables("Usuario") _
                               Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                               On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                           Where Cg.Field(Of String)("tCargo") = "Firmante" And Not Us.Field(Of Boolean)("EsAdministrador") And Us.Field(Of Boolean)("Activo") _
                               Select NombreUsuario = Us.Field(Of String)("NombreUsuario")

            '' Operador
            Dim consultaO = From Us In dsAdministracionUsuario.Tables("Usuario") _
                               Join Cg In dsAdministracionUsuario.Tables("Cargo") _
                               On Us.Field(Of Int16)("IdCargo") Equals Cg.Field(Of Int16)("IdCargo") _
                           Where Cg.Field(Of String)("tCargo") = "Operador" And Us.Field(Of Boolean)("Activo") _
                               Select NombreUsuario = Us.Field(Of String)("NombreUsuario")

            ' Requires at least 2 active, non-administrator signers and at least 1 active
            ' operator. Two signers and no operator give False, as does one signer with any number
            ' of operators.
            If consultaF.Count >= 2 Then

                If consultaO.Count >= 1 Then
                    bExisteMinimoFirmanteOperador = True
                Else
                    bExisteMinimoFirmanteOperador = False
                End If

            Else

                bExisteMinimoFirmanteOperador = False

            End If

        End If

        Return bExisteMinimoFirmanteOperador

    End Function

    ''' <summary>
    ''' Recupera la pregunta de acuerdo al usuario
    ''' </summary>
    Public Function RecuperaPreguntaFrase(ByVal dsAdministracionUsuario As DataSet, ByVal strUsuario As String) As String

        Dim strPregunta As String = String.Empty
        ' Returns the question of the last row with this name, or String.Empty when none matches.
        Dim consulta = From Us In dsAdministracionUsuario.Tables("Usuario") _
                       Where Us.Field(Of String)("NombreUsuario") = strUsuario _
                       Select Pregunta = Us.Field(Of String)("Pregunta")

        For Each item In consulta
            strPregunta = item
        Next

        Return strPregunta

    End Function


    'Se agrego verificar entidad activa

    ''' <summary>
    ''' Se adiciona la Entidad 
    ''' </summary>
    ''' <param name="dsAdministracionUsuario">Conjunto de datos del administrador del sistema</param>
    ''' <returns>Estado de la Entidad</returns>
    ''' <remarks>Se usa al momento de registrar la primera entidad</remarks>
    Public Function VerificaEntidadActiva(ByVal dsAdministracionUsuario As DataSet) As List(Of EntidadEntity)
        Dim dtEntidad As DataTable = dsAdministracionUsuario.Tables("Entidad")
        ' A loaded set without an Entidad table gets one added and is saved at once through
        ' ReescribeLeeDataSet, so the encrypted file carries the table from then on.
        If Nothing Is dtEntidad Then
            dtEntidad = CreaDataTableEntidad()
            dsAdministracionUsuario.Tables.Add(dtEntidad)
            ReescribeLeeDataSet(dsAdministracionUsuario)
        End If
        Dim listaEntidad As List(Of EntidadEntity) = New List(Of EntidadEntity)()

        ' Maps every Entidad row into an EntidadEntity. An empty table gives an empty list, and a
        ' null cEntidad makes Field(Of Int32) throw.
        listaEntidad = (From ent In dsAdministracionUsuario.Tables("Entidad") _
                        Select New EntidadEntity() With _
                            {
                                     .cEntidad = ent.Field(Of Int32)("cEntidad"), _
                                     .cCodigoEntidad = ent.Field(Of String)("cCodigoEntidad"), _
                                     .tSiglaEntidad = ent.Field(Of String)("tSiglaEntidad"), _
                                     .tDetalleEntidad = ent.Field(Of String)("tDetalleEntidad"), _
                                     .cTipoEntidad = ent.Field(Of String)("cTipoEntidad")
                            }).ToList

        Return listaEntidad
    End Function
    ''' <summary>
    ''' Eliminación de almacenamiento de Entidad
    ''' </summary>
    ''' <param name="dsAdministracionUsuario">DataSet de Administrador del sistema</param>
    ''' <remarks>Método que es usado al registrar la primera entidad, ya que solo se trabaja con una sola entidad</remarks>
    Public Sub EliminaEntidad(ByVal dsAdministracionUsuario As DataSet)
        ' Removes only the first row. This depends on the Entidad table existing, which
        ' VerificaEntidadActiva ensures.
        If dsAdministracionUsuario.Tables("Entidad").Rows.Count > 0 Then
            dsAdministracionUsuario.Tables("Entidad").Rows(0).Delete()
            dsAdministracionUsuario.Tables("Entidad").AcceptChanges()
        End If
    End Sub
    ''' <summary>
    ''' Adiciona la entidad de acuerdo al Registro Realizado
    ''' </summary>
    Public Sub AdicionaEntidad(ByVal dsAdministracionUsuario As DataSet, ByVal cEntidad As Int32, ByVal cCodigoEntidad As String,
                               ByVal tSiglaEntidad As String, ByVal tDetalleEntidad As String, ByVal cTipoEntidad As String)
        Dim drEntidad As DataRow
        ' Appends without checking for an existing row, so EliminaEntidad is called beforehand to
        ' keep a single entity.
        drEntidad = dsAdministracionUsuario.Tables("Entidad").NewRow
        drEntidad("cEntidad") = cEntidad
        drEntidad("cCodigoEntidad") = cCodigoEntidad
        drEntidad("tSiglaEntidad") = tSiglaEntidad
        drEntidad("tDetalleEntidad") = tDetalleEntidad
        drEntidad("cTipoEntidad") = cTipoEntidad
        dsAdministracionUsuario.Tables("Entidad").Rows.Add(drEntidad)
        dsAdministracionUsuario.Tables("Entidad").AcceptChanges()
    End Sub

End Class
