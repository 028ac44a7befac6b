' Adds to the main form a delegate type for subs taking one DataTable.
Imports System.Net.Mail
Imports System.Xml.XPath

Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    Delegate Sub InvocaDelegado(ByVal dtErrorDetalle As DataTable)


End Class
