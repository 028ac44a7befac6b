''' <summary>
''' Builds an HTML report as a string in steps that must run in order. NuevoReporte writes the head
''' and heading and empties the table buffer. TablaNueva opens a table, TablaFila, Agrupar and Sumar
''' append rows, and TablaFIN closes the table. FinReporte then joins the header, the tables and the
''' closing tags. The opening of the current table is held in tTablaNueva, which already contains
''' every earlier finished table, so each TablaFIN replaces tTablas with all tables so far. Fila
''' holds the number of the open row, and -1 forces the next cell into a new row.
''' </summary>
Public Class clsFormatoHtml

#Region " DECLARACION DE VARIABLES "

    Private mConexion As String
    Private mLogin As String

    Private tArchCabecera As String
    Private tArchFin As String
    Private tTablaNueva As String
    Private tTablaFila As String
    Private tTablaFin As String
    Private tFormatoInicio As String
    Private nTamanoLetra As Integer
    Private tFormatoFin As String

    Private tTitulo As String
    Private tTablas As String
    Private t2Tab As String
    Private t3Tab As String
    Private Fila As Int16

#End Region

#Region " PROPIEDADES "

    Public Property TamanoLetra() As Int32

        Get
            Return nTamanoLetra
        End Get

        Set(ByVal value As Int32)
            nTamanoLetra = value
        End Set

    End Property

    Public Property Titulo() As String

        Get
            Return tTitulo
        End Get

        Set(ByVal value As String)
            tTitulo = value
        End Set

    End Property

#End Region

#Region " CONSTRUCTORES "

    ''' <summary>
    ''' t2Tab and t3Tab start with a line feed, so each row and each cell begins on a new, indented
    ''' line of the output.
    ''' </summary>
    Public Sub New()
        tTablas = "" & ControlChars.Lf
        t2Tab = ControlChars.Lf & ControlChars.Tab & ControlChars.Tab
        t3Tab = ControlChars.Lf & ControlChars.Tab & ControlChars.Tab & ControlChars.Tab
    End Sub

#End Region

#Region " METODOS PUBLICOS "

    ' Creacion de Tabla
    Public Sub TablaNueva(ByVal Ancho As Integer, ByVal IncluirEspacio As Boolean, ByVal Borde As Boolean, Optional ByVal TamLetra As Integer = 0)

        ' Ancho is in pixels and TamLetra in points, where 0 omits the font size. For example,
        ' (600, False, True, 9) opens <Table border="1" style="width:600px;font-size:9pt"
        ' align="center">.
        Dim tBorde As String = ""
        Dim tTamLetra As String

        If Borde Then
            tBorde = "border=""1"""
        End If

        If TamLetra = 0 Then
            tTamLetra = ""
        Else
            tTamLetra = "font-size:" & TamLetra & "pt"
        End If

        ' The break is appended to the accumulated tables, so it falls between the previous table
        ' and this one.
        If IncluirEspacio Then
            tTablas &= ControlChars.Lf & ControlChars.Tab & "<br>"
        End If

        ' Prefixes every table finished so far. TablaFIN later stores this prefix plus the rows
        ' back into tTablas.
        tTablaNueva = tTablas & "<Table " & tBorde & " style=""width:" & Ancho & "px;" & tTamLetra & """ align=""center"">" & ControlChars.Lf

        If tTablas = "" Then
            tTablas = "<br>" & ControlChars.Lf
        End If

        ' Clears the row state left by the previous table. With Fila at -1 no row is open, so the
        ' first TablaFila opens one.
        tTablaFila = ""
        tTablaFin = ""
        Fila = -1

    End Sub

    'Permite añadir una Fila
    Public Sub TablaFila(ByVal NroFila As Integer, ByVal Valor As String, Optional ByVal Ancho As String = "", Optional ByVal Negrilla As Boolean = False, Optional ByVal Subrayado As Boolean = False, Optional ByVal Posicion As String = "center", Optional ByVal Fondo As Boolean = False, Optional ByVal UnirCeldas As Integer = 0)

        Dim tAncho As String
        Dim tFondo As String
        Dim tNegrillaInicio As String
        Dim tNegrillaFin As String
        Dim tSubrayadoInicio As String
        Dim tSubrayadoFin As String
        Dim tPosicion As String
        Dim tUnirCeldas As String

        ' Cells with the same NroFila as the last one share a <tr>. A different number closes the
        ' open row and opens a new one. For example, numbers 0, 0, 1 give two cells in the first
        ' row and one in the second.
        If NroFila <> Fila Then

            If tTablaFila = "" Then
                tTablaFila = t2Tab & "<tr>"
            Else
                tTablaFila &= t2Tab & "</tr>" & ControlChars.Lf & t2Tab & "<tr>"
            End If

        End If

        Fila = NroFila

        If Negrilla Then
            tNegrillaInicio = "<b>"
            tNegrillaFin = "</b>"
        Else
            tNegrillaInicio = ""
            tNegrillaFin = ""
        End If

        If Subrayado Then
            tSubrayadoInicio = "<u>"
            tSubrayadoFin = "</u>"
        Else
            tSubrayadoInicio = ""
            tSubrayadoFin = ""
        End If

        If Fondo Then
            tFondo = "style=""background-color:Silver"""
        Else
            tFondo = ""
        End If

        ' When Ancho is empty, tAncho stays Nothing and concatenates as an empty string. A value
        ' such as "25" becomes width="25%".
        If Ancho <> "" Then
            tAncho = "width=""" & Ancho & "%"""
        End If

        tPosicion = "align=""" & Posicion & """"

        If UnirCeldas <> 0 Then
            tUnirCeldas = "colspan=""" & UnirCeldas & """"
        Else
            tUnirCeldas = ""
        End If

        tFormatoInicio = "<td " & tAncho & " " & tPosicion & " " & tFondo & " valign = ""middle"" " & tUnirCeldas & ">" & tNegrillaInicio & tSubrayadoInicio
        tFormatoFin = tSubrayadoFin & tNegrillaFin & "</td>"
        tTablaFila &= t3Tab & tFormatoInicio & Valor & tFormatoFin

    End Sub

    ''' <summary>
    ''' Writes a group heading as one bold cell spanning TotalColumnas, with the silver background
    ''' only when AgrupacionPrevia is empty. Any open row is closed first. Fila -1 then makes the
    ''' next TablaFila start a new row even if it reuses the last number.
    ''' </summary>
    Public Sub Agrupar(ByVal Valor As String, ByVal TotalColumnas As Integer, Optional ByVal AgrupacionPrevia As String = "")

        Dim tCeldasAnteriores As String = t3Tab & "<td></td>" & ControlChars.Lf
        Dim tFormatoInicio As String = ""
        Dim tFondo As String

        If AgrupacionPrevia = "" Then
            tFondo = "style=""background-color:Silver"""
        Else
            tFondo = ""
        End If

        tFormatoInicio = tFormatoInicio & t3Tab & "<td " & tFondo & " valign = ""middle"" colspan=""" & TotalColumnas & """><b>"

        If tTablaFila <> "" Then
            tTablaFila &= t2Tab & "</tr>"
        End If

        ' The group row stays open like any other row; the next TablaFila or TablaFIN closes it.
        tTablaFila = tTablaFila & t2Tab & "<tr>" & ControlChars.Lf & tFormatoInicio & Valor & "</b></td>" & ControlChars.Lf
        Fila = -1

    End Sub

    'Permite Sumar; la variable Etiqueta puede ser vacia ""
    Public Sub Sumar(ByVal Valor As String(), ByVal Etiqueta As String, Optional ByVal GranTotal As Boolean = False)

        ' Entries equal to "X" produce no cell. The first other entry becomes a left-aligned cell
        ' that shows Etiqueta, not its own value. After it, "@@@" gives an empty cell and anything
        ' else is parsed with CDec and shown right-aligned. Example: {"X","","150.5","@@@"} with
        ' "Total" gives Total on the left, 150.5 on the right, then an empty cell that keeps the
        ' previous Right alignment.
        Dim tSumatoria As String = ""
        Dim tFormatoInicio As String

        Dim ValorLineaFila As Boolean = True

        For NroValor As Integer = 0 To Valor.Length - 1

            If Valor(NroValor) <> "X" Then

                If ValorLineaFila Then
                    tFormatoInicio = "Left"
                Else

                    If Valor(NroValor) <> "@@@" Then
                        Etiqueta = CDec(Valor(NroValor))
                        tFormatoInicio = "Right"
                    Else
                        Etiqueta = ""
                    End If

                End If

                tSumatoria = tSumatoria & t3Tab & "<td align=""" & tFormatoInicio & """><b>" & Etiqueta & "</b></td>"

                ValorLineaFila = False
            End If

        Next

        If tTablaFila <> "" Then
            tTablaFila &= t2Tab & "</tr>"
        End If

        ' The sum row stays open like any other row; the next TablaFila or TablaFIN closes it.
        tTablaFila = tTablaFila & t2Tab & "<tr>" & ControlChars.Lf & tSumatoria & ControlChars.Lf
        Fila = -1

    End Sub

    ' Permite el Cierre de Tabla
    Public Sub TablaFIN()

        ' Closes the last open row and the table, then sets tTablas to this table's prefix, which
        ' holds all earlier tables, plus its rows.
        tTablaFila = tTablaFila & t2Tab & "</tr>" & ControlChars.Lf & ControlChars.Tab & "</Table>" & ControlChars.Lf & ControlChars.Lf & ControlChars.Tab
        tTablas = tTablaNueva & tTablaFila

    End Sub

    'Permite hacer un nuevo Reporte
    Public Sub NuevoReporte()

        Dim tArchTitulo() As String
        Dim tArchTituloNuevo As String

        ' Titulo must be set, since Split on Nothing throws. Its "|"-separated parts become lines
        ' of the H2 heading, and only the first part goes into <title>. For example,
        ' "Reporte|Entidad" gives the title "Reporte" and a two-line heading.
        tArchTitulo = Titulo.Split("|"c)
        tArchTituloNuevo = "<div style=""text-align:center"">" & ControlChars.Lf & ControlChars.Tab & "<H2>"

        For i As Integer = 0 To tArchTitulo.Length - 1
            If i <> 0 Then
                tArchTituloNuevo = tArchTituloNuevo & "<br>" & ControlChars.Lf & ControlChars.Tab & tArchTitulo(i)
            Else
                tArchTituloNuevo = tArchTituloNuevo & tArchTitulo(i)
            End If
        Next

        tArchTituloNuevo = tArchTituloNuevo & "</H2></div>" & ControlChars.Lf & ControlChars.Tab

        ' Empties the table buffer, so tables from an earlier report on this instance are dropped.
        tTablas = ""

        ' The font size comes from TamanoLetra as set before this call; if it was never set, the
        ' output says 0pt.
        tArchCabecera = "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & ControlChars.Lf & _
        "<html>" & ControlChars.Lf & _
        "<head> " & ControlChars.Lf & _
        "<title>" & tArchTitulo(0) & "</title>" & ControlChars.Lf & _
        "</head>" & ControlChars.Lf & _
        "<body style=""font-family:Arial; font-size:" & nTamanoLetra & "pt"">" & ControlChars.Lf & _
        tArchTituloNuevo

    End Sub

    'Permite el Fin de Reporte
    Public Function FinReporte() As String

        ' Resets no state, so calling it again returns the same document plus whatever was added
        ' since.
        tArchFin = ControlChars.Lf & ControlChars.Lf & "</body>" & ControlChars.Lf & "</html>"

        Return tArchCabecera & tTablas & tArchFin

    End Function

#End Region

End Class
