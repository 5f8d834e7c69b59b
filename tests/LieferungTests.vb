<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Preis einer Sendung über cLieferung und cPartner mit der Preisliste des Tarifservers.
''' </summary>
Public Class LieferungTests

    ''' <summary>
    ''' Preparation runs only once per process because of its flag, so every test class may call it.
    ''' </summary>
    Public Sub New()
        Testumgebung.Vorbereiten()
    End Sub

    ''' <summary>
    ''' Packages are passed as {Colli, Laenge, Breite, Hoehe} arrays; with none given, the package
    ''' table stays empty, as the place-list test uses.
    ''' </summary>
    Friend Shared Function neueLieferung(plz As String, kg As Double, ParamArray pakete As Double()()) As cLieferung
        ' Customer constants and the 9 % client diesel surcharge are global, so each build resets
        ' them; tests running in parallel would interfere, and the assembly attribute disables
        ' that.
        cCustomerConstants.SetConstants(eCustomer.WelrivexInternational)
        globalen.clientDieselZuschlag = 0.09
        Dim l As New cLieferung
        ' Stack factor 1 means unstacked, which the Lademeter cases rely on.
        l.stapel = 1
        For Each p In pakete
            Dim row = l.Paket.AddPaketRow(CInt(p(0)), p(1), p(2), p(3), 0, 0, 0, 0, 0)
            ' Each row must be calculated before the shipment aggregates volume weight; after
            ' editing Colli the test repeats this calculate-then-volumenGewichtMayChanged pair.
            Call New cPaket(row).calculate()
        Next
        l.volumenGewichtMayChanged()
        l.KG = kg
        l.PLZ = plz
        Return l
    End Function

    ''' <summary>
    ''' Returns the live partner object, so surcharges switched on later appear in getPreis_Gesamt
    ''' without another compute.
    ''' </summary>
    Private Shared Function berechne(l As cLieferung, partnerID As Integer) As cPartner
        Dim p = l.partners(partnerID)
        p.compute()
        Return p
    End Function

    <Fact>
    Public Sub Zone_und_Staffel_mit_Preis_und_Dieselzuschlag_nur_bei_Partner_2()
        ' At 250 kg, partner 1 (zone N1) charges 60 without diesel, and partner 2 (zone F1)
        ' charges 80 plus 9 % diesel, 87.20.
        Dim l = neueLieferung("60311", 250, {1, 50, 40, 30})
        Assert.True(l.isNahverkehr)
        Dim nah = berechne(l, 1)
        Assert.Equal("N1", nah.gueltigeVolumengewicht.Zone)
        Assert.Equal(60.0, nah.preis_VolGew)
        Assert.Equal(60.0, nah.getPreis_Gesamt, 6)
        Dim fern = berechne(l, 2)
        Assert.Equal("F1", fern.gueltigeVolumengewicht.Zone)
        Assert.Equal(80.0, fern.preis_VolGew)
        Assert.Equal(80 * 1.09, fern.getPreis_Gesamt, 6)
        ' Partner 7 rechnet nach Lademetern: 0,5 × 0,4 / 2,4 m
        Assert.Equal(150.0, berechne(l, 7).preis_VolGew)
        ' A manual freight of 100 gives 100 × 1.09 = 109; a fresh compute drops it and returns the
        ' list price 80.
        fern.modifyPreisVolGew(100)
        Assert.Equal(109.0, fern.getPreis_Gesamt, 6)
        Assert.Equal(80.0, berechne(l, 2).preis_VolGew)
    End Sub

    <Fact>
    Public Sub Rasterpreis_Sockel_plus_volle_Raster()
        ' 1299 kg is 299 kg above 1000, so only two full 100-kg steps count.
        Dim l = neueLieferung("60311", 1299, {1, 50, 40, 30})
        ' Sockel 95 (300–1000 kg) plus 2 volle Raster zu 100 kg à 8
        Assert.Equal(111.0, berechne(l, 1).preis_VolGew)
    End Sub

    <Fact>
    Public Sub angerechnetes_Gewicht_aus_Volumengewicht_KG_und_Lademetern()
        ' Two colli 120×80×100 cm make 1.92 m³, counted as 320 kg, which is above the 100 kg
        ' entered; KG 500 then becomes the counted weight.
        Dim l = neueLieferung("80331", 100, {2, 120, 80, 100})
        Assert.Equal(320.0, l.GewichtAngerechnet, 6)
        l.KG = 500
        Assert.Equal(500.0, l.GewichtAngerechnet, 6)
        ' Ten colli give 3200 kg by Lademeter, more than KG 500 and more than their volume weight
        ' of 1600 kg.
        l.Paket(0).Colli = 10
        Call New cPaket(l.Paket(0)).calculate()
        l.volumenGewichtMayChanged()
        ' 10 Colli 120×80 ungestapelt: 4 Lademeter × 800 kg
        Assert.Equal(4.0, l.getLademeter, 6)
        Assert.Equal(3200.0, l.GewichtAngerechnet, 6)
        ' At 3200 kg partner 2 has no valid entry, while partner 7 still prices the shipment.
        Assert.Null(berechne(l, 2).gueltigeVolumengewicht)
        Assert.Equal(320.0, berechne(l, 7).preis_VolGew)
    End Sub

    <Fact>
    Public Sub Europalette_hebt_auf_Mindestgewicht_des_Partners()
        ' One colli of 120×80×50 cm counts as a Euro pallet; its 0.48 m³ count as 80 kg, over the
        ' 50 kg entered.
        Dim l = neueLieferung("60311", 50, {1, 120, 80, 50})
        Assert.True(l.isEuropalette)
        Assert.Equal(80.0, l.GewichtAngerechnet, 6)
        Assert.Equal(60.0, berechne(l, 1).preis_VolGew)
        Assert.Equal(130.0, berechne(l, 2).preis_VolGew)
    End Sub

    <Fact>
    Public Sub PLZ_ohne_Zone_gibt_Nothing()
        ' 01067 lies in no partner's zone, so every partner gets no entry and a freight price of
        ' 0.
        Dim l = neueLieferung("01067", 250, {1, 50, 40, 30})
        Assert.False(l.isNahverkehr)
        For Each id In {1, 2, 7}
            Dim p = berechne(l, id)
            Assert.Null(p.gueltigeVolumengewicht)
            Assert.Equal(0.0, p.preis_VolGew)
        Next
    End Sub

    <Fact>
    Public Sub Zuschlaege_an_und_aus()
        Dim l = neueLieferung("60311", 250, {1, 50, 40, 30})
        Dim p = berechne(l, 1)
        l.Hebebuehne = True
        l.Gefahrgut = True
        l.Nachnahme = True
        l.Kewill = True
        l.Roentgen = True
        l.Sniffing = True
        l.AnlieferungAirline = True
        l.ZustellungBis = eZustellungBis.Bis10Uhr
        Assert.Equal({35.0, 20, 10, 5, 30, 24, 25, 30},
                     {l.Preis_Hebebuehne, l.Preis_Gefahrgut, l.Preis_Nachnahme, l.Preis_Kewill, l.Preis_Roentgen, l.Preis_Sniffing, l.Preis_Anlieferung_Airline, l.Preis_ZustellungBis})
        ' The eight surcharges sum to 179 and come on top of partner 1's freight of 60.
        Assert.Equal(60 + 179.0, p.getPreis_Gesamt, 6)
        ' Röntgen und Sniffing folgen dem Gewicht
        l.KG = 600
        ' A weight change reaches the X-ray and sniffing prices only through these refresh calls.
        l.refreshRoentgen()
        l.refreshSniffing()
        Assert.Equal({50.0, 40}, {l.Preis_Roentgen, l.Preis_Sniffing})
        l.ZustellungBis = eZustellungBis.Bis12Uhr
        Assert.Equal(20.0, l.Preis_ZustellungBis)
        l.ZustellungBis = eZustellungBis.Garantie24StundenAusgewaehlt
        Assert.Equal(40.0, l.Preis_ZustellungBis)
        l.Befoerderungspapier = True
        Assert.Equal(3.0, l.Preis_Kewill)

        l.Hebebuehne = False
        l.Gefahrgut = False
        l.Nachnahme = False
        l.Kewill = False
        l.Roentgen = False
        l.Sniffing = False
        l.AnlieferungAirline = False
        l.ZustellungBis = eZustellungBis.KEIN
        ' With every option off, the total is the bare freight price again.
        Assert.Equal(60.0, p.getPreis_Gesamt, 6)

        ' 24-Stunden-Garantie nicht möglich in Zone F2
        l.PLZ = "80331"
        l.ZustellungBis = eZustellungBis.Garantie24StundenAusgewaehlt
        Assert.Equal(0.0, l.Preis_ZustellungBis)
    End Sub

    <Fact>
    Public Sub Sonderfahrt_ohne_Fracht_und_Diesel()
        ' 10000 m at 0.00085 per metre is 8.5, plus 35 for the tail lift; with no zone there is
        ' neither freight nor diesel.
        Dim l = neueLieferung("01067", 800, {1, 50, 40, 30})
        l.Sonderfahrt = True
        l.Hebebuehne = True
        l.Entfernung = 10000
        Dim p = berechne(l, 2)
        Assert.Null(p.gueltigeVolumengewicht)
        Assert.Equal(8.5 + 35, p.getPreis_Gesamt, 6)
        l.Sonderfahrt = False
        Assert.Equal(0.0, l.Preis_Sonderfahrt)
    End Sub

    <Fact>
    Public Sub PLZ_Ortsliste()
        Dim l = neueLieferung("60311", 0)
        Assert.Equal("Frankfurt Am Main", l.getPLZOrtString)
        l.PLZ = "55469"
        ' Five names are listed, then the template reports the remaining six.
        Assert.Equal("Simmern; Bergenhausen; Biebern; Budenbach; Fronhofen" & String.Format(modStringKonstante.msgPLZListe_Und_X_Mehr, 6), l.getPLZOrtString)
        l.PLZ = "99999"
        Assert.Equal(modStringKonstante.msgKeine_passende_PLZ_gefunden, l.getPLZOrtString)
    End Sub

    <Fact>
    Public Sub ucPartner_zeigt_Preis_und_verbirgt_sich_ohne_Zone()
        Dim l = neueLieferung("60311", 250, {1, 50, 40, 30})
        ' compute rereads the bound partner, so the control follows the PLZ change without being
        ' rebound.
        Using uc As New ucPartner
            uc.Partner = l.partners(2)
            uc.compute()
            Assert.True(uc.Visible)
            Assert.Equal((80 * 1.09).ToString("N2"), uc.txtGesPreis.Text)
            Assert.Equal("Bis 300", uc.txtGesVolumengewicht.Text)
            Assert.StartsWith("Zone: F1", uc.lblInfo.Text)
            l.PLZ = "01067"
            uc.compute()
            Assert.False(uc.Visible)
            Assert.Equal("-", uc.txtGesPreis.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Eigentuemeransicht_zeigt_Fracht_Diesel_und_Gesamtpreis()
        Dim l = neueLieferung("60311", 250, {1, 50, 40, 30})
        Using uc As New ucPartner_Owneransicht
            uc.partner = l.partners(2)
            uc.compute()
            ' The total of 87.20 splits into freight 80.00 and diesel 7.20.
            Assert.Equal({80.0.ToString("N2"), (80 * 0.09).ToString("N2"), (80 * 1.09).ToString("N2")},
                         {uc.txtFrachtpreis.Text, uc.txtDieselzuschlag.Text, uc.txtGesPreis.Text})
            Assert.StartsWith("Zone: F1", uc.lblInfo.Text)
            l.PLZ = "01067"
            uc.compute()
            Assert.StartsWith("Keine passende Zone", uc.lblInfo.Text)
            Assert.Equal("-", uc.txtGesPreis.Text)
        End Using
    End Sub
End Class
