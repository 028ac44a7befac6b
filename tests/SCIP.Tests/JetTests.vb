Imports SCIP

''' <summary>
''' The Jet SQL the program writes, run through clsGlobal and dbGlobal on the shipped database.
''' </summary>
Public Class JetTests
    Private ReadOnly objGlobal As New clsGlobal()

    <Fact>
    Public Sub FechasEntreNumeralesYTextoDeFecha()
        Dim db As New dbGlobal()
        ' Dates are written and read back both as #yyyy/mm/dd# and as #yyyy-mm-dd# literals, while
        ' DataTable.Select takes #m/d/yyyy#.
        db.InsertarFecha(#3/2/2026#)
        Assert.Equal(1, objGlobal.GetDataTable("SELECT fhabil FROM mcvrFechaHabil WHERE fhabil = #2026/03/02#").Rows.Count)
        Assert.Equal(#3/2/2026#, CDate(db.ListaFecha().Select("fhabil = #3/2/2026#")(0)("fhabil")))
        db.EliminarFecha(#3/2/2026#)
        Assert.Equal(0, objGlobal.GetDataTable("SELECT fhabil FROM mcvrFechaHabil WHERE fhabil = #2026-03-02#").Rows.Count)
    End Sub

    <Fact>
    Public Sub DialectoDeJet()
        ' Checks Jet's IIF, SWITCH, MID, & and /: & treats NULL as empty and ISNULL's False as 0,
        ' giving "ASF0", and 7/2 gives 3.5, not 3.
        Dim t As DataTable = objGlobal.GetDataTable("SELECT TOP 1 IIF(cEntidad = 1, 'uno', 'otro') AS a, SWITCH(cSAFI = 90000, cEntidad, cSAFI <> 90000, cSAFI) AS b, " &
            "tSiglaEntidad & ISNULL(tSAFI) & NULL AS c, MID(tDetalleEntidad, 1, 5) AS d, 7/2 AS e FROM mctrEntidad WHERE tSiglaEntidad = 'asf' ORDER BY cEntidad")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("uno", t.Rows(0)("a"))
        Assert.Equal(1, CInt(t.Rows(0)("b")))
        Assert.Equal("ASF0", t.Rows(0)("c"))
        Assert.Equal("Autor", t.Rows(0)("d"))
        Assert.Equal(3.5, CDbl(t.Rows(0)("e")))
        objGlobal.AddDelUpdRegistro("INSERT INTO Error (Error) VALUES ('x')")
        ' "1=1And" without a space must still parse, and the delete must remove the row.
        objGlobal.AddDelUpdRegistro("DELETE * FROM Error WHERE 1=1And Error = 'x'")
        Assert.Equal(0, objGlobal.GetDataTable("SELECT * FROM Error").Rows.Count)
    End Sub

    <Fact>
    Public Sub RegistroRelacionadoFaltanteNombraLaTabla()
        objGlobal.AddDelUpdRegistro("INSERT INTO Cartera (CodEnvio, Moneda) VALUES ('BCO', 9)")
        ' The missing-related-record error is translated to the quoted field name.
        Assert.Equal("'Moneda'", New clsGestionArchivo().TraducirMensaje(objGlobal.pDescripcionError, "x", "Cartera"))
    End Sub
End Class
