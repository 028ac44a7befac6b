' Enumerates connection handling after use and the selectable data provider kinds.
Imports System.Data
Imports System.Data.SqlTypes

Namespace DotNet.Utilities

Public Enum ConnectionState
    KeepOpen
    CloseOnExit
End Enum
' The providers which are suported
Public Enum Providers
    SqlServer
    OleDb
    Oracle
    ODBC
    ConfigDefined
End Enum
End Namespace
