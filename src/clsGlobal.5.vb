Partial Public Class clsGlobal

#Region "Consultas de GetMiTabla"

    ''' <summary>
    ''' What every check of one file shares: the number of columns each row must have (ne) and
    ''' the range of Fila values of the batch being checked (nd to nc).
    ''' </summary>
    Private Class n
        Public ne As Integer
        Public nd As Integer
        Public nc As Integer

        ''' <summary>True for the rows of the range nd to nc.</summary>
        Public Function nf(ByVal d As DataRow) As Boolean
            Return CDec(d("Fila")) >= nd AndAlso CDec(d("Fila")) <= nc
        End Function

        ''' <summary>
        ''' One batch of the batched path; each batch is built from the one before it.
        ''' ng is the number of quote-split pieces a row must give (2 * ne + 1), 0 without quotes.
        ''' </summary>
        Public Class p
            Public nh As n
            Public ng As Integer

            Public Sub New(ByVal anterior As p)
                If anterior IsNot Nothing Then
                    nh = anterior.nh
                    ng = anterior.ng
                End If
            End Sub

            Public Function ni(ByVal d As DataRow) As Boolean
                Return nh.nf(d)
            End Function

            ''' <summary>The checks of one batch; nj is the 0-based column being checked.</summary>
            Public Class q
                Public nl As p
                Public nk As n
                Public nj As Short

                Public Function nm(ByVal r As resultadoColumnas) As Boolean
                    Return r.separadores <> nk.ne
                End Function

                Public Function nn(ByVal r As resultadoColumnas) As Boolean
                    Return r.entreComillas <> nl.ng
                End Function

                Public Function no(ByVal r As resultadoColumnas) As Boolean
                    Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > nj
                End Function

                Public Function np(ByVal r As resultadoColumnas) As resultadoCampoVacio
                    Return New resultadoCampoVacio With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(nj)}
                End Function

                Public Function nq(ByVal r As resultadoColumnas) As Boolean
                    Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > nj
                End Function

                Public Function nr(ByVal r As resultadoColumnas) As resultadoMinMax
                    Return New resultadoMinMax With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(nj)}
                End Function

                Public Function nt(ByVal r As resultadoColumnas) As Boolean
                    Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > nj
                End Function

                Public Function nu(ByVal r As resultadoColumnas) As resultadoNumeros
                    Return New resultadoNumeros With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(nj)}
                End Function

                Public Function nv(ByVal r As resultadoColumnas) As Boolean
                    Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > nj
                End Function

                Public Function nw(ByVal r As resultadoColumnas) As resultadoMinMax
                    Return New resultadoMinMax With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(nj)}
                End Function

                Public Function nx(ByVal r As resultadoColumnas) As Boolean
                    Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > nj
                End Function

                Public Function ny(ByVal r As resultadoColumnas) As resultadoPuntoDecimal
                    Return New resultadoPuntoDecimal With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(nj)}
                End Function

                Public Function nz(ByVal r As resultadoColumnas) As Boolean
                    Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > nj
                End Function

                Public Function oa(ByVal r As resultadoColumnas) As resultadoNumeroEntero
                    Return New resultadoNumeroEntero With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(nj)}
                End Function

                Public Function ob(ByVal r As resultadoColumnas) As Boolean
                    Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > nj
                End Function

                Public Function oc(ByVal r As resultadoColumnas) As resultadoFechas
                    Return New resultadoFechas With {.filaRegistro = r.fila, .Fecha = r.arregloSeparador(nj)}
                End Function
            End Class
        End Class

        ''' <summary>The checks of the last, partial batch; od is the 0-based column being checked.</summary>
        Public Class r
            Public od As Short
            Public oe As n

            Public Function [of](ByVal r As resultadoColumnas) As Boolean
                Return r.separadores <> oe.ne
            End Function

            Public Function og(ByVal r As resultadoColumnas) As Boolean
                Return r.entreComillas <> oe.ne * 2 + 1
            End Function

            Public Function oh(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > od
            End Function

            Public Function oi(ByVal r As resultadoColumnas) As resultadoCampoVacio
                Return New resultadoCampoVacio With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(od)}
            End Function

            Public Function oj(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > od
            End Function

            Public Function ok(ByVal r As resultadoColumnas) As resultadoMinMax
                Return New resultadoMinMax With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(od)}
            End Function

            Public Function ol(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > od
            End Function

            Public Function om(ByVal r As resultadoColumnas) As resultadoNumeros
                Return New resultadoNumeros With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(od)}
            End Function

            Public Function oo(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > od
            End Function

            Public Function op(ByVal r As resultadoColumnas) As resultadoMinMax
                Return New resultadoMinMax With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(od)}
            End Function

            Public Function oq(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > od
            End Function

            Public Function os(ByVal r As resultadoColumnas) As resultadoPuntoDecimal
                Return New resultadoPuntoDecimal With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(od)}
            End Function

            Public Function ot(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > od
            End Function

            Public Function ou(ByVal r As resultadoColumnas) As resultadoFechas
                Return New resultadoFechas With {.filaRegistro = r.fila, .Fecha = r.arregloSeparador(od)}
            End Function
        End Class

        ''' <summary>The checks of a file read in one pass; ov is the 0-based column being checked.</summary>
        Public Class s
            Public ov As Short
            Public ow As n

            Public Function ox(ByVal r As resultadoColumnas) As Boolean
                Return r.separadores <> ow.ne
            End Function

            Public Function oy(ByVal r As resultadoColumnas) As Boolean
                Return r.entreComillas <> ow.ne * 2 + 1
            End Function

            Public Function oz(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > ov
            End Function

            Public Function pa(ByVal r As resultadoColumnas) As resultadoCampoVacio
                Return New resultadoCampoVacio With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(ov)}
            End Function

            Public Function pb(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > ov
            End Function

            Public Function pc(ByVal r As resultadoColumnas) As resultadoMinMax
                Return New resultadoMinMax With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(ov)}
            End Function

            Public Function pd(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > ov
            End Function

            Public Function pe(ByVal r As resultadoColumnas) As resultadoNumeros
                Return New resultadoNumeros With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(ov)}
            End Function

            Public Function pf(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > ov
            End Function

            Public Function pg(ByVal r As resultadoColumnas) As resultadoMinMax
                Return New resultadoMinMax With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(ov)}
            End Function

            Public Function ph(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > ov
            End Function

            Public Function pi(ByVal r As resultadoColumnas) As resultadoPuntoDecimal
                Return New resultadoPuntoDecimal With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(ov)}
            End Function

            Public Function pj(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > ov
            End Function

            Public Function pk(ByVal r As resultadoColumnas) As resultadoNumeroEntero
                Return New resultadoNumeroEntero With {.filaRegistro = r.fila, .Campo = r.arregloSeparador(ov)}
            End Function

            Public Function pl(ByVal r As resultadoColumnas) As Boolean
                Return r.arregloSeparador IsNot Nothing AndAlso r.arregloSeparador.Length > ov
            End Function

            Public Function pm(ByVal r As resultadoColumnas) As resultadoFechas
                Return New resultadoFechas With {.filaRegistro = r.fila, .Fecha = r.arregloSeparador(ov)}
            End Function
        End Class
    End Class

    Private Shared Function cr(ByVal d As DataRow) As DatosASCII
        Return New DatosASCII With {.Fila = CDec(d("Fila")), .Campos = d(1).ToString()}
    End Function

    Private Shared Function dl(ByVal d As DataRow) As DatosASCII
        Return New DatosASCII With {.Fila = CDec(d("Fila")), .Campos = d(1).ToString()}
    End Function

    Private Shared Function ec(ByVal d As DataRow) As DatosASCII
        Return New DatosASCII With {.Fila = CDec(d("Fila")), .Campos = d(1).ToString()}
    End Function

    Private Shared Function cs(ByVal d As DatosASCII) As resultadoColumnas
        Return New resultadoColumnas With {.fila = d.Fila, .linea = d.Campos}
    End Function

    Private Shared Function dm(ByVal d As DatosASCII) As resultadoColumnas
        Return New resultadoColumnas With {.fila = d.Fila, .linea = d.Campos}
    End Function

    Private Shared Function ei(ByVal d As DatosASCII) As resultadoColumnas
        Return New resultadoColumnas With {.fila = d.Fila, .linea = d.Campos}
    End Function

    Private Shared Function ct(ByVal r As resultadoColumnas) As resultadoColumnas
        Return r
    End Function

    Private Shared Function cu(ByVal r As resultadoColumnas) As resultadoColumnas
        Return r
    End Function

    Private Shared Function dn(ByVal r As resultadoColumnas) As resultadoColumnas
        Return r
    End Function

    Private Shared Function dp(ByVal r As resultadoColumnas) As resultadoColumnas
        Return r
    End Function

    Private Shared Function ej(ByVal r As resultadoColumnas) As resultadoColumnas
        Return r
    End Function

    Private Shared Function ek(ByVal r As resultadoColumnas) As resultadoColumnas
        Return r
    End Function

    Private Shared Function cv(ByVal r As resultadoCampoVacio) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function cw(ByVal r As resultadoCampoVacio) As resultadoCampoVacio
        Return r
    End Function

    Private Shared Function dq(ByVal r As resultadoCampoVacio) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function dr(ByVal r As resultadoCampoVacio) As resultadoCampoVacio
        Return r
    End Function

    Private Shared Function el(ByVal r As resultadoCampoVacio) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function em(ByVal r As resultadoCampoVacio) As resultadoCampoVacio
        Return r
    End Function

    Private Shared Function cx(ByVal r As resultadoMinMax) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function cy(ByVal r As resultadoMinMax) As resultadoMinMax
        Return r
    End Function

    Private Shared Function db(ByVal r As resultadoMinMax) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function dc(ByVal r As resultadoMinMax) As resultadoMinMax
        Return r
    End Function

    Private Shared Function ds(ByVal r As resultadoMinMax) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function dt(ByVal r As resultadoMinMax) As resultadoMinMax
        Return r
    End Function

    Private Shared Function dw(ByVal r As resultadoMinMax) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function dx(ByVal r As resultadoMinMax) As resultadoMinMax
        Return r
    End Function

    Private Shared Function en(ByVal r As resultadoMinMax) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function eo(ByVal r As resultadoMinMax) As resultadoMinMax
        Return r
    End Function

    Private Shared Function er(ByVal r As resultadoMinMax) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function es(ByVal r As resultadoMinMax) As resultadoMinMax
        Return r
    End Function

    Private Shared Function cz(ByVal r As resultadoNumeros) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function da(ByVal r As resultadoNumeros) As resultadoNumeros
        Return r
    End Function

    Private Shared Function du(ByVal r As resultadoNumeros) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function dv(ByVal r As resultadoNumeros) As resultadoNumeros
        Return r
    End Function

    Private Shared Function ep(ByVal r As resultadoNumeros) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function eq(ByVal r As resultadoNumeros) As resultadoNumeros
        Return r
    End Function

    Private Shared Function dd(ByVal r As resultadoPuntoDecimal) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function df(ByVal r As resultadoPuntoDecimal) As resultadoPuntoDecimal
        Return r
    End Function

    Private Shared Function dy(ByVal r As resultadoPuntoDecimal) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function dz(ByVal r As resultadoPuntoDecimal) As resultadoPuntoDecimal
        Return r
    End Function

    Private Shared Function et(ByVal r As resultadoPuntoDecimal) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function eu(ByVal r As resultadoPuntoDecimal) As resultadoPuntoDecimal
        Return r
    End Function

    Private Shared Function dh(ByVal r As resultadoNumeroEntero) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function di(ByVal r As resultadoNumeroEntero) As resultadoNumeroEntero
        Return r
    End Function

    Private Shared Function ev(ByVal r As resultadoNumeroEntero) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function ew(ByVal r As resultadoNumeroEntero) As resultadoNumeroEntero
        Return r
    End Function

    Private Shared Function dj(ByVal r As resultadoFechas) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function dk(ByVal r As resultadoFechas) As resultadoFechas
        Return r
    End Function

    Private Shared Function ea(ByVal r As resultadoFechas) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function eb(ByVal r As resultadoFechas) As resultadoFechas
        Return r
    End Function

    Private Shared Function ey(ByVal r As resultadoFechas) As Boolean
        Return Not r.EsValida
    End Function

    Private Shared Function ez(ByVal r As resultadoFechas) As resultadoFechas
        Return r
    End Function

    Private Shared Function ed(ByVal d As DatosASCII) As resultadoEmpiezaTerminaCon
        Return New resultadoEmpiezaTerminaCon With {.fila = d.Fila, .linea = d.Campos}
    End Function

    Private Shared Function ef(ByVal r As resultadoEmpiezaTerminaCon) As Boolean
        Return Not (r.EmpiezaCon AndAlso r.TerminaCon)
    End Function

    Private Shared Function eh(ByVal r As resultadoEmpiezaTerminaCon) As resultadoEmpiezaTerminaCon
        Return r
    End Function

#End Region

End Class
