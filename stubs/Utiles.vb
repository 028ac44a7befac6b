' Stand-in for the maker's QUAVIBEX.Framework.Utiles library (not to be had): the members the
' program calls, doing the real work. Numalet writes an amount in Spanish words, the cents after it
' with the decimal mask (e.g. "00/100"); RegexUtilities checks an e-mail address.
Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace Global.QUAVIBEX.Framework.Utiles
    ''' <summary>
    ''' Numalet splits the absolute amount into a whole part and cents rounded to two places. It
    ''' spells the whole part by recursion over millions, thousands and hundreds, then appends the
    ''' separator and the cents formatted with the mask's part before the slash. For example, 1250.5
    ''' gives "mil doscientos cincuenta con 50/100".
    ''' </summary>
    Public Class Numalet
        Public Property CultureInfo As CultureInfo = CultureInfo.CurrentCulture
        Public Property MascaraSalidaDecimal As String = "00/100"
        Public Property SeparadorDecimalSalida As String = "con"

        Private Shared ReadOnly Unidades As String() = {"", "uno", "dos", "tres", "cuatro", "cinco", "seis", "siete", "ocho", "nueve", "diez", "once", "doce", "trece", "catorce", "quince", "dieciséis", "diecisiete", "dieciocho", "diecinueve", "veinte", "veintiuno", "veintidós", "veintitrés", "veinticuatro", "veinticinco", "veintiséis", "veintisiete", "veintiocho", "veintinueve"}
        Private Shared ReadOnly Decenas As String() = {"", "", "", "treinta", "cuarenta", "cincuenta", "sesenta", "setenta", "ochenta", "noventa"}
        Private Shared ReadOnly Centenas As String() = {"", "ciento", "doscientos", "trescientos", "cuatrocientos", "quinientos", "seiscientos", "setecientos", "ochocientos", "novecientos"}

        Public Function ToCustomCardinal(ByVal numero As Decimal) As String
            Dim entero As Decimal = Decimal.Truncate(Math.Abs(numero))
            Dim centavos As Integer = CInt(Decimal.Round((Math.Abs(numero) - entero) * 100))
            Dim texto As String = If(entero = 0, "cero", Letras(entero))
            If numero < 0 Then texto = "menos " & texto
            If SeparadorDecimalSalida <> String.Empty Then texto &= " " & SeparadorDecimalSalida
            Dim barra As Integer = MascaraSalidaDecimal.IndexOf("/"c)
            If barra < 0 Then Return texto & " " & centavos.ToString(MascaraSalidaDecimal, CultureInfo)
            Return texto & " " & centavos.ToString(MascaraSalidaDecimal.Substring(0, barra), CultureInfo) & MascaraSalidaDecimal.Substring(barra)
        End Function

        Private Shared Function Letras(ByVal n As Decimal) As String
            If n >= 1000000 Then
                Dim millones As Decimal = Decimal.Truncate(n / 1000000)
                Dim resto As Decimal = n - millones * 1000000
                Return (If(millones = 1, "un millón", Letras(millones) & " millones") & If(resto > 0, " " & Letras(resto), "")).Replace("uno millones", "un millones")
            End If
            If n >= 1000 Then
                Dim miles As Decimal = Decimal.Truncate(n / 1000)
                Dim resto As Decimal = n - miles * 1000
                Return If(miles = 1, "mil", Letras(miles).Replace("uno", "un") & " mil") & If(resto > 0, " " & Letras(resto), "")
            End If
            Dim c As Integer = CInt(n) \ 100, d As Integer = CInt(n) Mod 100
            If CInt(n) = 100 Then Return "cien"
            Dim t As String = Centenas(c)
            If d > 0 Then
                Dim dd As String = If(d < 30, Unidades(d), Decenas(d \ 10) & If(d Mod 10 > 0, " y " & Unidades(d Mod 10), ""))
                t = If(t = "", dd, t & " " & dd)
            End If
            Return t
        End Function
    End Class

    Public Class RegexUtilities
        Public Shared Function IsValidEmail(ByVal strIn As String) As Boolean
            If String.IsNullOrEmpty(strIn) Then Return False
            Return Regex.IsMatch(strIn, "^[^@\s""(),:;<>\[\]\\]+@([A-Za-z0-9]([A-Za-z0-9-]*[A-Za-z0-9])?\.)+[A-Za-z]{2,}$")
        End Function
    End Class
End Namespace
