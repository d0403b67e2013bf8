Option Compare Text

' Il modello della fattura ordinaria FatturaPA 1.2 precedente al 2021 (/EO): i blocchi sono quelli del modello
' WKEInvoiceEN, di cui il formato 1.2.1 e 1.2.2 è l'evoluzione.
Namespace Global.WKEInvoiceEO

    Public Class DatiDDTType
        Inherits WKEInvoiceEN.DatiDDTType
    End Class

End Namespace
