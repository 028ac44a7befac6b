Partial Public Class clsGlobal

#Region "Consultas de GetMiTabla"

    ''' <summary>
    ''' What every check of one file shares: the number of columns each row must have and the
    ''' range of Fila values of the batch being checked (FilaDesde to FilaHasta).
    ''' </summary>
    Private Class RangoDeFilas
        ''' <summary>
        ''' Set once per call from nCampos. ColumnasDistintas compares each row's separadores with
        ''' it, and ChequeoDeColumnaSinLote also derives the expected quote piece count from it.
        ''' </summary>
        Public NumeroColumnas As Integer
        ''' <summary>
        ''' Both bounds are inclusive and are compared with the row's Fila after CDec, so a range of
        ''' 1 to 50000 matches Fila 1 and Fila 50000.
        ''' </summary>
        Public FilaDesde As Integer
        Public FilaHasta As Integer

        ''' <summary>True for the rows of the range FilaDesde to FilaHasta.</summary>
        Public Function EstaEnRango(ByVal d As DataRow) As Boolean
            ' Fila is read twice. A row whose Fila is DBNull makes CDec raise an error rather than
            ' return False.
            Return CDec(d("Fila")) >= FilaDesde AndAlso CDec(d("Fila")) <= FilaHasta
        End Function

        ''' <summary>
        ''' One batch of the batched path; each batch is built from the one before it.
        ''' PiezasConComillas is the number of quote-split pieces a row must give
        ''' (2 * NumeroColumnas + 1), 0 without quotes.
        ''' </summary>
        Public Class Lote
            Public Rango As RangoDeFilas
            Public PiezasConComillas As Integer

            ''' <summary>
            ''' Copies the previous batch's range reference and piece count. With Nothing, both keep
            ''' their defaults, Rango Nothing and 0, so the caller must set Rango before EstaEnRango
            ''' is used.
            ''' </summary>
            Public Sub New(ByVal anterior As Lote)
                If anterior IsNot Nothing Then
                    ' RangoDeFilas is a class, so this copies a reference, and every Lote built
                    ' this way shares one range object.
                    Rango = anterior.Rango
                    PiezasConComillas = anterior.PiezasConComillas
                End If
            End Sub

            Public Function EstaEnRango(ByVal d As DataRow) As Boolean
                ' Delegates to the shared range, so the answer changes as soon as that range's
                ' bounds change.
                Return Rango.EstaEnRango(d)
            End Function

            ''' <summary>The checks of one batch; Columna is the 0-based column being checked.</summary>
            Public Class ChequeoDeColumna
                Public LoteActual As Lote
                Public Rango As RangoDeFilas
                ''' <summary>
                ''' Short and 0-based: nOrden 1 is Columna 0, and TieneColumna needs at least
                ''' Columna + 1 pieces.
                ''' </summary>
                Public Columna As Short

                Public Function ColumnasDistintas(ByVal r As resultadoColumnas) As Boolean
                    Return r.separadores <> Rango.NumeroColumnas
                End Function

                Public Function ComillasDistintas(ByVal r As resultadoColumnas) As Boolean
                    ' Unlike the Rango test above, the expected count comes from LoteActual, which
                    ' must be set first. With nCampos = 5 and quotes, it is 11.
                    Return r.entreComillas <> LoteActual.PiezasConComillas
                End Function

                Public Function TieneColumna(ByVal r As resultadoColumnas) As Boolean
                    ' A row with Nothing or too few pieces yields False. It is left out of every
                    ' per-column query and is never indexed; Columna 3 needs Length 4 or more.
                    Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > Columna
                End Function

                Public Function CampoVacio(ByVal r As resultadoColumnas) As resultadoCampoVacio
                    ' Indexes arregloSeparador without a bounds test, so callers filter with
                    ' TieneColumna first, as every per-column query in GetMiTabla does.
                    Return New resultadoCampoVacio With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(Columna)}
                End Function

                Public Function MinMax(ByVal r As resultadoColumnas) As resultadoMinMax
                    Return New resultadoMinMax With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(Columna)}
                End Function

                Public Function Numero(ByVal r As resultadoColumnas) As resultadoNumeros
                    Return New resultadoNumeros With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(Columna)}
                End Function

                Public Function PuntoDecimal(ByVal r As resultadoColumnas) As resultadoPuntoDecimal
                    Return New resultadoPuntoDecimal With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(Columna)}
                End Function

                Public Function NumeroEntero(ByVal r As resultadoColumnas) As resultadoNumeroEntero
                    Return New resultadoNumeroEntero With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(Columna)}
                End Function

                Public Function Fecha(ByVal r As resultadoColumnas) As resultadoFechas
                    ' Fills Fecha rather than Campo, because the date result names its value field
                    ' differently.
                    Return New resultadoFechas With {.filaRegistro = r.fila, .Fecha = r.arregloSeparador(Columna)}
                End Function
            End Class
        End Class

        ''' <summary>
        ''' The checks of the last, partial batch and of a file read in one pass; Columna is the
        ''' 0-based column being checked.
        ''' </summary>
        Public Class ChequeoDeColumnaSinLote
            Public Columna As Short
            Public Rango As RangoDeFilas

            Public Function ColumnasDistintas(ByVal r As resultadoColumnas) As Boolean
                Return r.separadores <> Rango.NumeroColumnas
            End Function

            Public Function ComillasDistintas(ByVal r As resultadoColumnas) As Boolean
                ' The expected count is computed here rather than stored: NumeroColumnas 5 gives 5
                ' * 2 + 1 = 11 pieces.
                Return r.entreComillas <> Rango.NumeroColumnas * 2 + 1
            End Function

            Public Function TieneColumna(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > Columna
            End Function

            Public Function CampoVacio(ByVal r As resultadoColumnas) As resultadoCampoVacio
                Return New resultadoCampoVacio With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(Columna)}
            End Function

            Public Function MinMax(ByVal r As resultadoColumnas) As resultadoMinMax
                Return New resultadoMinMax With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(Columna)}
            End Function

            Public Function Numero(ByVal r As resultadoColumnas) As resultadoNumeros
                Return New resultadoNumeros With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(Columna)}
            End Function

            Public Function PuntoDecimal(ByVal r As resultadoColumnas) As resultadoPuntoDecimal
                Return New resultadoPuntoDecimal With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(Columna)}
            End Function

            Public Function NumeroEntero(ByVal r As resultadoColumnas) As resultadoNumeroEntero
                Return New resultadoNumeroEntero With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(Columna)}
            End Function

            Public Function Fecha(ByVal r As resultadoColumnas) As resultadoFechas
                Return New resultadoFechas With {.filaRegistro = r.fila, .Fecha = r.arregloSeparador(Columna)}
            End Function
        End Class
    End Class

    Private Shared Function DatosDeFila(ByVal d As DataRow) As DatosASCII
        ' d(1) is the column right after Fila, which GetMiTabla moves to index 0. The line text is
        ' therefore the first column the text driver returned.
        Return New DatosASCII With {.Fila = CDec(d("Fila")), .Campos = d(1).ToString()}
    End Function

    Private Shared Function ColumnasDeLinea(ByVal d As DatosASCII) As resultadoColumnas
        ' Only fila and linea are set here. separadores, entreComillas and arregloSeparador, which
        ' the checkers read, are left to resultadoColumnas.
        Return New resultadoColumnas With {.fila = d.Fila, .linea = d.Campos}
    End Function

    Private Shared Function InicioYFinDeLinea(ByVal d As DatosASCII) As resultadoEmpiezaTerminaCon
        ' Gives the start-and-end check the same row number and line text as the other checks.
        Return New resultadoEmpiezaTerminaCon With {.fila = d.Fila, .linea = d.Campos}
    End Function

#End Region

End Class
