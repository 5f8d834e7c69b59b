''' <summary>
''' Meldungen und Formatzeichenfolgen des Tarifrechners.
''' </summary>
Public Module modStringKonstante
    ''' <summary>
    ''' Placeholders such as {0} are filled with String.Format. As Const values, these strings are
    ''' copied into the code that uses them.
    ''' </summary>
    Public Const msgKonfigurationsdatei_konnte_nicht_erstellt_werden As String = "Die Konfigurationsdatei konnte nicht erstellt werden. Fehler: {0}"
    Public Const msgKeine_passende_PLZ_gefunden As String = "Keine passende PLZ gefunden."
    ''' <summary>
    ''' Starts with a space so it can follow a list, for example " und 3 mehr" after the listed PLZ.
    ''' </summary>
    Public Const msgPLZListe_Und_X_Mehr As String = " und {0} mehr"

    ''' <summary>
    ''' This message and the next three end the start in modStart.
    ''' </summary>
    Public Const msgTarifserver_nicht_erreichbar As String = "Der Tarifserver ist nicht erreichbar. Bitte prüfen Sie Ihre Verbindung und die Proxy-Einstellungen."
    Public Const msgZugang_noch_nicht_freigeschaltet As String = "Ihr Zugang wurde noch nicht freigeschaltet. Sie werden benachrichtigt, sobald er freigegeben ist."
    Public Const msgClient_beim_Tarifserver_unbekannt As String = "Dieser Client ist beim Tarifserver nicht bekannt. Bitte wenden Sie sich an Ihren Ansprechpartner."
    Public Const msgKein_Zugang As String = "Sie haben keinen Zugang zum Tarifrechner."

    ''' <summary>
    ''' {0} becomes part of the PDF file name, for example "Auftrag_17.pdf".
    ''' </summary>
    Public Const AuftragPrintOutputFile As String = "Auftrag_{0}.pdf"
    Public Const msgVorlageFuerAuftragWirdHeruntergeladen As String = "Die Vorlage für den Auftrag fehlt und wird jetzt heruntergeladen."
    Public Const msgDruckvorgangWurdeAbgebrochen As String = "Der Druckvorgang wurde abgebrochen."
    Public Const msgReport_kann_nicht_geladen_werden As String = "Der Report kann nicht geladen werden."
    Public Const msgAuftragsvorlage_konnte_nicht_geladen_werden_Fehlermeldung_X As String = "Die Auftragsvorlage konnte nicht geladen werden. Fehlermeldung: {0}"
    Public Const msgPDF_Datei_konnte_nicht_erstellt_werden_Fehlermeldung As String = "Die PDF-Datei konnte nicht erstellt werden. Fehlermeldung: {0}"
    Public Const logMsg_PDF_konnte_nicht_erstellt_werden As String = "PDF konnte nicht erstellt werden."
    Public Const logMsgPDF_Datei_konnte_nicht_angezeigt_werden As String = "PDF-Datei konnte nicht angezeigt werden."
    Public Const msgPDF_Datei_konnte_nicht_angezeigt_werden_Fehler_X As String = "Die PDF-Datei konnte nicht angezeigt werden. Fehler: {0}"
    Public Const msgIhre_Daten_sind_nicht_vollständig_Bitte_geben_Sie_Ihre_Daten_ein As String = "Ihre Daten sind nicht vollständig. Bitte geben Sie Ihre Daten ein."
    Public Const msgClient_Daten_sind_fehlerhaft As String = "Die Client-Daten sind fehlerhaft."
    Public Const msgX_kg As String = "{0} kg"
    ''' <summary>
    ''' N2 formats with two decimals and the current culture's separators; for example, 1234.5 gives
    ''' "1.234,50 kg" under German settings.
    ''' </summary>
    Public Const msgX_N2_kg As String = "{0:N2} kg"
    Public Const msgX_N2_m As String = "{0:N2} m"
    Public Const msgX_N2_m3 As String = "{0:N2} m³"
    Public Const msgX_N2_Euro As String = "{0:N2} €"
    ''' <summary>
    ''' The trailing space lets msgBis_X_Uhr follow directly, for example "ab 8 Uhr bis 12 Uhr".
    ''' </summary>
    Public Const msgAb_X_Uhr As String = "ab {0} Uhr "
    Public Const msgBis_X_Uhr As String = "bis {0} Uhr"
    Public Const msgBar As String = "Bar"
    Public Const msgScheck As String = "Scheck"
    ''' <summary>
    ''' Takes three arguments in order: class, UN number and description. A call with fewer
    ''' arguments throws FormatException.
    ''' </summary>
    Public Const msgGefahrengut_Beschreibung As String = "Klasse {0}, UN-Nr. {1}: {2}"
    Public Const msgBekannteVersender As String = "Bekannter Versender"
End Module
