' Entry point that reads the whole command line and runs one electronic-invoice action chosen by
' its switch: create (/EI), show (/SHOWINV), send by e-mail (/EMAILCONINVIO), send (/INVIO), check
' (/CHECK) or refresh the simplified XML (/ES). Each branch builds its own CFatturaElettronica,
' copies switch values into it and passes the remaining text to one method. Steps are logged
' through WKLogService, and the process is killed at the end whichever branch ran, even none.
Option Compare Text

Imports System.Diagnostics
Imports WKSystem.WKServicesLibrary

Public Class CMain
    <STAThread()> _
    Public Shared Sub Main()
        WKLogService.WriteLog("WKSN_Utilita->Main", "===========MAIN INIZIO===============")
        ' Left and = follow Option Compare Text, so '/ei' also matches, while the StartsWith and
        ' Contains tests below compare case-sensitively.
        If Left(Command(), 3) = "/EI" Then
            WKLogService.WriteLog("WKSN_Utilita->Main", "INIZIO FATTURAZIONE ELETTRONICA")
            Dim ofattura As New CFatturaElettronica
            ' InStr returns a 1-based position, or 0 when absent, and also ignores letter case
            ' here; each value is read from just after its switch up to the next switch.
            Dim posCfg As Integer = InStr(1, Command(), "/CFG")
            Dim posServer As Integer = InStr(1, Command(), "/Server")
            Dim posDatabase As Integer = InStr(1, Command(), "/Database")
            Dim posUtente As Integer = InStr(1, Command(), "/Utente")
            Dim posPassW As Integer = InStr(1, Command(), "/PassW")
            If posCfg > 0 Then
                ' Only the one character after '/CFG' is read, so '/CFG1' sets the flag and any
                ' other character leaves it off.
                If Mid(Command(), posCfg + 4, 1) = "1" Then
                    WKLogService.WriteLog("WKSN_Utilita->Main", "Namirial configurato")
                    ofattura.NamirialConfigurato = True
                Else
                    WKLogService.WriteLog("WKSN_Utilita->Main", "Namirial non configurato")
                End If
                If posServer > 0 Then
                    ' The length runs up to /Database, so a separating space is kept: '/EI123
                    ' /CFG1 /ServerSRV /DatabaseDB' gives 'SRV '.
                    ofattura.stServer = Mid(Command(), posServer + 7, posDatabase - posServer - 7)
                End If

                If posDatabase > 0 Then
                    ' When the next switch is absent, Len(Command()) just serves as a large enough
                    ' count, since Mid returns the rest of the text without error.
                    ofattura.stDatabase = Mid(Command(), posDatabase + 9, If(posUtente > 0, posUtente - posDatabase - 9, Len(Command())))
                End If

                If posUtente > 0 Then
                    ofattura.stUtente = Mid(Command(), posUtente + 7, If(posPassW > 0, posPassW - posUtente - 7, Len(Command())))
                End If
                If posPassW > 0 Then
                    ofattura.stPassW = Mid(Command(), posPassW + 6, posPassW + 6)
                End If

                If ofattura.stServer = "" Then
                    ofattura.ISAccess = True
                End If
                ' Passes the text between the three-letter switch and /CFG, e.g. '123 ' with its
                ' trailing space in the example above.
                ofattura.CreaFattura(Mid(Command(), 4, posCfg - 4))
            Else
                Dim posOggetto As Integer
                If posOggetto > 0 Then
                    ofattura.OggettoParcella = Mid(Command(), posOggetto + 8)
                End If
                ' Without /CFG, everything after the switch is passed, so '/EI123' gives '123'.
                ofattura.CreaFattura(Mid(Command(), 4))

            End If
            WKLogService.WriteLog("WKSN_Utilita->Main", "FINE CreaFattura")
            WKLogService.WriteLog("WKSN_Utilita->Main", "FINE FATTURAZIONE ELETTRONICA")
        ElseIf Command().StartsWith("/SHOWINV") Then
            WKLogService.WriteLog("WKSN_Utilita->Main", "Fatturazione Elettronica INIZIO")
            Dim oFattElettr As New CFatturaElettronica
            WKLogService.WriteLog("WKSN_Utilita->Main", "INIZIO Show Electronic Invoice: " & Command())
            ' Replace is the case-sensitive String method and removes every '/SHOWINV' occurrence,
            ' keeping spaces.
            oFattElettr.ShowElectronicInvoice(Command.Replace("/SHOWINV", String.Empty))
            WKLogService.WriteLog("WKSN_Utilita->Main", "FINE Show Electronic Invoice.")
        ElseIf Command().Contains("/EMAILCONINVIO") Then
            Dim oFattElettr As New CFatturaElettronica
            Dim posNfe As Integer = InStr(1, Command(), "/NFE")
            Dim posPdf As Integer = InStr(1, Command(), "/PDF")
            WKLogService.WriteLog("WKSN_Utilita->Main", "INIZIO Send Electronic Invoice: " & Command())
            ' One character after /NFE is the licence count; CInt throws on a non-digit, so values
            ' above 9 cannot be given.
            Dim lic As String = Mid(Command(), posNfe + 4, 1)
            oFattElettr.NroLicenzeFattureConfigurate = CInt(lic)
            oFattElettr.nInvioPDF = Mid(Command(), posPdf + 4, 1)
            WKLogService.WriteLog("WKSN_Utilita->Main", "INIZIO Send Electronic Invoice 1 : " & Command())
            ' Switches are stripped only when written exactly as '/NFEn /PDFm /EMAILCONINVIO' with
            ' single spaces: '/NFE3 /PDF1 /EMAILCONINVIO 45' leaves ' 45'.
            oFattElettr.SendInvoicesEmail(Command.Replace("/NFE" & lic & " /PDF" & oFattElettr.nInvioPDF & " /EMAILCONINVIO", String.Empty))
            WKLogService.WriteLog("WKSN_Utilita->Main", "FINE Send Electronic Invoice.")
        ElseIf Command().Contains("/INVIO") Then
            Dim oFattElettr As New CFatturaElettronica
            'Namirial invio
            Dim posNfe As Integer = InStr(1, Command(), "/NFE")
            Dim posPdf As Integer = InStr(1, Command(), "/PDF")
            Dim lic As String = Mid(Command(), posNfe + 4, 1)
            oFattElettr.NroLicenzeFattureConfigurate = CInt(lic)
            oFattElettr.nInvioPDF = Mid(Command(), posPdf + 4, 1)
            WKLogService.WriteLog("WKSN_Utilita->Main", "INIZIO Send Electronic Invoice: " & Command())
            ' Same stripping rule as the e-mail branch, with /INVIO as the last switch.
            oFattElettr.SendInvoices(Command.Replace("/NFE" & lic & " /PDF" & oFattElettr.nInvioPDF & " /INVIO", String.Empty))
            WKLogService.WriteLog("WKSN_Utilita->Main", "FINE Send Electronic Invoice.")
        ElseIf Command().StartsWith("/CHECK") Then
            WKLogService.WriteLog("WKSN_Utilita->Main", "Fatturazione Elettronica INIZIO")
            Dim oFattElettr As New CFatturaElettronica
            WKLogService.WriteLog("WKSN_Utilita->Main", "INIZIO Check Electronic Invoice: " & Command())
            oFattElettr.CheckInvoicesElaborazione(Command.Replace("/CHECK", String.Empty))
            WKLogService.WriteLog("WKSN_Utilita->Main", "FINE Check Electronic Invoice.")
        ElseIf Left(Command, 3) = "/ES" Then
            Dim stCommand As String = "/ES"
            WKLogService.WriteLog("WKSN_Utilita->Main", "INIZIO FATTURAZIONE ELETTRONICA SEMPLIFICATA")
            Dim ofatturaSempl As New CFatturaElettronica
            WKLogService.WriteLog("WKSN_Utilita->Main", "INIZIO AggiornaFileXMLFatturaElettronicaSempl")
            ' Called with no argument, so nothing after '/ES' on the command line reaches this
            ' step.
            ofatturaSempl.AggiornaFileXMLFatturaElettronica()
            WKLogService.WriteLog("WKSN_Utilita->Main", "FINE AggiornaFileXMLFatturaElettronicaSempl")
            WKLogService.WriteLog("WKSN_Utilita->Main", "FINE CreaFatturaSempl")
            WKLogService.WriteLog("WKSN_Utilita->Main", "FINE FATTURAZIONE ELETTRONICA SEMPLIFICATA")
        End If
        WKLogService.WriteLog("WKSN_Utilita->Main", "===========MAIN FINE===============")

        '08/02/2013 sostituito perche l'applicazione veniva ancora tenuta aperta e non veniva riavviata al crash
        Application.Exit()
        ' Kill ends the process at once, even with threads still running, so it must stay the last
        ' statement.
        System.Diagnostics.Process.GetCurrentProcess().Kill()
    End Sub
End Class
