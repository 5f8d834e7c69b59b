Imports System.IO


Public Class ucPartner
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Der gelieferte Betrag für diesen Partner
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property Preis As Double

    Private mPartner As cPartner
    ''' <summary>
    ''' Partner für den die Info angezeigt werden soll. Durch setzen refreshInfo()
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Partner As cPartner
        Get
            Return mPartner
        End Get
        Set(ByVal value As cPartner)
            mPartner = value
            refreshInfo()
        End Set
    End Property

    Private Property isComputed As Boolean
        Get
            Return mIsComputed
        End Get
        Set(ByVal value As Boolean)
            mIsComputed = value
            MyBase.Visible = value
        End Set
    End Property
    Private mIsComputed As Boolean

    ''' <summary>
    ''' Shadows is not virtual, so code holding this control as a Control or UserControl sets the
    ''' base Visible and bypasses isComputed.
    ''' </summary>
    Public Shadows Property Visible As Boolean
        Get
            Return (isComputed)
        End Get
        Set(ByVal value As Boolean)
            isComputed = value
        End Set
    End Property

    ''' <summary>
    ''' Schreibt die Partnerinformationen in das Panel. Auch wenn kein Preis vorhanden ist.
    ''' </summary>
    ''' <remarks></remarks>
    Sub refreshInfo()
        Try
            lblPartnerName.Text = Partner.partner.PartnerName
            If Partner.partner.ID = cPartner.PartnerLademeter Then
                lblFormel.Text = "Lademeter:"
            Else
                lblFormel.Text = "VG:"
            End If
            ' PartnerLogo
            picPartnerLogo.Image = byteArrayToImage(Partner.partner.Logo)
        Catch ex As Exception
            showError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Holt das Bild aus einem Byte Array
    ''' </summary>
    ''' <param name="byteArrayIn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function byteArrayToImage(ByVal byteArrayIn() As Byte) As Image
        ' A Nothing logo throws here, and refreshInfo reports it through showError.
        Dim ms As New MemoryStream(byteArrayIn)
        Return Image.FromStream(ms)
    End Function

    ''' <summary>
    ''' rechnet für gegebenen Partner den Preis und volumengewicht aus. Die Panels für Volumgewicht usw sollen bereits fertig sein
    ''' </summary>
    ''' <remarks></remarks>
    Sub compute()
        ' Without a partner or shipment, nothing is changed, including visibility.
        If Partner Is Nothing OrElse Partner.lieferung Is Nothing Then Exit Sub
        ' Must run first, because the tariff and price read next come from this calculation.
        Partner.compute()
        Dim tarif As wsTarifrechner.dsPreisliste.PreislisteRow = Partner.gueltigeVolumengewicht
        Preis = Partner.preis_VolGew
        txtTotalVolumen.Text = Partner.lieferung.Volumengewicht().ToString("N0")
        lblPartnerName.Text = Partner.partner.PartnerName
        txtGesPaket.Text = Partner.lieferung.AnzahlPaket.ToString
        ' Cleared first so repeated calls do not append to the previous text.
        lblInfo.Text = ""
        If tarif Is Nothing Then
            lblInfo.Text += "Keine passende Zone"
            txtGesVolumengewicht.Text = "-"
            txtGesPreis.Text = "-"
        Else
            lblInfo.Text += "Zone: " & tarif.Zone
            txtGesPreis.Text = Partner.getPreis_Gesamt.ToString("N2")
            ' A positive GewichtRaster shows the band's lower bound, otherwise its upper bound.
            If tarif.GewichtRaster > 0 Then
                txtGesVolumengewicht.Text = "Ab " & tarif.GueltigAbVG.ToString("N0")
            Else
                txtGesVolumengewicht.Text = "Bis " & tarif.GueltigBisVG.ToString("N0")
            End If
        End If
        ' Pads the postcode to at least five characters and cuts it to five, so "123" shows as
        ' "123XX" and an empty or Nothing postcode as "XXXXX".
        lblInfo.Text += vbCrLf & "PLZ: " & (Partner.lieferung.PLZ & "XXXXX").Substring(0, 5) & vbCrLf

        ' The panel stays shown only when a tariff band matched; the setter also sets the base
        ' Visible.
        isComputed = Not (tarif Is Nothing)
    End Sub

    Public Sub setTheme(ByVal CustomerConfig As Tarifrechner.dsClientConfig.dtCustomerConfigRow)
        ' FromWin32 reads the stored integer as a Win32 COLORREF in BGR order, not ARGB.
        pnlIcKutu.BackColor = ColorTranslator.FromWin32(CustomerConfig.Backcolor)
        pnlDisCerceve.BackColor = ColorTranslator.FromWin32(CustomerConfig.Backcolor)
        txtTotalVolumen.BackColor = ColorTranslator.FromWin32(CustomerConfig.TextBackcolor)
        txtGesPaket.BackColor = ColorTranslator.FromWin32(CustomerConfig.TextBackcolor)
        txtGesVolumengewicht.BackColor = ColorTranslator.FromWin32(CustomerConfig.TextBackcolor)
        txtGesPreis.BackColor = ColorTranslator.FromWin32(CustomerConfig.TextBackcolor)
    End Sub
End Class
