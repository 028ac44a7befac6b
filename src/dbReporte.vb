''' <summary>
''' Reads report definitions from the mctrReporte tables: report list, tables per report, page
''' settings, fields and field properties, each returned as a DataTable. Callers walk them from
''' report to table to field to property, passing down the keys read at each level. Every query is
''' built by concatenating Integer arguments and runs through this instance's own objGlobal.
''' </summary>
Public Class dbReporte
    Private objGlobal As New clsGlobal

    Public Function ObtieneTipoReporte() As DataTable
        ' The second SELECT yields one placeholder row per mctrReporte row, and DISTINCT reduces
        ' them to one. If mctrReporte is empty, no placeholder row appears either, so the list
        ' comes back empty.
        Dim strQuery As String = "SELECT DISTINCT TRP.cReporte, TRP.tNombreReporte FROM mctrReporte AS TRP UNION ALL SELECT DISTINCT '0' AS cReporte, '<Seleccione un reporte>' AS tNombreReporte FROM mctrReporte AS TRP ORDER BY cReporte"
        Return objGlobal.GetDataTable(strQuery)
    End Function

    Public Function ObtieneTablaReporte(ByVal intReporte As Integer) As DataTable
        ' The arguments are typed Integer, so only a number reaches the SQL text. A value like 3
        ' produces WHERE TRT.cReporte = 3.
        Dim strQuery As String = "SELECT DISTINCT TRT.cTabla, TRT.tNombreTabla FROM mctrReporteTabla AS TRT WHERE TRT.cReporte = " & intReporte
        Return objGlobal.GetDataTable(strQuery)
    End Function

    Public Function ObtieneCampoReporte(ByVal intReporte As Integer) As DataTable
        Dim strQuery As String = "SELECT DISTINCT TRR.cReporte, TRR.tNombreReporte, TRR.nAnchoPagina, TRR.nTamanoLetra FROM mctrReporte AS TRR WHERE TRR.cReporte = " & intReporte
        Return objGlobal.GetDataTable(strQuery)
    End Function

    Public Function ObtieneCampoReporteTabla(ByVal intReporte As Integer, ByVal intTabla As Integer) As DataTable
        ' Filters on both report and table, so it returns the display settings for one table of
        ' one report.
        Dim strQuery As String = "SELECT DISTINCT TRT.tNombreTabla, TRT.bMostrarNombre, TRT.tQuery, TRT.nNroCampo, TRT.nTamanoLetra, TRT.bIncluirEspacio, TRT.bIncluirBorde FROM mctrReporteTabla AS TRT WHERE TRT.cReporte = " & intReporte & " And TRT.cTabla = " & intTabla
        Return objGlobal.GetDataTable(strQuery)
    End Function

    Public Function ObtieneCampoReporteCampo(ByVal intReporte As Integer, ByVal intTabla As Integer) As DataTable
        Dim strQuery As String = "SELECT DISTINCT TRC.cReporteCampo, TRC.tNombreCampo, TRC.tNombreMostrar, TRC.nAnchoColumna FROM mctrReporteCampo AS TRC WHERE TRC.cReporte = " & intReporte & " And TRC.cTabla = " & intTabla
        Return objGlobal.GetDataTable(strQuery)
    End Function

    Public Function ObtieneCampoReportePropiedad(ByVal intReporte As Integer, ByVal intTabla As Integer, ByVal intReporteCampo As Integer) As DataTable
        ' Sorted by cPropiedadNombre, so properties come back in a stable order for each field.
        Dim strQuery As String = "SELECT DISTINCT TRP.cPropiedadNombre, TRP.tPropiedad FROM mctrReportePropiedad AS TRP WHERE TRP.cReporte = " & intReporte & " And TRP.cTabla = " & intTabla & " And TRP.cReporteCampo = " & intReporteCampo & " ORDER BY TRP.cPropiedadNombre"
        Return objGlobal.GetDataTable(strQuery)
    End Function

End Class
