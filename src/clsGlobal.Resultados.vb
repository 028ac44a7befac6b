' Holds per-row validation results for delimited text lines that are checked before they reach the
' database. Each nested class takes a line or field through a property setter and computes its
' verdict in that same setter: quote presence, leading or trailing quote, column count, date
' format, emptiness, length or numeric range, number, integer or decimal places. The checks read
' shared clsGlobal settings such as the separator, quote marker, date format, data type, minimum
' and maximum, whether blanks are allowed and the decimal count. Those settings must be in place
' before the text property is assigned, and changing them later does not recompute an existing
' result. The row number (fila or filaRegistro) is never derived from the text, and where a class
' writes Mensaje it does so only on failure, so the message means something only when EsValida is
' False.
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Data.Common

Partial Public Class clsGlobal


    ''' <summary>
    ''' Plain carrier that pairs a row number (Fila) with that row's field text (Campos); it has no
    ''' logic of its own.
    ''' </summary>
    Public Class DatosASCII

        Public Fila As Decimal
        Public Campos As String

    End Class

#Region "Validaciones de campos; esto antes de llegar a la BD"

    ''' <summary>
    ''' Records whether a line contains a double-quote character. Contiene is computed only when
    ''' linea is set to a non-empty value, so a null or empty line leaves it at its previous value
    ''' (False on a new object). fila is stored independently of the line.
    ''' </summary>
    Private Class resultadoComilla

        Private _linea As String
        Private _Contiene As Boolean
        Private _fila As Decimal

        Public Property linea As String
            Get
                Return _linea
            End Get
            Set(tValue As String)
                _linea = tValue
                If Not String.IsNullOrEmpty(_linea) Then

                    Contiene = _linea.Contains(Chr(34))
                    fila = _fila
                End If
            End Set
        End Property

        Public Property Contiene As Boolean
            Get
                Return _Contiene
            End Get
            Set(tValue As Boolean)
                _Contiene = tValue
            End Set
        End Property

        Public Property fila As Decimal
            Get
                Return _fila
            End Get
            Set(tValue As Decimal)
                _fila = tValue
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Records whether a line begins and ends with the global quote marker gbltEstaEntreComillas,
    ''' compared as a whole string by StartsWith and EndsWith. Both flags are updated only for a
    ''' non-empty line; otherwise they keep their earlier values.
    ''' </summary>
    Private Class resultadoEmpiezaTerminaCon

        Private _linea As String
        Private _EmpiezaCon As Boolean
        Private _TerminaCon As Boolean
        Private _fila As Decimal

        Public Property linea As String
            Get
                Return _linea
            End Get
            Set(tValue As String)
                _linea = tValue
                If Not String.IsNullOrEmpty(_linea) Then
                    ' The two flags are set independently, so a line quoted at only one end can be
                    ' told apart from one quoted at both ends.
                    EmpiezaCon = _linea.StartsWith(gbltEstaEntreComillas)
                    TerminaCon = _linea.EndsWith(gbltEstaEntreComillas)
                    fila = _fila
                End If
            End Set
        End Property

        Public Property EmpiezaCon As Boolean
            Get
                Return _EmpiezaCon

            End Get
            Set(bValue As Boolean)
                _EmpiezaCon = bValue
            End Set
        End Property

        Public Property TerminaCon As Boolean
            Get
                Return _TerminaCon
            End Get
            Set(bValue As Boolean)
                _TerminaCon = bValue
            End Set
        End Property

        Public Property fila As Decimal
            Get
                Return _fila
            End Get
            Set(tValue As Decimal)
                _fila = tValue
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Splits a line into columns and records the piece counts. All the work happens in the linea
    ''' setter, which uses the global separator and, when quoting is on, the double-quote character.
    ''' </summary>
    Public Class resultadoColumnas ' VALIDACION #4: 

        Private _arregloSeparador As String() 'Arreglo de lineas separadas por separadores (;)
        Private _arregloComillas As String() 'Arreglo de lineas sperdas por comillas (") 
        Private _linea As String 'Linea a evaluar
        Private _separadores As Int16 'Cantidad de separadores (;) en una linea
        Private _entreComillas As Int16 'Cantidad de separadores (") en una linea una linea
        Private _fila As Decimal


        Public Property arregloSeparador As String()
            Get
                Return _arregloSeparador

            End Get
            Set(value As String())
                _arregloSeparador = value
            End Set
        End Property

        Property arregloComillas As String()
            Get
                Return _arregloComillas
            End Get
            Set(value As String())
                _arregloComillas = value
            End Set
        End Property

        Public Property linea As String
            Get
                Return _linea
            End Get
            Set(tValue As String)
                _linea = tValue

                If gblbEstaEntreComillas Then

                    ' The quote split is taken from the line as received, before the outer marker
                    ' is removed. entreComillas therefore holds the piece count, which is one more
                    ' than the number of quote characters: "a";"b" splits into five pieces ("", a,
                    ' ;, b, "") for four quotes.
                    _arregloComillas = _linea.Split(CChar(Chr(34)))
                    entreComillas = CShort(arregloComillas.Length)

                    ' Substring drops exactly one character from the front and one from the back,
                    ' and the inner quotes stay, so "a";"b" becomes a";"b before the separator
                    ' split.
                    If _linea.StartsWith(gbltEstaEntreComillas) Then _linea = _linea.Substring(1, _linea.Length - 1)
                    If _linea.EndsWith(gbltEstaEntreComillas) Then _linea = _linea.Substring(0, _linea.Length - 1)

                End If

                If Not String.IsNullOrEmpty(_linea) Then

                    ' separadores receives the number of pieces, not the number of separators.
                    ' With separator ;, a";"b gives two pieces (a" and "b) and a;b;c gives three.
                    ' StringSplitOptions.None keeps empty pieces, so a;;c also gives three and a
                    ' trailing ; adds one. CShort raises OverflowException above 32767 pieces.
                    _arregloSeparador = _linea.Split(New String() {gbltSeparador}, StringSplitOptions.None)
                    separadores = CShort(arregloSeparador.Length)

                    fila = _fila

                Else

                    ' An empty line, including one left empty after the marker is stripped, counts
                    ' as one column, the same result as splitting a line with a single field.
                    separadores = 1
                    fila = _fila

                End If

            End Set
        End Property

        Public Property separadores As Int16
            Get
                Return _separadores
            End Get
            Set(bValue As Int16)
                _separadores = bValue
            End Set
        End Property

        Public Property entreComillas As Int16
            Get
                Return _entreComillas
            End Get
            Set(bValue As Int16)
                _entreComillas = bValue
            End Set
        End Property

        Public Property fila As Decimal
            Get
                Return _fila
            End Get
            Set(tValue As Decimal)
                _fila = tValue
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Checks a date field against the global format gblFormatoFecha. The verdict is computed when
    ''' Fecha is set; this class never writes Mensaje itself.
    ''' </summary>
    Public Class resultadoFechas ' VALIDACION #6

        Private _filaRegistro As Decimal
        Private _fecha As String
        Private _esValida As Boolean
        Private _mensaje As String

        Public Property filaRegistro As Decimal
            Get
                Return _filaRegistro
            End Get
            Set(lValue As Decimal)
                _filaRegistro = lValue
            End Set
        End Property

        Public Property Fecha As String
            Get
                Return _fecha
            End Get
            Set(tValue As String)
                ' Visual Basic's Trim turns Nothing into an empty string, so a null date reaches
                ' EsFechaValida as "" and is accepted.
                _fecha = Trim(tValue)
                EsValida = EsFechaValida(_fecha)
                filaRegistro = _filaRegistro
            End Set
        End Property

        Public Property EsValida As Boolean
            Get
                Return _esValida
            End Get
            Set(bValue As Boolean)
                _esValida = bValue
            End Set
        End Property

        Public Property Mensaje As String
            Get
                Return _mensaje
            End Get
            Set(bValue As String)
                _mensaje = bValue
            End Set
        End Property

        Private Function EsFechaValida(dFecha As String) As Boolean
            ' Every occurrence of the quote marker is removed before parsing, not only the outer
            ' ones; the stored Fecha keeps its quotes.
            If gblbEstaEntreComillas Then dFecha = dFecha.Replace(gbltEstaEntreComillas, "").Trim()

            Dim lbReturn As Boolean = True
            ' An empty or blank date counts as valid; only non-empty text is parsed.
            If dFecha.Trim().Length > 0 Then

                Dim vFecha As Date
                ' TryParseExact with InvariantCulture requires the text to match the format
                ' exactly and to name a real calendar day. With a format such as dd/MM/yyyy, text
                ' in another layout fails, and so does a day that does not exist in its month.
                If DateTime.TryParseExact(dFecha, gblFormatoFecha, Globalization.CultureInfo.InvariantCulture,
                                          Globalization.DateTimeStyles.None, vFecha) = False Then
                    lbReturn = False
                End If

            End If
            Return lbReturn
        End Function


    End Class

    ''' <summary>
    ''' Flags a field that is empty or only whitespace. EsValida is False in that case and True
    ''' otherwise, computed when Campo is set.
    ''' </summary>
    Public Class resultadoCampoVacio ' VALIDACION #7

        Private _filaRegistro As Decimal
        Private _Campo As String
        Private _esValida As Boolean

        Public Property filaRegistro As Decimal
            Get
                Return _filaRegistro
            End Get
            Set(lValue As Decimal)
                _filaRegistro = lValue
            End Set
        End Property

        Public Property Campo As String
            Get

                Return _Campo

            End Get
            Set(tValue As String)
                ' Trim(Nothing) gives an empty string, so a null field is reported as empty
                ' instead of raising an error.
                _Campo = Trim(tValue)
                EsValida = EsCampoValido(_Campo)
                filaRegistro = _filaRegistro
            End Set
        End Property

        Public Property EsValida As Boolean
            Get

                Return _esValida

            End Get
            Set(bValue As Boolean)
                _esValida = bValue
            End Set
        End Property

        Private Function EsCampoValido(tCampo As String) As Boolean
            Dim lbCampoValido As Boolean = True

            If Trim(tCampo).Length <= 0 Then lbCampoValido = False

            Return lbCampoValido

        End Function

    End Class

    ''' <summary>
    ''' Checks a field against gblValorMinimo and gblValorMaximo according to gblTipoDato. For
    ''' "Text" the bounds limit the character count, and for "Number" they limit the numeric value.
    ''' Any other gblTipoDato leaves EsValida True.
    ''' </summary>
    Public Class resultadoMinMax 'VALIDACION #8

        Private _filaRegistro As Decimal
        Private _Campo As String
        Private _esValida As Boolean
        Private _mensaje As String

        Public Property filaRegistro As Decimal
            Get

                Return _filaRegistro

            End Get
            Set(lValue As Decimal)
                _filaRegistro = lValue
            End Set
        End Property

        Public Property Campo As String
            Get
                Return Trim(_Campo)
            End Get
            Set(tValue As String)
                ' _Campo must be assigned before EsCampoValido runs, because that function reads
                ' the Campo property rather than only its parameter.
                _Campo = Trim(tValue)
                EsValida = EsCampoValido(_Campo)
                filaRegistro = _filaRegistro
            End Set
        End Property

        Public Property EsValida As Boolean
            Get

                Return _esValida

            End Get
            Set(bValue As Boolean)
                _esValida = bValue
            End Set
        End Property

        Public Property Mensaje As String
            Get
                Return _mensaje
            End Get
            Set(value As String)
                _mensaje = value
            End Set
        End Property

        Private Function EsCampoValido(tCampo As String) As Boolean
            Dim lbReturn As Boolean = True

            ' The type names are compared case-sensitively, so "text" or "TEXT" matches neither
            ' branch and the field passes.
            If gblTipoDato = "Text" Then

                Dim lcComilla As String = Chr(34)


                ' An empty text field passes without a message whatever gblValorMinimo is. With
                ' minimum 1 and maximum 10, "ABCDEFGHIJK" (11 characters) fails the length test,
                ' while "AB'C" passes the length test and then fails the quote check.
                If Campo.Length > 0 Then
                    If ((CDec(Campo.Length) < gblValorMinimo) Or (gblValorMaximo < CDec(Campo.Length))) Then
                        lbReturn = False
                        _mensaje = "EL TEXTO DEL CAMPO DEBE SER DIFERENTE DE NULO O VACIO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " & CStr(gblValorMinimo.ToString()) & " CARACTER(ES) Y VALOR MAXIMO DE: " & CStr(gblValorMaximo.ToString()) & " CARACTER(ES)."
                    Else

                        ' Quotes are looked for only once the length is in range, so an over-long
                        ' field that also has quotes reports only the length message.
                        If InStr(Campo.Trim(), "'") > 0 Or InStr(Campo.Trim(), """") > 0 Then
                            _mensaje = "EN EL CAMPO TEXTO NO DEBE(N) EXISTIR COMILLAS DOBLES O SIMPLES (" & lcComilla & " o ') Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " & CStr(gblValorMinimo.ToString()) & " CARACTER(ES) Y VALOR MAXIMO DE: " & CStr(gblValorMaximo.ToString()) & " CARACTER(ES)."
                            lbReturn = False
                        End If

                    End If

                End If

            Else

                If gblTipoDato = "Number" Then

                    ' With blanks allowed and bounds 1 to 100, a blank field and "0" pass, while
                    ' "150" fails the range and "abc" fails the type test, each with its own
                    ' message.
                    If gblPermiteVacio Then

                        If tCampo.Trim() <> String.Empty Then

                            If (IsNumeric(Campo)) Then

                                ' Zero, the empty value of a number, passes here whatever
                                ' gblValorMinimo is. Any other value, negatives too, gets the range check.
                                If (CBool(CDbl(Campo.Trim()) <> 0)) Then

                                    If ((CDec(Campo) < gblValorMinimo) Or (gblValorMaximo < CDec(Campo))) Then
                                        lbReturn = False
                                        _mensaje = "EL NUMERO DEL CAMPO DEBE SER DIFERENTE DE VACIO O NULO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + gblValorMinimo.ToString() + " Y VALOR MAXIMO DE: " + gblValorMaximo.ToString() + "."
                                    End If

                                End If


                            Else

                                lbReturn = False
                                _mensaje = "EL VALOR DEL CAMPO DEBE SER DE TIPO NUMERICO, DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + gblValorMinimo.ToString() + " Y VALOR MAXIMO DE: " + gblValorMaximo.ToString() + "."

                            End If

                        End If

                    Else

                        ' Without blanks, IsNumeric("") is False, so a blank field fails with the
                        ' type message, and zero is range-checked like any other value: with
                        ' minimum 1, "0" fails here. Text such as 1E+30 passes IsNumeric but
                        ' exceeds Decimal, so CDec raises OverflowException.
                        If (IsNumeric(Campo)) Then

                            If ((CDec(Campo) < gblValorMinimo) Or (gblValorMaximo < CDec(Campo))) Then
                                lbReturn = False
                                _mensaje = "EL NUMERO DEL CAMPO DEBE SER DIFERENTE DE VACIO O NULO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + gblValorMinimo.ToString() + " Y VALOR MAXIMO DE: " + gblValorMaximo.ToString() + "."
                            End If


                        Else

                            lbReturn = False
                            _mensaje = "EL VALOR DEL CAMPO DEBER SER DE TIPO NUMERICO, DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + gblValorMinimo.ToString() + " Y VALOR MAXIMO DE: " + gblValorMaximo.ToString() + "."

                        End If

                    End If
                End If

            End If


            Return lbReturn

        End Function

        ''' <summary>
        ''' Compares the trimmed length of its Campo parameter with the bounds for both "Text" and
        ''' "Number". In the Number branch the character count is still what is checked, so with
        ''' bounds 1 to 3, "1000" fails for having four characters, not for its value. An empty
        ''' field returns True, and _mensaje is set on failure.
        ''' </summary>
        Private Function EsValidaMinMax(ByVal Campo As String, ByVal nFila As Decimal, ByVal bEsValido As Boolean) As Boolean

            Dim lbReturn As Boolean = True

            If gblTipoDato = "Text" Then


                If Campo.Trim.Length > 0 Then
                    If ((CDec(Campo.Trim().Length) < gblValorMinimo) Or (gblValorMaximo < CDec(Campo.Trim.Length))) Then
                        _mensaje = "EL TEXTO DEL CAMPO DEBE SER DIFERENTE DE NULO O VACIO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + gblValorMinimo.ToString() + " CARACTER(ES) Y VALOR MAXIMO DE: " + gblValorMaximo.ToString() + " CARACTER(ES)."
                        lbReturn = False
                    End If
                End If


            ElseIf gblTipoDato = "Number" Then

                If Campo.Trim.Length > 0 Then
                    If ((CDec(Campo.Trim.Length) < gblValorMinimo) Or (gblValorMaximo < CDec(Campo.Trim.Length))) Then
                        _mensaje = "EL NUMERO DEL CAMPO DEBE SER DIFERENTE DE VACIO O NULO Y/O DEBE ESTAR ENTRE EL VALOR MINIMO DE: " + gblValorMinimo.ToString() + " CARACTER(ES) Y VALOR MAXIMO DE: " + gblValorMaximo.ToString() + " CARACTER(ES)."
                        lbReturn = False
                    End If
                End If


            End If

            Return lbReturn

        End Function

    End Class

    ''' <summary>
    ''' Checks that a field is numeric by Visual Basic's IsNumeric rules, which accept forms such as
    ''' "-5" or "1E3". The verdict is computed when Campo is set.
    ''' </summary>
    Public Class resultadoNumeros ' VALIDACION #7
        Private _filaRegistro As Decimal
        Private _campo As String
        Private _esValida As Boolean

        Public Property filaRegistro As Decimal
            Get

                Return _filaRegistro

            End Get
            Set(lValue As Decimal)
                _filaRegistro = lValue
            End Set
        End Property

        Public Property Campo As String
            Get

                Return _campo

            End Get
            Set(tValue As String)

                _campo = Trim(tValue)
                EsValida = EsNumero(_campo)
                filaRegistro = _filaRegistro
            End Set
        End Property

        Public Property EsValida As Boolean
            Get
                Return _esValida
            End Get
            Set(bValue As Boolean)
                _esValida = bValue
            End Set
        End Property

        Private Function EsNumero(nNumero As String) As Boolean

            Dim lbEsNumero As Boolean = True

            ' With gblPermiteVacio on, a blank field is valid and only non-blank text must be
            ' numeric. With it off, a blank field fails, because IsNumeric("") is False.
            If gblPermiteVacio Then

                If nNumero.Trim() <> String.Empty Then
                    If Not IsNumeric(nNumero.Trim()) Then
                        lbEsNumero = False
                    End If
                End If

            Else

                If Not IsNumeric(nNumero.Trim()) Then
                    lbEsNumero = False
                End If

            End If

            Return lbEsNumero

        End Function

    End Class

    ''' <summary>
    ''' Checks for a whole number written without a decimal point or leading zeros; the verdict is
    ''' computed when Campo is set.
    ''' </summary>
    Private Class resultadoNumeroEntero 'VALIDACION #8

        Private _filaRegistro As Decimal
        Private _campo As String
        Private _esValida As Boolean

        Public Property filaRegistro As Decimal
            Get
                Return _filaRegistro
            End Get
            Set(lValue As Decimal)
                _filaRegistro = lValue
            End Set
        End Property

        Public Property Campo As String
            Get
                Return _campo
            End Get
            Set(tValue As String)
                _campo = Trim(tValue)
                EsValida = EsNumeroEnteroValido(_campo)
                filaRegistro = _filaRegistro
            End Set
        End Property

        Public Property EsValida As Boolean
            Get
                Return _esValida
            End Get
            Set(bValue As Boolean)
                _esValida = bValue
            End Set
        End Property


        Private Function EsNumeroEnteroValido(ByVal nNumero As String) As Boolean

            Dim lbReturn As Boolean = True
            Dim nPos As Integer

            ' nNumero arrives trimmed from the Campo setter. Numeric text fails if it has a "."
            ' anywhere, so "12.0" fails, or if it starts with 0 and has more characters, so "007"
            ' fails while "0" passes. A sign or exponent is not looked at, so "-5" and "1E3" are
            ' valid.
            If IsNumeric(nNumero) Then

                If nNumero.Trim().Length > 0 Then

                    nPos = InStr(nNumero.Trim(), ".")

                    If nPos > 0 Then
                        lbReturn = False
                    Else

                        If nNumero.Substring(0, 1) = "0" Then
                            If nNumero.Length > 1 Then
                                lbReturn = False
                            End If
                        Else
                            lbReturn = True
                        End If

                    End If

                End If

            Else

                ' Non-numeric text passes only when blank, so an empty field passes this check
                ' whatever gblPermiteVacio says.
                If nNumero.Trim() = String.Empty Then
                    lbReturn = True
                Else
                    lbReturn = False
                End If


            End If


            Return lbReturn

        End Function

    End Class

    ''' <summary>
    ''' Checks that a number has an integer part and no more than gblCantidadDecimal digits after
    ''' the point. A number without a point passes, and Mensaje is set only on failure.
    ''' </summary>
    Public Class resultadoPuntoDecimal 'VALIDACION #9

        Private _filaRegistro As Decimal
        Private _campo As String
        Private _esValida As Boolean
        Private _mensaje As String

        Public Property filaRegistro As Decimal
            Get
                Return _filaRegistro
            End Get
            Set(lValue As Decimal)
                _filaRegistro = lValue
            End Set
        End Property

        Public Property Campo As String
            Get
                Return _campo
            End Get
            Set(tValue As String)
                _campo = Trim(tValue)
                EsValida = EsDecimalValido(_campo)
                filaRegistro = _filaRegistro
            End Set
        End Property

        Public Property EsValida As Boolean
            Get
                Return _esValida
            End Get
            Set(bValue As Boolean)
                _esValida = bValue
            End Set
        End Property

        Public Property Mensaje As String
            Get
                Return _mensaje
            End Get
            Set(bValue As String)
                _mensaje = bValue
            End Set
        End Property

        Private Function EsDecimalValido(nNumero As String) As Boolean

            Dim lbReturn As Boolean = True
            Dim nPos As Integer
            Dim nDigitosDecimales As Integer
            Dim nTotalDigito As Integer

            ' Both branches apply the same checks. With gblPermiteVacio on, a blank field returns
            ' True before IsNumeric is reached; with it off, a blank field fails IsNumeric and
            ' gets the not-a-valid-number message.
            If gblPermiteVacio Then

                If nNumero.Trim() <> String.Empty Then

                    If IsNumeric(nNumero) Then

                        If nNumero.Trim().Length > 0 Then

                            ' InStr is 1-based, so nPos is the point's position counting from 1,
                            ' and 0 means there is no point, in which case nothing more is
                            ' checked.
                            nPos = InStr(nNumero.Trim(), ".")

                            If nPos > 0 Then

                                nTotalDigito = nNumero.Trim().Length

                                ' This is the number of characters after the point, length minus
                                ' nPos. For "12.345", length 6 and nPos 3 give 3 decimals, which
                                ' fails when gblCantidadDecimal is 2 and passes when it is 3.
                                nDigitosDecimales = Convert.ToInt32(nNumero.Trim().Substring(nPos, Convert.ToInt32(nTotalDigito.ToString) - nPos).Length.ToString)

                                If nDigitosDecimales > gblCantidadDecimal Then
                                    _mensaje = "EL VALOR NUMERICO DEBE TENER: '" & gblCantidadDecimal & "' DIGITOS DECIMALES, EL VALOR ACTUAL: '" & nNumero.Trim().ToString() & "' TIENE MAS DIGITOS DECIMALES DE LO ESTABLECIDO."
                                    lbReturn = False

                                Else

                                    ' The characters before the point must be numeric on their
                                    ' own. ".5" leaves an empty prefix and "-.5" leaves "-", so
                                    ' both are rejected for lacking an integer part, while "0.5"
                                    ' passes.
                                    If Not IsNumeric(nNumero.Trim.Substring(0, nPos - 1)) Then
                                        _mensaje = "EL VALOR NUMERICO DEL CAMPO: '" & nNumero.Trim().ToString() & "' NO TIENE LA PARTE ENTERA."
                                        lbReturn = False
                                    End If


                                End If

                            End If

                        End If


                    Else

                        _mensaje = "EL VALOR NUMERICO DEL CAMPO: '" & nNumero.Trim().ToString() & "' NO ES UN NUMERO VALIDO."
                        lbReturn = False

                    End If
                End If


            Else

                If IsNumeric(nNumero) Then

                    If nNumero.Trim().Length > 0 Then

                        nPos = InStr(nNumero.Trim(), ".")

                        If nPos > 0 Then


                            nTotalDigito = nNumero.Trim().Length

                            ' Same derivation as in the branch above: "7.125" has length 5 and
                            ' nPos 2, giving 3 decimal digits.
                            nDigitosDecimales = Convert.ToInt32(nNumero.Trim().Substring(nPos, Convert.ToInt32(nTotalDigito.ToString) - nPos).Length.ToString)

                            If nDigitosDecimales > gblCantidadDecimal Then
                                _mensaje = "EL VALOR NUMERICO DEBE TENER: '" & gblCantidadDecimal & "' DIGITOS DECIMALES, EL VALOR ACTUAL: '" & nNumero.Trim().ToString() & "' TIENE MAS DIGITOS DECIMALES DE LO ESTABLECIDO."
                                lbReturn = False

                            Else

                                If Not IsNumeric(nNumero.Trim.Substring(0, nPos - 1)) Then
                                    _mensaje = "EL VALOR NUMERICO DEL CAMPO: '" & nNumero.Trim().ToString() & "' NO TIENE LA PARTE ENTERA."
                                    lbReturn = False
                                End If


                            End If

                        End If

                    End If

                Else

                    _mensaje = "EL VALOR NUMERICO DEL CAMPO: '" & nNumero.Trim().ToString() & "' NO ES UN NUMERO VALIDO."
                    lbReturn = False

                End If

            End If

            Return lbReturn

        End Function

    End Class

#End Region

    ''' <summary>
    ''' Wraps a single text value, exposed as Campos and stored in _Campito, with no processing.
    ''' </summary>
    Private Class CamposArchivo

        Private _Campito As String

        Public Property Campos As String
            Get
                Return _Campito
            End Get
            Set(ByVal value As String)
                _Campito = value
            End Set
        End Property

    End Class


End Class
