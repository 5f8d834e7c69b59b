''' <summary>
''' Holds customer-dependent texts and settings in shared fields that the rest of the program reads
''' directly. SetConstants picks a customer-specific setter, which writes every field in one pass;
''' the constructor simply calls it. Until one of them runs, all these fields are Nothing. Because
''' the fields are shared, each call overwrites the values for the whole process.
''' </summary>
Public Class cCustomerConstants

    ''' <summary>
    ''' The customer value given here falls to Case Else, so it loads the same values as the named
    ''' branch.
    ''' </summary>
    Sub New()
        SetConstants(eCustomer.ValsaRix)
    End Sub

    Public Shared Sub SetConstants(ByVal kunde As eCustomer)
        ' Both the named case and Case Else call the same setter, so any customer value gives
        ' identical constants.
        Select Case kunde
            Case eCustomer.WelrivexInternational
                SetConstantsWelrivexInternational()

            Case Else
                SetConstantsWelrivexInternational()

        End Select

    End Sub

    Private Shared Sub SetConstantsWelrivexInternational()

        ' Origin and destination are placed into a directions request URL after spaces are
        ' replaced with %20.
        GoogleDirectionsOrigin = "Cargo City Süd Frankfurt am Main"
        ' Format pattern whose {0} receives a postal code; for 60311 it becomes DE 60311.
        GoogleDirectionsZiel = "DE {0}"

        ' Pipe-separated list of two-digit postcode prefixes, kept as one string.
        NahverkehrPLZListe = "34|35|36|55|56|57|60|61|63|64|65|66|67|68|69|74|75|76|97"

        'Zusatzberechnungen
        InfoExport_Fern_Gewicht2500_Label = "*Preise für Sendungen über 2.500 kg erfragen Sie bitte bei " & vbCrLf & "unserer Disposition, da hier, in der Regel, ein Mautanteil fällig wird*"
        ' Each info block comes as label, tooltip title and tooltip body; labels embed vbCrLf to
        ' split over two lines, while this tooltip body repeats the label text on one line.
        InfoExport_Fern_Gewicht2500_TooltipTitel = "Bitte erfragen Sie bei unserer Disposition!"
        InfoExport_Fern_Gewicht2500_TooltipInhalt = "*Preise für Sendungen über 2.500 kg erfragen Sie bitte bei unserer Disposition, da hier, in der Regel, ein Mautanteil fällig wird*"

        InfoExport_Airline_Nah_Label = "Export / Abholung  Nahverkehr  On the same day:" & vbCrLf & "**Nur auf Anfrage**"
        InfoExport_Airline_Nah_TooltipTitel = "Export / Abholung  Nahverkehr  On the same day"
        InfoExport_Airline_Nah_TooltipInhalt = "**Nur auf Anfrage**"

        InfoExport_Airline_Fern_Label = "Export / Abholung  Fernverkehr  On the same day:" & vbCrLf & "**Nur auf Anfrage**"
        InfoExport_Airline_Fern_TooltipTitel = "Export / Abholung  Fernverkehr  On the same day"
        InfoExport_Airline_Fern_TooltipInhalt = "**Nur auf Anfrage**"


        InfoImport_NICHTAirline_Nah_Label = "Import / Zustellung  Nahverkehr Next Day:" & vbCrLf & "Anmeldung: bis 16:00 Uhr per Fax / Dokumente bis 17:00 Uhr im Büro von WELRIVEX International GmbH"
        InfoImport_NICHTAirline_Nah_TooltipTitel = "Import / Zustellung  Nahverkehr Next Day"
        ' Tooltip bodies may add a blank line with two vbCrLf, followed by a footnote about
        ' handover after the cut-off time.
        InfoImport_NICHTAirline_Nah_TooltipInhalt = "Anmeldung: bis 16:00 Uhr per Fax / Dokumente bis 17:00 Uhr im Büro von WELRIVEX International GmbH." & vbCrLf & vbCrLf &
                "* Sendungen die nach 17:00 Uhr Dokumentarisch übergeben werden, übernehmen wir keine Gewährleistung für den Anschluss an den Vertragsträger."

        InfoImport_NICHTAirline_Fern_Label = "Import / Zustellung  Fernverkehr Next Day:" & vbCrLf & "Anmeldung: bis 15:00 Uhr per Fax / Dokumente bis 15:00 Uhr im Büro von WELRIVEX International GmbH"
        InfoImport_NICHTAirline_Fern_TooltipTitel = "Import / Zustellung  Fernverkehr Next Day"
        ' Unlike its label, this tooltip names a later document time and adds e-mail as a channel,
        ' so label and tooltip differ.
        InfoImport_NICHTAirline_Fern_TooltipInhalt = "Anmeldung: bis 15:00 Uhr per Fax oder E-Mail / Dokumente bis 16:30 Uhr im Büro von WELRIVEX International GmbH. " & vbCrLf & vbCrLf &
                "* Sendungen die nach 17:00 Uhr dokumentarisch übergeben werden, übernehmen wir keine Gewährleistung für den Anschluss an den Vertragsträger"


        ' Long terms-of-business text split into two paragraphs with a blank line between them.
        ToolTipAGB = "Wir persönlich arbeiten ausschließlich auf Grundlage der Allgemeinen Deutschen Spediteurbedingungen, jeweils neuster Fassung. Diese beschränken in Ziffer 23 ADSp die gesetzliche Haftung für Güterschäden nach § 431 HGB, für Schäden im speditionellen Gewahrsam auf 5,- Euro/kg, bei multimodalen Transporten unter Einschluss einer Seebeförderung auf 2 SZR/kg sowie ferner je Schadenfall bzw. -ereignis auf 1 Mio. bzw. 2 Mio. Euro oder 2 SZR/kg, je nachdem welcher Betrag höher ist." & vbCrLf & vbCrLf &
               "Ziff. 27 ADSp gilt nicht als Vereinbarung anderer Haftungshöchstbeträge im Sinne von Artikel 25 Montrealer Übereinkommen - oder § 660 (3)  HGB bzw. sonstiger Teilstreckenrechte wie zum Beispiel CMNI, CIM etc. Die Speditionsversicherung haben wir bei der Helvetia Versicherung gedeckt."


        RACBuro = "DE/RA/01404-01"
        RACLager = ""

        ' Short teaser for the same terms that ends by inviting a click to read more.
        InfoAgb = "Bitte lesen Sie unsere AGB´s. Wir persönlich arbeiten ausschließlich auf Grundlage der Allgemeinen Deutschen Spediteurbedingungen, jeweils neuster Fassung. Klicken Sie hier um weiter zu lesen..."

    End Sub

    ''' <summary>
    ''' Unlike the other members, this is an auto-implemented shared property rather than a public
    ''' field; callers read it the same way.
    ''' </summary>
    Public Shared Property InfoAgb As String

    '###################################################################################
    'Vorerst alles in einem Konstanten File


    Public Shared ToolTipAGB As String


    Public Shared GoogleDirectionsOrigin As String
    Public Shared GoogleDirectionsZiel As String


    Public Shared NahverkehrPLZListe As String

    Public Shared InfoExport_Fern_Gewicht2500_Label As String
    Public Shared InfoExport_Fern_Gewicht2500_TooltipTitel As String
    Public Shared InfoExport_Fern_Gewicht2500_TooltipInhalt As String

    Public Shared InfoExport_Airline_Nah_Label As String
    Public Shared InfoExport_Airline_Nah_TooltipTitel As String
    Public Shared InfoExport_Airline_Nah_TooltipInhalt As String

    Public Shared InfoExport_Airline_Fern_Label As String
    Public Shared InfoExport_Airline_Fern_TooltipTitel As String
    Public Shared InfoExport_Airline_Fern_TooltipInhalt As String

    Public Shared InfoImport_NICHTAirline_Nah_Label As String
    Public Shared InfoImport_NICHTAirline_Nah_TooltipTitel As String
    Public Shared InfoImport_NICHTAirline_Nah_TooltipInhalt As String

    Public Shared InfoImport_NICHTAirline_Fern_Label As String
    Public Shared InfoImport_NICHTAirline_Fern_TooltipTitel As String
    Public Shared InfoImport_NICHTAirline_Fern_TooltipInhalt As String

    Public Shared RACBuro As String
    Public Shared RACLager As String

End Class
