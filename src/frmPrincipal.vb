Imports System.Data.OracleClient
Imports System.IO
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if disposing the
        ' components throws.
        Try
            ' Components are released only when disposing is True, and components stays Nothing
            ' when the designer added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

#Region "Atributos"

    Dim strRutaDirectorioProyecto As String
    Dim fiRutaDirectorioOrigen As FileInfo

    ''' <summary>
    ''' Class-level Dim fields are Private, and these tables stay Nothing until they are assigned.
    ''' </summary>
    Dim dtEntidadActiva As DataTable
    Dim dtListaArchivos As DataTable
    Dim dtErrorArchivo As DataTable

    ''' <summary>
    ''' Both dates hold Date.MinValue until they are assigned.
    ''' </summary>
    Dim dFechaCorte As Date
    Dim dFechaActual As Date

    ''' <summary>
    ''' These arrays are Nothing until they are sized or assigned, so indexing them before that
    ''' throws.
    ''' </summary>
    Dim arrIdentificador() As String
    Dim arrGrupos() As String

#End Region

End Class
