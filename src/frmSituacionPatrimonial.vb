''' <summary>
''' Shows a patrimonial situation report built from consolidated balance data. On load it runs one
''' SQL query through clsGlobal.GetDataTable, binds the resulting table to the report's binding
''' source and renders the viewer. Each load runs the query again.
''' </summary>
Public Class frmSituacionPatrimonial
    Dim objGlobal As New clsGlobal
    ''' <summary>
    ''' Base rows are account totals in currency '0' with analytic '00', a nonzero balance and send
    ''' code 'IBBIS'. They are joined to the account catalog by a concatenated key that includes
    ''' currency and analytic, and to the country view by its code.
    ''' </summary>
    Private Sub frmSituacionPatrimonial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The query uses & to join strings and iif to pick values. NCuenta puts a dot before the
        ' subaccount, so chapter '1', group '1', account '1' and subaccount '01' give '111.01'.
        ' Each currency column repeats a correlated subquery for the same account, analytic, send
        ' code and country with Moneda '1' to '4'. The first copy tests for Null, so a missing row
        ' yields 0 instead of Null. Depto is always an empty string.
        Dim strSql As String = "SELECT Capitulo, p.Descripcion as Pais, '' as Depto, " & _
                      "Capitulo & Grupo & Cuenta & '.' & SubCuenta AS NCuenta ," & _
                      "	TNCCN AS CuentaDescripcion ," & _
                      "	SaldoActual as Consolidado," & _
                      "	iif((SELECT SaldoActual FROM BalanceConsolidado X WHERE S.Capitulo & S.Grupo & S.Cuenta & S.SubCuenta & S.Analitica = X.Capitulo & X.Grupo & X.Cuenta & X.SubCuenta & X.Analitica AND X.Moneda = '1' AND X.CodigoEnvio = S.CodigoEnvio AND X.CodigoPais = S.CodigoPais) Is Null,0," & _
                      "(SELECT SaldoActual FROM BalanceConsolidado X WHERE S.Capitulo & S.Grupo & S.Cuenta & S.SubCuenta & S.Analitica = X.Capitulo & X.Grupo & X.Cuenta & X.SubCuenta & X.Analitica AND X.Moneda = '1' AND X.CodigoEnvio = S.CodigoEnvio AND X.CodigoPais = S.CodigoPais)) AS Nacional," & _
                      "	iif((SELECT SaldoActual FROM BalanceConsolidado X WHERE S.Capitulo & S.Grupo & S.Cuenta & S.SubCuenta & S.Analitica = X.Capitulo & X.Grupo & X.Cuenta & X.SubCuenta & X.Analitica AND X.Moneda = '2' AND X.CodigoEnvio = S.CodigoEnvio AND X.CodigoPais = S.CodigoPais) Is Null,0," & _
                      "(SELECT SaldoActual FROM BalanceConsolidado X WHERE S.Capitulo & S.Grupo & S.Cuenta & S.SubCuenta & S.Analitica = X.Capitulo & X.Grupo & X.Cuenta & X.SubCuenta & X.Analitica AND X.Moneda = '2' AND X.CodigoEnvio = S.CodigoEnvio AND X.CodigoPais = S.CodigoPais)) AS Extranjera," & _
                      "	iif((SELECT SaldoActual FROM BalanceConsolidado X WHERE S.Capitulo & S.Grupo & S.Cuenta & S.SubCuenta & S.Analitica = X.Capitulo & X.Grupo & X.Cuenta & X.SubCuenta & X.Analitica AND X.Moneda = '3' AND X.CodigoEnvio = S.CodigoEnvio AND X.CodigoPais = S.CodigoPais) Is Null,0," & _
                      "(SELECT SaldoActual FROM BalanceConsolidado X WHERE S.Capitulo & S.Grupo & S.Cuenta & S.SubCuenta & S.Analitica = X.Capitulo & X.Grupo & X.Cuenta & X.SubCuenta & X.Analitica AND X.Moneda = '3' AND X.CodigoEnvio = S.CodigoEnvio AND X.CodigoPais = S.CodigoPais)) AS MantValor," & _
                      "	iif((SELECT SaldoActual FROM BalanceConsolidado X WHERE S.Capitulo & S.Grupo & S.Cuenta & S.SubCuenta & S.Analitica = X.Capitulo & X.Grupo & X.Cuenta & X.SubCuenta & X.Analitica AND X.Moneda = '4' AND X.CodigoEnvio = S.CodigoEnvio AND X.CodigoPais = S.CodigoPais) Is Null,0," & _
                      "(SELECT SaldoActual FROM BalanceConsolidado X WHERE S.Capitulo & S.Grupo & S.Cuenta & S.SubCuenta & S.Analitica = X.Capitulo & X.Grupo & X.Cuenta & X.SubCuenta & X.Analitica AND X.Moneda = '4' AND X.CodigoEnvio = S.CodigoEnvio AND X.CodigoPais = S.CodigoPais)) AS UFV " & _
                      "FROM BalanceConsolidado s   , mcvrCuentaContable c, vPaisISO p " & _
                      "WHERE p.SiglaPais = s.CodigoPais and " & _
                      "S.Capitulo & S.Grupo & S.Cuenta & S.SubCuenta & S.Moneda & S.Analitica = C.cncpt & CNGRP & C.cncnt & C.cnsbc & C.cnmnd & C.cncan   " & _
                      "	and S.Analitica = '00' " & _
                      "	and S.Moneda ='0' and SaldoActual <> 0" & _
                      "	and CodigoEnvio = 'IBBIS'"
        Dim dtDatos As DataTable = objGlobal.GetDataTable(strSql)

        ' The binding source feeds the report's data set, so the column aliases must match the
        ' fields the report expects. RefreshReport then renders with the new data.
        SituacionPatrimonialBindingSource.DataSource = dtDatos
        Me.rpvSituacionPatrimonial.RefreshReport()
    End Sub
End Class
