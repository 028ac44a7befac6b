Module modCliente
    ''' <summary>
    ''' Module fields initialize in declaration order on first use of the module, so these helpers
    ''' run once at that point.
    ''' </summary>
    Public strRutaProyectoGlobal As String = GetRutaAbsoluta()
    Public gblcVersion As Integer = 0
    Public gblVersion As String = String.Empty
    Public gblMail As String = String.Empty
    Public gblcPeriodicidad As Integer = 0
    Public gblcMercado As Integer = 0
    Public gblUsuarioOperadorEntidad As String = String.Empty
    Public gblUsuarioAutorizadorEntidad As String = String.Empty
    ''' <summary>
    ''' Defaults to yesterday, taken when the module loads.
    ''' </summary>
    Public gblFechaSeleccionada As Date = Now.Date.AddDays(-1)
    Public gblVersionActualClickOnce As String = GetVersionActualClickOnce()
    ''' <summary>
    ''' Missing keys make Trim throw, which stops the whole module from initializing. CodSistema
    ''' must hold an integer.
    ''' </summary>
    Public CodSistema As Integer = System.Configuration.ConfigurationManager.AppSettings("CodSistema").Trim()
    Public UsuarioSistema As String = System.Configuration.ConfigurationManager.AppSettings("UsuarioSistema").Trim()
    Public UsuarioContrasenia As String = System.Configuration.ConfigurationManager.AppSettings("UsuarioContrasenia").Trim()
    Public RolSistema As String = System.Configuration.ConfigurationManager.AppSettings("RolSistema").Trim()
    Public RolSistemaSCIP As String = System.Configuration.ConfigurationManager.AppSettings("RolSistemaSCIP").Trim()
    Public gblContrasenia As String = "CONTRASENIA_PLACEHOLDER"
    Public gbldbContrasenia As String = "DB_CONTRASENIA_PLACEHOLDER"
    Public gblUnidadSistema As String = GetUnidadSistema()

    Public gblfrmLogin As New frmLogin
    Public gblUserName As String = String.Empty
    Public gblPassword As String = String.Empty

    ''=================  Variables para las DLL's ==================
    Public gbltSeparador As String = String.Empty 'Variable de tipo String para el separador de columnas 
    Public gbltEstaEntreComillas As String = String.Empty 'Variable de tipo String para el IndexOf de las Comillas
    Public gblbEstaEntreComillas As Boolean = False 'Bandera para saber si esta entre comillas
    Public gblFormatoFecha As String = String.Empty 'Variable de tipo String para almacenar el formato de fecha, para la evaluacion de formato correcto
    Public gblTipoDato As String = String.Empty 'Variable que almacena el tipo de dato 
    Public gblPermiteVacio As Boolean = False 'Bandera para saber si permite un campo vacio o no 
    Public gblValorMinimo As Decimal = 0 'Variable de tipo Decimal para almacenar el valor minimo permitido 
    Public gblValorMaximo As Decimal = 0 'Variable de tipo Decimal para almacenar el valor maximo permitido 
    Public gblCantidadDecimal As Integer = 0 'Variable para almacenar la cantidad decimal permitida
    Public gblNumeroArchivos As Integer = 0 'Variable de tipo Entero para el numero de Archivos
    Public gblErrorFormato As Boolean = True 'Variables Bandera para errores de formato

    Public gblTipoCambio As Double = 0 'Variable que almacena el Tipo de Cambio 
    Public gblCodigoEnvio As String = String.Empty 'Variable que servira para almacenar el codigo de envio 
    Public gblFechaReporte As String = String.Empty 'Variable que almacenara la fecha del reporte 
    Public gblEsViernes As Boolean = False 'Variable que servira para preguntar si la fecha seleccionada es viernes
    Private Function GetRutaAbsoluta() As String
        Dim ruta As String = My.Application.Info.DirectoryPath
        If (InStr(ruta, "\bin\Debug") > 0) Then
            Dim limite As Integer = Convert.ToInt32(ruta.Length.ToString())
            ' 10 is the length of "\bin\Debug", so when running from the debug build folder the
            ' project root is used instead, e.g. C:\App\bin\Debug becomes C:\App.
            ruta = ruta.Substring(0, limite - 10).ToString()
        End If
        Return ruta
    End Function

    Private Function GetUnidadSistema() As [String]
        Dim _return As String = Environment.SystemDirectory
        ' The first three characters are the system drive root, e.g. "C:\" from
        ' "C:\Windows\system32", giving "C:\SeguridadQUAVIBEX".
        _return = If(_return = "", "/", _return.Substring(0, 3))
        _return &= "SeguridadQUAVIBEX"
        'No existe carpeta ? la creamos 
        If Not System.IO.Directory.Exists(_return) Then _
            System.IO.Directory.CreateDirectory(_return)
        _return &= "\"
        _return = _return
        'Devolvemoss la Ruta si pasa todas las validaciones 
        Return _return
    End Function
    Private Function GetVersionActualClickOnce() As String
        Dim _Return As String = String.Empty
        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
            Dim appoCurrentVersion As System.Version
            ' CurrentDeployment is read only after the IsNetworkDeployed check, because it throws
            ' outside a ClickOnce install.
            appoCurrentVersion = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.CurrentVersion
            _Return = appoCurrentVersion.ToString
        Else
            _Return = My.Application.Info.Version.ToString
        End If
        Return _Return
    End Function

    ''' <summary>Closes a service client, or aborts it when it cannot close cleanly.</summary>
    Public Sub CierraCliente(ByVal cliente As System.ServiceModel.ICommunicationObject)
        Try
            cliente.Close()
        Catch ex As Exception
            cliente.Abort()
        End Try
    End Sub

    Public Function ReadBinaryFile(ByVal fileName As String) As Byte()

        ' Both a missing file and any read failure return Nothing, so callers must check for it.
        If Not System.IO.File.Exists(fileName) Then Return Nothing

        Dim fs As System.IO.FileStream = Nothing
        Dim buffer() As Byte

        Try
            'Abrimos el fichero
            fs = New System.IO.FileStream(fileName, System.IO.FileMode.Open, _
                                          System.IO.FileAccess.Read)

            'Instanciamos el buffer
            ReDim buffer(CInt(fs.Length) - 1)
            'Leemos el contenido
            fs.Read(buffer, 0, CInt(fs.Length))

            'Cerramos el fichero
            fs.Close()

            Return buffer
        Catch ex As System.Exception
            'manejamos los errores o excepciones aquí
            If fs IsNot Nothing Then fs.Close()
            Return Nothing
        End Try

    End Function

End Module
