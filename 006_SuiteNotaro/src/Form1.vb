' Declares Form1 with no members of its own.
Option Compare Text

Public Class Form1

End Class
