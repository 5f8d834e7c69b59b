' Models one shipment for the tariff calculator. It holds the destination postcode, real weight,
' stacking factor and surcharge flags, and turns them into prices looked up in the price list of a
' cPreislisteManager. The chargeable weight is the largest of three values: the real weight, the
' summed volumetric weight of the package rows, and 800 per loading metre once there are at least
' two loading metres. Weight-dependent prices read that weight at the moment they are computed.
' Most flag setters store their price in a public Preis_ field at once, while Preis_ZustellungBis
' is computed on every read.
Imports Tarifrechner.wsTarifrechner

Public Class cLieferung


    Public Event PLZ_Changed()
    Public Event Volumen_Gewicht_Changed()

    ''' <summary>
    ''' Loads every partner row from the price list into partners, keyed by row ID, and passes this
    ''' shipment to each cPartner; two rows with the same ID make Dictionary.Add throw.
    ''' </summary>
    Sub New()
        NahverkehrPLZ = cCustomerConstants.NahverkehrPLZListe
        preisManager = New cPreislisteManager
        partners = New Dictionary(Of Integer, cPartner)

        ' Partner
        For Each dr As dsPreisliste.PartnerRow In preisManager.ds.Partner
            Dim p As New cPartner(dr, Me)
            partners.Add(dr.ID, p)
        Next
    End Sub
    Public Const minVGFernverkehr As Double = 200.0   '  Ab 200 KG = Fernverkehr
    Private mSonderfahrt As Boolean
    Private mAnlieferungAirline As Boolean
    Private mHebebuehne As Boolean
    Private mGefahrgut As Boolean
    Private mRoentgen As Boolean
    Private mSniffing As Boolean
    Private mNachnahme As Boolean
    Private mKewill As Boolean
    Private mZustellungBis As eZustellungBis
    ''' <summary>
    ''' Public, so writing it directly skips the recalculation that the stapel setter triggers.
    ''' </summary>
    Public mStapel As Integer

    Public preisManager As cPreislisteManager
    Private mPLZ As String = ""
    Private mKG As Double = 0
    ''' <summary>
    ''' Cached sum from caluculateVolumengewicht. Only volumenGewichtMayChanged refreshes it, so it
    ''' stays stale after the package rows change until that method runs.
    ''' </summary>
    Private mVolumenGewicht As Double = 0.0

    Private mLademeter As Double = 0


    ''' <summary>
    ''' Recomputes volumetric weight and loading metres into the cached fields. The event is raised
    ''' once even when both values changed, and not at all when neither did.
    ''' </summary>
    Sub volumenGewichtMayChanged()
        ' Feststellen ob das Volumengewicht oder der Lademeter sich geändert hat
        Dim changed As Boolean = False
        Dim vg = caluculateVolumengewicht()
        If Not mVolumenGewicht = vg Then
            mVolumenGewicht = vg
            changed = True
        End If

        Dim vLademeter = getLademeter()
        If Not vLademeter = mLademeter Then
            mLademeter = vLademeter
            changed = True
        End If

        If changed = True Then
            RaiseEvent Volumen_Gewicht_Changed()
        End If

    End Sub

    Public Property KG As Double
        Get
            Return mKG
        End Get
        Set(value As Double)

            ' KG enters GewichtAngerechnet directly, so the event is raised without recomputing
            ' the cached volumetric weight; assigning an equal value raises nothing.
            If mKG = value Then Exit Property
            mKG = value
            RaiseEvent Volumen_Gewicht_Changed()
        End Set
    End Property

    Public Property stapel As Integer
        Get
            Return mStapel
        End Get
        Set(value As Integer)
            ' The stacking factor changes the loading metres, so a new value goes through
            ' volumenGewichtMayChanged.
            If mStapel = value Then Exit Property
            mStapel = value
            volumenGewichtMayChanged()
        End Set
    End Property
    Public Property PLZ As String
        Get

            Return mPLZ
        End Get
        Set(value As String)
            ' PLZ_Changed fires only on a real change; assigning the same postcode again is
            ' silent.
            If Not value = mPLZ Then
                mPLZ = value
                RaiseEvent PLZ_Changed()
            End If

        End Set
    End Property
    Private mEntfernung As Double?

    Public Property Entfernung As Double?
        Get
            Return mEntfernung
        End Get
        Set(value As Double?)

            ' There is no equality check, so every assignment recomputes the special-trip price.
            ' That price is 0 when Sonderfahrt is off or the distance has no value.
            mEntfernung = value
            ' Preis neu kalkulieren
            Preis_Sonderfahrt = getPreis_Sonderfahrt()
        End Set
    End Property


    ''' <summary>
    ''' Only five-character postcodes qualify. Their first two characters are searched as a
    ''' substring of NahverkehrPLZ, so "60311" counts as local when that string contains "60".
    ''' </summary>
    Public Function isNahverkehr() As Boolean
        If PLZ.Length = 5 Then
            Return NahverkehrPLZ.Contains(PLZ.Substring(0, 2))
        Else
            Return False
        End If

    End Function
    Public Property Nachnahme As Boolean
        Get
            Return mNachnahme
        End Get
        Set(value As Boolean)
            mNachnahme = value


            ' The price is a flat fee by formula class, independent of weight; clearing the flag
            ' resets it to 0.
            If value = True Then
                Preis_Nachnahme = getPreis_Pauschal(eFormelklasse.Nachnahme)
            Else
                Preis_Nachnahme = 0.0
            End If
        End Set
    End Property


    Public Property Kewill As Boolean
        Get
            Return mKewill
        End Get
        Set(value As Boolean)
            mKewill = value

            If value = True Then
                Preis_Kewill = getPreis_Pauschal(eFormelklasse.Kewill)
            Else
                Preis_Kewill = 0.0
            End If
        End Set
    End Property
    Public Property Befoerderungspapier As Boolean
        Get
            Return mKewill
        End Get
        Set(value As Boolean)
            mKewill = value

            If value = True Then
                Preis_Kewill = getPreis_Pauschal(eFormelklasse.Befoerderungspapier)
            Else
                Preis_Kewill = 0.0
            End If
        End Set
    End Property

    ''' <summary>
    ''' Roentgen and Sniffing prices depend on GewichtAngerechnet but are only computed here. After
    ''' weight, packages or stacking change, these refresh methods must run again to keep the price
    ''' fields current.
    ''' </summary>
    Public Sub refreshRoentgen()
        If Roentgen = True Then
            Preis_Roentgen = getPreis_Formelklasse(eFormelklasse.Roentgen)
        Else
            Preis_Roentgen = 0.0
        End If
    End Sub
    Public Sub refreshSniffing()
        If Sniffing = True Then
            Preis_Sniffing = getPreis_Formelklasse(eFormelklasse.Sniffing)
        Else
            Preis_Sniffing = 0.0
        End If
    End Sub

    Public Property Roentgen As Boolean
        Get
            Return mRoentgen
        End Get
        Set(value As Boolean)
            mRoentgen = value
            refreshRoentgen()
        End Set
    End Property


    Public Property Sniffing As Boolean
        Get
            Return mSniffing
        End Get
        Set(value As Boolean)
            mSniffing = value
            refreshSniffing()
        End Set
    End Property

    ''' <summary>
    ''' Selects the price row by formula class alone, so the result does not depend on weight; if no
    ''' row matches, the price is 0.
    ''' </summary>
    Private Function getPreis_Pauschal(Formel As eFormelklasse) As Double
        Dim tmp As String = "Formelklasse = :Formelklasse "

        ' Für das angerechnete Gewicht
        Dim vg = GewichtAngerechnet

        tmp = tmp.Replace(":Formelklasse", CInt(Formel).ToString)

        Dim dr = ( _
            CType(cDatatableUtils.selectRow(preisManager.ds.Preisliste, tmp), dsPreisliste.PreislisteRow))
        If dr IsNot Nothing Then
            Return dr.Preis
        Else
            Return 0.0
        End If

    End Function
    Private Function getPreis_Sonderfahrt() As Double
        ' The price is the distance times 0.00085, so 1000 gives 0.85. Without Sonderfahrt or
        ' without a distance the price is 0.
        If mSonderfahrt And mEntfernung.HasValue Then
            Return mEntfernung.Value * 0.00085
        Else
            Return 0.0
        End If
    End Function
    ''' <summary>
    ''' Uses the same weight-band lookup as getPreis_Formelklasse with formula class 3, but without
    ''' weight-grid handling. The row's Preis is returned as is, and 0 when the flag is off or no
    ''' band matches.
    ''' </summary>
    Private Function getPreis_Anlieferung_Airline() As Double
        If AnlieferungAirline Then

            ' nun wird das Gewicht gesucht
            Dim tmp As String = "Formelklasse = :Formelklasse and gueltigAbVG <:gueltigAbVG and gueltigBisVG >= :gueltigBisVG  "


            ' Für das angerechnete Gewicht
            Dim vg = GewichtAngerechnet

            tmp = tmp.Replace(":Formelklasse", 3.ToString())

            ' Str always writes a period as decimal separator, with a leading space for positive
            ' values. The DataTable filter syntax needs the period regardless of the current
            ' culture.
            tmp = tmp.Replace(":gueltigAbVG", Str(vg))
            tmp = tmp.Replace(":gueltigBisVG", Str(vg))


            Dim dr = (
                      CType(cDatatableUtils.selectRow(preisManager.ds.Preisliste, tmp), dsPreisliste.PreislisteRow))
            If dr IsNot Nothing Then
                Return dr.Preis
            End If

        End If
        Return 0
    End Function

    ''' <summary>
    ''' Finds the base row for a grid row. Among rows of the same formula class with no weight grid
    ''' and a GueltigAbVG below the grid row's start (rounded by CInt), it takes the one with the
    ''' highest GueltigAbVG, or Nothing if none exists.
    ''' </summary>
    Private Function getGroessteRegulaergewicht_Vor_Raster(drRaster As dsPreisliste.PreislisteRow) As dsPreisliste.PreislisteRow
        ' Datensatz zur Formel klasse
        Dim tmp As String = "Formelklasse = :Formelklasse AND GewichtRaster = 0 AND GueltigAbVG<:GueltigAbVG"
        tmp = tmp.Replace(":Formelklasse", drRaster.Formelklasse.ToString)
        tmp = tmp.Replace(":GueltigAbVG", CInt(drRaster.GueltigAbVG).ToString)

        Dim drow As dsPreisliste.PreislisteRow() = CType(Preisliste.Select(tmp, "GueltigAbVG DESC"), dsPreisliste.PreislisteRow())
        If drow.Length = 0 Then
            Return Nothing
        Else
            Return drow(0)
        End If

    End Function
    ''' <summary>
    ''' Finds the band where gueltigAbVG &lt; chargeable weight &lt;= gueltigBisVG, so a weight
    ''' exactly on a boundary belongs to the lower band. Rows without a weight grid return their
    ''' Preis; grid rows add a per-step price to a base price.
    ''' </summary>
    Private Function getPreis_Formelklasse(formelklasse As eFormelklasse) As Double


        ' nun wird das Gewicht gesucht
        Dim tmp As String = "Formelklasse = :Formelklasse and gueltigAbVG <:gueltigAbVG and gueltigBisVG >= :gueltigBisVG  "


        ' Für das angerechnete Gewicht
        Dim vg = GewichtAngerechnet

        tmp = tmp.Replace(":Formelklasse", CInt(formelklasse).ToString())

        tmp = tmp.Replace(":gueltigAbVG", Str(vg))
        tmp = tmp.Replace(":gueltigBisVG", Str(vg))


        Dim dr = (
                  CType(cDatatableUtils.selectRow(preisManager.ds.Preisliste, tmp), dsPreisliste.PreislisteRow))
        If dr IsNot Nothing Then
            If dr.GewichtRaster > 0 Then
                ' der Preis besteht aus einem Sockel (größtes Gewicht in der Preisliste vor dem Sprung) plus einem Gewichtsraster plus x

                ' wir suchen die Preiszeile (Sockel) mit der grüßten gültigAbVG < gueltigAbVG
                With dr

                    Dim soc = getGroessteRegulaergewicht_Vor_Raster(dr)
                    If soc IsNot Nothing Then
                        Dim rasterBasis = dr.GueltigAbVG
                        Dim x = GewichtAngerechnet
                        Dim anzRaster As Integer
                        ' Counts whole grid steps above the grid start. With start 1000, grid 100
                        ' and weight 1250, Truncate(2.5) = 2, so a base of 80 and a step price of
                        ' 5 give 80 + 2 * 5 = 90.
                        anzRaster = Math.Truncate((x - rasterBasis) / dr.GewichtRaster)

                        Return soc.Preis + (anzRaster * dr.Preis)
                    Else
                        ' Without a base row the grid price cannot be built, so 0 is returned.
                        Return 0
                    End If
                End With
            Else
                Return dr.Preis
            End If

        Else

            Return 0.0
        End If

    End Function

    Public Property ZustellungBis As eZustellungBis
        Get
            Return mZustellungBis
        End Get
        Set(value As eZustellungBis)
            mZustellungBis = value
        End Set
    End Property

    ''' <summary>
    ''' Computed on every read from the current selection, so unlike the other surcharges it has no
    ''' cached field.
    ''' </summary>
    Public ReadOnly Property Preis_ZustellungBis As Double
        Get
            Select Case mZustellungBis
                Case eZustellungBis.KEIN, eZustellungBis.Garantie24StundenNICHTMoeglich
                    Return 0.0
                Case eZustellungBis.Bis10Uhr
                    Return getPreis_Pauschal(eFormelklasse.ZustellungBis10)
                Case eZustellungBis.Bis12Uhr
                    Return getPreis_Pauschal(eFormelklasse.ZustellungBis12)
                Case eZustellungBis.Garantie24StundenAuto
                    Return 0.0
                Case eZustellungBis.Garantie24StundenAusgewaehlt
                    ' Requires a partner with key 2 in partners, otherwise the Dictionary indexer
                    ' throws. The surcharge applies only when that partner reports the 24-hour
                    ' guarantee as possible.
                    With partners(2)
                        If .getGarantieOption() = eZustellungsgarantie_24h_Optionen.Zustellungsgarantie_24h_Moeglich Then
                            Return getPreis_Pauschal(eFormelklasse.Zustellung24Garantie)
                        Else
                            Return 0.0
                        End If
                    End With
                Case Else
                    Return 0.0

            End Select

        End Get

    End Property
    Public Property Gefahrgut As Boolean
        Get
            Return mGefahrgut
        End Get
        Set(value As Boolean)
            mGefahrgut = value

            If value = True Then
                Preis_Gefahrgut = getPreis_Pauschal(eFormelklasse.Gefahrgut)
            Else
                Preis_Gefahrgut = 0.0
            End If
        End Set
    End Property

    Public Property AnlieferungAirline As Boolean
        Get
            Return mAnlieferungAirline
        End Get
        Set(value As Boolean)
            mAnlieferungAirline = value
            ' The price depends on weight but is recomputed only here, so it keeps the weight from
            ' the moment the flag was set.
            Preis_Anlieferung_Airline = getPreis_Anlieferung_Airline()
        End Set
    End Property
    Public Property Sonderfahrt As Boolean
        Get
            Return mSonderfahrt
        End Get
        Set(value As Boolean)
            mSonderfahrt = value
            ' The price depends on both this flag and Entfernung, so either setter recomputes it.
            Preis_Sonderfahrt = getPreis_Sonderfahrt()
        End Set
    End Property
    Public Property Hebebuehne As Boolean
        Get
            Return mHebebuehne
        End Get
        Set(value As Boolean)
            mHebebuehne = value

            If value = True Then
                Preis_Hebebuehne = getPreis_Pauschal(eFormelklasse.Hebebuehne)
            Else
                Preis_Hebebuehne = 0.0
            End If
        End Set
    End Property


    Public partners As Dictionary(Of Integer, cPartner)


    Public Preis_Sonderfahrt As Double

    Public Preis_Anlieferung_Airline As Double

    Public Preis_Hebebuehne As Double

    ' Roentgen wird nach Vorgabe aus der Preisliste bemessen
    Public Preis_Roentgen As Double
    ' Sniffing wird nach Vorgabe aus der Preisliste bemessen
    Public Preis_Sniffing As Double


    Public Preis_Gefahrgut As Double

    Public Preis_Nachnahme As Double

    Public Preis_Kewill As Double
    ''' <summary>
    ''' Ort oder Umkreis (gibt es immer in Deutschland)
    ''' </summary>
    Public Shared Function getZoneFilterSql_Ort(PLZ As String) As String

        ' der Nahverkehr ist der Ort nur PLZ gleich
        Dim PLZVon As String = (PLZ & "00000").Substring(0, 5)
        ' Pads a partial postcode to a five-digit range, so "603" gives 60300 to 60399. An empty
        ' postcode gives 00000 to 99999 and so matches every row.
        Dim PLZBis As String = (PLZ & "99999").Substring(0, 5)
        ' A non-numeric bound falls back to the open end of the range, so the raw text never
        ' reaches the filter.
        If Not IsNumeric(PLZVon) Then
            PLZVon = "00000"
        End If

        If Not IsNumeric(PLZBis) Then
            PLZBis = "99999"
        End If
        ' The bounds are quoted, so the PLZ column is compared as strings.
        Dim tmp As String = "PLZ >= ':PLZVon' And PLZ <= ':PLZ_Bis'"
        tmp = tmp.Replace(":PLZVon", PLZVon)
        tmp = tmp.Replace(":PLZ_Bis", PLZBis)
        Return tmp
    End Function
    Private NahverkehrPLZ As String

    ''' <summary>
    ''' Lists the distinct place names for the postcode, compared case-insensitively, shown in title
    ''' case and joined by "; ". With no matching row it returns the not-found message.
    ''' </summary>
    Public Function getPLZOrtString(Optional maxOrt As Integer = 6) As String
        Dim tmp As String = getZoneFilterSql_Ort(PLZ)
        Dim plzrows As dsPreisliste.PLZListeRow() = preisManager.ds.PLZListe.Select(tmp)
        If plzrows.Length = 0 Then
            Return modStringKonstante.msgKeine_passende_PLZ_gefunden
        Else

            ' Die Orte in einem String eintragen
            Dim dic As New Dictionary(Of String, String)
            Dim erg As String = ""
            For i = 0 To plzrows.Length - 1
                If Not dic.ContainsKey(plzrows(i).Ort.ToLower) Then
                    dic.Add(plzrows(i).Ort.ToLower, plzrows(i).Ort.ToLower)
                    If Not erg = "" Then
                        erg = erg & "; "
                    End If
                    erg = erg & Globalization.CultureInfo.CurrentCulture.TextInfo.ToTitleCase(plzrows(i).Ort.ToLower)
                    ' i counts rows, duplicates included, and the list is cut only when there are
                    ' more than maxOrt + 2 rows. With maxOrt 6 and 10 distinct rows, the sixth
                    ' name (i = 5) is followed by the note for 10 - 5 - 1 = 4 more; with 8 rows or
                    ' fewer every name appears.
                    If i >= (maxOrt - 1) And plzrows.Length > maxOrt + 2 Then
                        erg = erg & String.Format(modStringKonstante.msgPLZListe_Und_X_Mehr, (plzrows.Length - i - 1))
                        Exit For
                    End If
                End If
            Next

            Return erg
        End If
    End Function


    Public ReadOnly Property Paket As dsPreisliste.PaketDataTable

        Get
            Return preisManager.ds.Paket
        End Get
    End Property

    ''' <summary>
    ''' True as soon as any package row has a width or length of 100 or more; an empty package table
    ''' gives False.
    ''' </summary>
    Public Function isEuropalette() As Boolean
        For Each prow As dsPreisliste.PaketRow In preisManager.ds.Paket.Rows
            If prow.Breite >= 100 Or prow.Laenge >= 100 Then
                Return True
            End If
        Next
        Return False
    End Function
    Public ReadOnly Property Preisliste As dsPreisliste.PreislisteDataTable
        
        Get
            Return preisManager.ds.Preisliste
        End Get
    End Property


    Public Function Volumengewicht() As Double
        Return mVolumenGewicht
    End Function

    ''' <summary>
    ''' Sums the Volumengewicht column over all package rows. An empty table yields DBNull, which
    ''' IsNumeric rejects, so the result is 0; errors are logged and also give 0.
    ''' </summary>
    Public Function caluculateVolumengewicht() As Double
        Try
            Dim x = Paket.Compute("SUM (Volumengewicht)", "")
            If IsNumeric(x) Then
                Return CDbl(x)
            Else
                Return 0.0
            End If
        Catch ex As Exception
            AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex, "", Nothing)
        End Try

        Return 0.0
    End Function
    Public Function getLademeter() As Double
        Return preisManager.getLademeter(stapel)
    End Function

    ''' <summary>
    ''' Takes the largest of the cached volumetric weight, KG and, from 2 loading metres up, loading
    ''' metres * 800. KG 300, volumetric 250 and 2.5 loading metres give 2000; with 1.5 loading
    ''' metres the metres are ignored and 300 remains.
    ''' </summary>
    Public ReadOnly Property GewichtAngerechnet() As Double
        Get
            Dim gewicht = mVolumenGewicht
            If KG > gewicht Then
                gewicht = KG
            End If
            Dim lademeter = getLademeter()
            If lademeter >= 2 Then
                ' Lademeter
                If getLademeter() * 800 > gewicht Then
                    gewicht = getLademeter() * 800
                End If
            End If

            Return gewicht

        End Get
    End Property


    ''' <summary>
    ''' Uses the same summing pattern over the cbm column, giving 0 for an empty table or an error.
    ''' </summary>
    Public ReadOnly Property cbm As Double
        Get
            Try
                Dim x = Paket.Compute("SUM (cbm)", "")
                If IsNumeric(x) Then
                    Return CDbl(x)
                Else
                    Return 0.0
                End If
            Catch ex As Exception
                AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex, "", Nothing)
            End Try

            Return 0.0
        End Get
    End Property

    ''' <summary>
    ''' Sums Colli over the package rows, giving 0 for an empty table or an error.
    ''' </summary>
    Public ReadOnly Property AnzahlPaket As Integer
        Get
            Try
                Dim x = Paket.Compute("SUM (Colli)", "")
                If IsNumeric(x) Then
                    Return CDbl(x)
                Else
                    Return 0
                End If
            Catch ex As Exception
                AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex, "", Nothing)
            End Try

            Return 0
        End Get
    End Property

End Class
