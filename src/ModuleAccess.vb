' Declares one public module-level variable, reachable project-wide without qualifying it by
' module name.
Option Explicit On
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing


'Access
Module ModuleAccess
    Public accdb As DB.OptAccess
End Module
