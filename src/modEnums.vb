''' <summary>
''' Enumerations for customers, the formula classes of the price list, delivery-time choices, the
''' 24-hour guarantee and site pages; eFormelklasse values match the integer Formelklasse column,
''' which cPartner compares after CInt.
''' </summary>
Public Enum eCustomer
    WelrivexInternational
    ValsaRix
End Enum

''' <summary>
''' Formelklasse der Preisliste (Spalte Formelklasse). 3 ist die Anlieferung an die Airline.
''' </summary>
Public Enum eFormelklasse
    ''' <summary>
    ''' cPartner filters with 2 for partner 7 and with 1 for all other partners.
    ''' </summary>
    Volumengewicht = 1
    Lademeter = 2
    Hebebuehne = 4
    Roentgen = 5
    Sniffing = 6
    Gefahrgut = 7
    Nachnahme = 8
    Kewill = 9
    Befoerderungspapier = 10
    ZustellungBis10 = 11
    ZustellungBis12 = 12
    Zustellung24Garantie = 13
End Enum

Public Enum eZustellungBis
    KEIN
    Bis10Uhr
    Bis12Uhr
    Garantie24StundenAuto
    Garantie24StundenAusgewaehlt
    Garantie24StundenNICHTMoeglich
End Enum

Public Enum eZustellungsgarantie_24h_Optionen
    Zustellungsgarantie_24h_NICHT_Moeglich
    Zustellungsgarantie_24h_Moeglich
End Enum

Public Enum eSitePages
    Deallist
    MySoltemex
    couponReady
End Enum
