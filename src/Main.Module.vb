' Holds public module-level variables that act as global state shared across the program.
Imports System.Drawing.Printing

Module MMain
    Public i As Integer
    Public vUserName As String
    Public vClientName As String
    Public vOSName As String
    Public vError As String
    Public vOrientation As Integer
End Module
