' Holds only a private WKConnection field, and no member here uses it.
Option Compare Text

Imports System.Math
Imports WKSystem.WKData

Public Class CUtility
    Dim Conn As WKConnection
End Class
