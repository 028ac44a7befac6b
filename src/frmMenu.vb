''' <summary>
''' Main MDI menu window opened after login, holding the session's user, role and entity and
''' deciding which menu items the role may see. The second constructor stores the session values,
''' and the Load handler sets the culture, fills the status bar and hides menu items by role. The
''' Cargar Información and Seguridad handlers reread the active entity through clsUsuario before
''' opening child forms. Entity, date and main screens open as MDI children, each replacing the
''' current child, while user, password, report and security screens open as modal dialogs. The form
''' passed at construction is closed along with the menu, or shown again after a password change.
''' </summary>
Public Class frmMenu

    Dim objGlobal As New clsGlobal
    Dim objEntidad As New clsEntidad
    Dim objUsuario As New clsUsuario
    Dim objDb As New dbGlobal
    ''' <summary>
    ''' User administration data from objUsuario.LeeDataSet; it is read on Load and again in Cargar
    ''' Información, and the role checks and entity lookups take it as input.
    ''' </summary>
    Dim dsAdministracionUsuario = New DataSet("AdministracionUsuario")

    Public strUsuario As String = String.Empty
    Private strContrasenia As String = String.Empty
    Public strRolUsuario As String = String.Empty
    Private strcEntidad As String = String.Empty
    Private strcCodigoEntidad As String = String.Empty
    Private strtSiglaEntidad As String = String.Empty
    Private strcTipoEntidad As String = String.Empty
    ''' <summary>
    ''' Form handed in by the caller; it is closed when the menu closes and is shown again as the
    ''' login form after a successful password change.
    ''' </summary>
    Dim frmForms As Form = Nothing

    ''' <summary>
    ''' Session entity values taken from the constructor; a value of 1 in gblcEntidad narrows the
    ''' menu on Load.
    ''' </summary>
    Dim gblcEntidad As Integer = 0
    Dim gblSiglaEntidad As String = String.Empty
    Dim gbltDetalleEntidad As String = String.Empty

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Calls Me.New() first so InitializeComponent runs before the session fields are set; these
    ''' fields must be filled before Load reads them.
    ''' </summary>
    Public Sub New(ByVal Usuario As String, ByVal Contrasenia As String, ByVal RolUsuario As String, ByVal cEntidad As Integer, ByVal SiglaEntidad As String, ByVal DetalleEntidad As String, Optional ByVal frmFormulario As Form = Nothing)
        Me.New()

        Me.strUsuario = Usuario
        Me.strContrasenia = Contrasenia
        Me.strRolUsuario = RolUsuario
        gblcEntidad = cEntidad
        gblSiglaEntidad = SiglaEntidad
        gbltDetalleEntidad = DetalleEntidad

        If Not IsNothing(frmFormulario) Then
            Me.frmForms = frmFormulario
        End If

    End Sub


    Private Sub frmMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        Me.Text = My.Settings.TituloSistema + " - *** - " + "Versión Aplicación Vigente: " + gblVersionActualClickOnce

        ' Uses the es-BO culture but forces "." as the decimal separator and "," as the group
        ' separator, so 1234.5 formatted as N2 shows as "1,234.50"; only the UI thread is
        ' affected.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-BO")
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator = "."
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyGroupSeparator = ","
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = "."
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberGroupSeparator = ","

        tsslUsuario.Text = Me.strUsuario
        tsslRolUsuario.Text = Me.strRolUsuario
        tsslVersion.Text = gblVersionActualClickOnce

        ' Reads the first row of the version table, so at least one row must exist or Rows(0)
        ' throws; the version number goes into gblcVersion, which the report menu passes on.
        Dim dtRVersion As New DataTable("Version")
        dtRVersion = objDb.ObtieneVersion()
        tsslBaseDatos.Text = dtRVersion.Rows(0).Item("tVersion").ToString
        gblcVersion = dtRVersion.Rows(0).Item("cVersion")
        gblVersion = dtRVersion.Rows(0).Item("tVersion").ToString

        ' Lee el Dataset de usuario
        dsAdministracionUsuario = objUsuario.LeeDataSet()
        tsslEntidad.Text = gbltDetalleEntidad

        ' The checks run in order and only the first match applies: an administrator keeps every
        ' item except generic capture, even when gblcEntidad is 1.
        If objUsuario.EsAdministrador(dsAdministracionUsuario, strUsuario, strRolUsuario) Then
            tsmModuloGenericoCaptura.Visible = False
        ElseIf objUsuario.EsOperador(dsAdministracionUsuario, strUsuario, strRolUsuario) Or gblcEntidad = 1 Then
            tsmiUsuario.Visible = False
            tsmiContrasenia.Visible = False
            tsmEntidad.Visible = False
            tsmiSeleccionar.Visible = False
            tsmiActualizar.Visible = False
            tsmFecha.Visible = False
            tsmiFActualizar.Visible = False
            ' For an operator, or any user in entity 1, the account, entity and date items are
            ' already hidden; entity 1 also hides the whole user menu.
            If gblcEntidad = 1 Then
                tsmUsuario.Visible = False
            End If

        ElseIf objUsuario.EsFirmante(dsAdministracionUsuario, strUsuario, strRolUsuario) Then
            tsmModuloGenericoCaptura.Visible = False
            tsmEntidad.Visible = False
            tsmiSeleccionar.Visible = False
            tsmiActualizar.Visible = False
            tsmiUsuario.Visible = False
            tsmiContrasenia.Visible = False
            tsmFecha.Visible = False
            tsmiFActualizar.Visible = False
        End If

    End Sub

    Private Sub tsmiVersion_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub tsmiCargarInformacion_Click(sender As Object, e As EventArgs) Handles tsmiCargarInformacion.Click

        ' Rereads the dataset so that the entity lookup sees current data rather than what was
        ' loaded at startup.
        dsAdministracionUsuario = objUsuario.LeeDataSet()
        Dim objEntidadEntity As New List(Of EntidadEntity)
        objEntidadEntity = objUsuario.VerificaEntidadActiva(dsAdministracionUsuario)

        ' Each pass overwrites the four fields, so they end with the values of the last entity in
        ' the list; on an empty list they keep their previous values.
        For Each objEntidadItem As EntidadEntity In objEntidadEntity
            strcEntidad = objEntidadItem.cEntidad.ToString
            strcCodigoEntidad = objEntidadItem.cCodigoEntidad.ToString
            strtSiglaEntidad = objEntidadItem.tSiglaEntidad.ToString
            strcTipoEntidad = objEntidadItem.cTipoEntidad.ToString
        Next

        gblSiglaEntidad = strtSiglaEntidad

        ' Closes the current child so that only one MDI screen is open at a time.
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Dispose()

        Dim frmPrincipal = New frmPrincipal(strUsuario, strRolUsuario, strcEntidad, strcCodigoEntidad, strtSiglaEntidad, strcTipoEntidad, gbltDetalleEntidad)
        frmPrincipal.MdiParent = Me
        frmPrincipal.Show()

    End Sub

    Private Sub tsmiUsuario_Click(sender As Object, e As EventArgs) Handles tsmiUsuario.Click
        Dim frmUsuario = New frmUsuario()
        frmUsuario.ShowDialog()
    End Sub

    Private Sub tsmiCambiarContrasenia_Click(sender As Object, e As EventArgs) Handles tsmiCambiarContrasenia.Click
        ' The dialog receives the caller's form and reports through bEsCambiado whether the
        ' password changed.
        Dim frmCambiaContrasenia = New frmCambiaContrasenia(strUsuario, frmForms)
        frmCambiaContrasenia.ShowDialog()

        If frmCambiaContrasenia.bEsCambiado Then
            ' The handler is removed first so that closing the menu does not also dispose
            ' frmForms, which is about to be shown again.
            RemoveHandler Me.FormClosing, AddressOf frmMenu_FormClosing
            Me.Dispose()
            Me.Close()
            ' Restores the saved form as the global login form with an empty, focused password
            ' box, so the user must log in again with the new password.
            If Not IsNothing(frmForms) Then
                gblfrmLogin = frmForms
                gblfrmLogin.Focus()
                gblfrmLogin.Visible = True
                gblfrmLogin.Enabled = True
                gblfrmLogin.txtContrasenia.Select()
                gblfrmLogin.txtContrasenia.Focus()
                gblfrmLogin.txtContrasenia.Text = String.Empty
            End If
        End If
    End Sub

    Private Sub tsmiReporte_Click(sender As Object, e As EventArgs) Handles tsmiReporte.Click
        ' The report dialog receives the session values plus the entity code and type from the
        ' last entity lookup, which may still be empty if no lookup has run.
        Dim frmReporte = New frmReporteMenu(strUsuario, strRolUsuario, gblcVersion, gblcEntidad, strcCodigoEntidad, gblSiglaEntidad, strcTipoEntidad, gbltDetalleEntidad)
        frmReporte.StartPosition = FormStartPosition.CenterScreen
        frmReporte.ShowDialog()
    End Sub

    Private Sub tsmiContrasenia_Click(sender As Object, e As EventArgs) Handles tsmiContrasenia.Click
        Dim frmRContrasenia = New frmReseteaContrasenia(strUsuario, strRolUsuario)
        frmRContrasenia.ShowDialog()
    End Sub

    ''' <summary>
    ''' Uses the dataset already in memory from Load or the last Cargar Información and does not
    ''' reread it.
    ''' </summary>
    Private Sub tsmiSeguridad_Click(sender As Object, e As EventArgs) Handles tsmiSeguridad.Click
        Dim objEntidadEntity As New List(Of EntidadEntity)
        objEntidadEntity = objUsuario.VerificaEntidadActiva(dsAdministracionUsuario)

        For Each objEntidadItem As EntidadEntity In objEntidadEntity
            strcEntidad = objEntidadItem.cEntidad.ToString
            strcCodigoEntidad = objEntidadItem.cCodigoEntidad.ToString
            strtSiglaEntidad = objEntidadItem.tSiglaEntidad.ToString
            strcTipoEntidad = objEntidadItem.cTipoEntidad.ToString
        Next
        gblSiglaEntidad = strtSiglaEntidad

        ' Passes gblUsuarioOperadorEntidad, not the logged-in user, together with the refreshed
        ' entity abbreviation.
        Dim frmCambiarSeguridad = New frmCambiarSeguridad(gblUsuarioOperadorEntidad, gblSiglaEntidad, gblcEntidad, gbltDetalleEntidad)
        frmCambiarSeguridad.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closes both the menu and the form passed at construction.
    ''' </summary>
    Private Sub tsmSalir_Click(sender As Object, e As EventArgs) Handles tsmSalir.Click

        Me.Dispose()
        Me.Close()

        If Not IsNothing(frmForms) Then
            frmForms.Dispose()
            frmForms.Close()
        End If
    End Sub

    Private Sub tsmiSeleccionar_Click(sender As Object, e As EventArgs) Handles tsmiSeleccionar.Click

        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Dispose()

        ' Invoca el formualrio de selección de entidad
        Dim frmEntidad As frmEntidad = New frmEntidad()
        frmEntidad.MdiParent = Me
        ' The Tag tells frmEntidad which mode to open in; the "Actualizar" handler below uses the
        ' same form with a different Tag.
        frmEntidad.Tag = "Seleccionar"
        frmEntidad.Show()
        ' The status bar is refreshed right after Show, before the user acts in the non-modal
        ' child form.
        tsslEntidad.Text = gbltDetalleEntidad
        Me.Refresh()

    End Sub

    Private Sub tsmiActualizar_Click(sender As Object, e As EventArgs) Handles tsmiActualizar.Click

        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Dispose()

        ' Invoca el formulario de actualización de entidad
        Dim frmEntidad As frmEntidad = New frmEntidad()
        frmEntidad.MdiParent = Me
        frmEntidad.Tag = "Actualizar"
        frmEntidad.Show()

    End Sub

    Private Sub tsmiFActualizar_Click(sender As Object, e As EventArgs) Handles tsmiFActualizar.Click

        ' As in the entity handlers, the current child is closed before the date form opens in
        ' "Actualizar" mode.
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Dispose()

        ' Invoca el formulario de actualización de fecha
        Dim frmFecha As frmFecha = New frmFecha()
        frmFecha.MdiParent = Me
        frmFecha.Tag = "Actualizar"
        frmFecha.Show()

    End Sub

    ''' <summary>
    ''' Runs on any close that is not a password change, so the caller's form is disposed along with
    ''' the menu.
    ''' </summary>
    Private Sub frmMenu_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Me.Dispose()
        Me.Close()

        If Not IsNothing(frmForms) Then
            frmForms.Dispose()
            frmForms.Close()
        End If
    End Sub

End Class
