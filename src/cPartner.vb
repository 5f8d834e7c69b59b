Imports Tarifrechner.wsTarifrechner

''' <summary>
''' Preis eines Partners für die Sendung: Zone aus der Zonenliste nach PLZ, Frachtpreis aus der
''' Gewichtsstaffel der Preisliste nach angerechnetem Gewicht (Partner 7 nach Lademetern), dazu die
''' Zuschläge der Lieferung.
''' </summary>
Public Class cPartner
    Public Const PartnerLademeter As Integer = 7
    Public Const PartnerDieselzuschlag As Integer = 2

    Public partner As dsPreisliste.PartnerRow
    Public lieferung As cLieferung

    ''' <summary>
    ''' Die passende Zeile der Preisliste, Nothing wenn keine Zone oder Staffel passt.
    ''' </summary>
    Public gueltigeVolumengewicht As dsPreisliste.PreislisteRow
    Public preis_VolGew As Double

    Sub New(dr As dsPreisliste.PartnerRow, lieferung As cLieferung)
        Me.partner = dr
        Me.lieferung = lieferung
    End Sub

    Private ReadOnly Property ds As dsPreisliste
        Get
            Return lieferung.preisManager.ds
        End Get
    End Property

    ''' <summary>
    ''' Zone dieses Partners mit PLZ &lt;= Postleitzahl &lt;= PLZ_Bis, sonst Nothing.
    ''' </summary>
    Private Function getZone() As dsPreisliste.ZonenlisteRow
        If Not IsNumeric(lieferung.PLZ) Then Return Nothing
        Dim plz As Integer = CInt(lieferung.PLZ)
        Return CType(cDatatableUtils.selectRow(ds.Zonenliste, String.Format("PartnerID = {0} AND PLZ <= {1} AND PLZ_Bis >= {1}", partner.ID, plz)), dsPreisliste.ZonenlisteRow)
    End Function

    ''' <summary>
    ''' Maß der Staffel: Lademeter für Partner 7, sonst das angerechnete Gewicht, bei Europaletten
    ''' mindestens MinGewichtBeiEuropalette.
    ''' </summary>
    Private Function getStaffelwert() As Double
        If partner.ID = PartnerLademeter Then Return lieferung.getLademeter()
        Dim gewicht = lieferung.GewichtAngerechnet
        If lieferung.isEuropalette() AndAlso Not partner.IsMinGewichtBeiEuropaletteNull Then
            gewicht = Math.Max(gewicht, partner.MinGewichtBeiEuropalette)
        End If
        Return gewicht
    End Function

    Public Sub compute()
        gueltigeVolumengewicht = Nothing
        preis_VolGew = 0.0
        Dim zone = getZone()
        If zone Is Nothing Then Exit Sub

        Dim formel As eFormelklasse = If(partner.ID = PartnerLademeter, eFormelklasse.Lademeter, eFormelklasse.Volumengewicht)
        Dim staffelwert = getStaffelwert()
        Dim wert = Str(staffelwert)
        Dim filter As String = String.Format("PartnerID = {0} AND Zone = '{1}' AND Formelklasse = {2}", partner.ID, zone.Zone.Replace("'", "''"), CInt(formel))
        gueltigeVolumengewicht = CType(cDatatableUtils.selectRow(ds.Preisliste, filter & " AND GueltigAbVG < " & wert & " AND GueltigBisVG >= " & wert), dsPreisliste.PreislisteRow)
        If gueltigeVolumengewicht Is Nothing Then Exit Sub

        If gueltigeVolumengewicht.GewichtRaster > 0 Then
            ' Sockel (größte ungerasterte Staffel vor dem Raster) plus jedes volle Raster darüber.
            Dim sockel = ds.Preisliste.Select(filter & " AND GewichtRaster = 0 AND GueltigAbVG < " & Str(gueltigeVolumengewicht.GueltigAbVG), "GueltigAbVG DESC")
            If sockel.Length > 0 Then
                Dim anzRaster = Math.Truncate((staffelwert - gueltigeVolumengewicht.GueltigAbVG) / gueltigeVolumengewicht.GewichtRaster)
                preis_VolGew = CType(sockel(0), dsPreisliste.PreislisteRow).Preis + anzRaster * gueltigeVolumengewicht.Preis
            End If
        Else
            preis_VolGew = gueltigeVolumengewicht.Preis
        End If
    End Sub

    ''' <summary>
    ''' Manueller Frachtpreis, gilt bis zum nächsten compute().
    ''' </summary>
    Public Sub modifyPreisVolGew(preis As Double)
        preis_VolGew = preis
    End Sub

    ''' <summary>
    ''' Fracht (bei Sonderfahrt keine) plus Dieselzuschlag für Partner 2 plus die Zuschläge der Lieferung.
    ''' </summary>
    Public Function getPreis_Gesamt() As Double
        Dim l = lieferung
        Dim gesamt = l.Preis_Sonderfahrt + l.Preis_Anlieferung_Airline + l.Preis_Hebebuehne + l.Preis_Roentgen + l.Preis_Sniffing +
                     l.Preis_Gefahrgut + l.Preis_Nachnahme + l.Preis_Kewill + l.Preis_ZustellungBis
        If Not l.Sonderfahrt Then
            gesamt += preis_VolGew
            If partner.ID = PartnerDieselzuschlag Then gesamt += preis_VolGew * globalen.clientDieselZuschlag
        End If
        Return gesamt
    End Function

    ''' <summary>
    ''' 24-Stunden-Zustellung möglich, wenn die Zone sie anbietet (LaufzeitOption 1) und die
    ''' Laufzeit der PLZ höchstens 24 Stunden beträgt.
    ''' </summary>
    Public Function getGarantieOption() As eZustellungsgarantie_24h_Optionen
        Dim zone = getZone()
        If zone IsNot Nothing AndAlso Not zone.IsLaufzeitOptionNull AndAlso zone.LaufzeitOption = 1 Then
            Dim laufzeit = ds.Laufzeit.Select("PLZ = '" & lieferung.PLZ.Replace("'", "''") & "' AND Lieferzeit <= 24")
            If laufzeit.Length > 0 Then Return eZustellungsgarantie_24h_Optionen.Zustellungsgarantie_24h_Moeglich
        End If
        Return eZustellungsgarantie_24h_Optionen.Zustellungsgarantie_24h_NICHT_Moeglich
    End Function
End Class
