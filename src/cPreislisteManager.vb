' Loads a price list dataset from an XML file in the application folder and logs load errors
' instead of throwing them. The first Properties row supplies the version and system owner.
' renewPreislisteAusWebservice asks the tariff web service whether that version is current and, if
' it is not, swaps in a freshly downloaded file. getLademeter adds up the loading-metre values of
' the packages that are still live.
Imports System.IO
Imports Tarifrechner.wsTarifrechner

Public Class cPreislisteManager
    ''' <summary>
    ''' Shared and resolved once, so every instance reads the same path.
    ''' </summary>
    Public Shared ConfigFile As String = globalen.mapFileToAppFolder("Data\Preisliste.xml")
    Friend ds As wsTarifrechner.dsPreisliste

    Public Sub New()
        ds = New wsTarifrechner.dsPreisliste
        Try
            If File.Exists(ConfigFile) Then
                ' Without a file the dataset stays empty, so dsProperties is Nothing and
                ' SystemOwner is 0.
                ds.ReadXml(ConfigFile)
            End If
        Catch ex As Exception
            AddErrorLog(Me, Reflection.MethodBase.GetCurrentMethod, ex, "", Nothing)
        End Try
    End Sub

    Public Function isConfigFileExisting() As Boolean
        Return File.Exists(ConfigFile)
    End Function

    Public ReadOnly Property SystemOwner As Integer
        Get
            If dsProperties IsNot Nothing Then Return dsProperties.SystemOwner
            Return 0
        End Get
    End Property
    Private Sub preis_KeepOwnerRemoveOther()
        ' An owner of 5 gives the filter "PartnerID <> 5". Rows are only marked deleted in memory,
        ' and the file is not rewritten.
        cDatatableUtils.deleteRows(ds.Preisliste, "PartnerID <> " & SystemOwner.ToString)
    End Sub

    Public Sub renewPreislisteAusWebservice()
        Dim PreisVersion As Integer
        If isConfigFileExisting() Then
            ' A missing file or a null version sends 0, so the server compares against 0.
            If dsProperties IsNot Nothing AndAlso Not dsProperties.IsVersionNull Then
                PreisVersion = dsProperties.Version
            Else
                PreisVersion = 0
            End If
        Else
            PreisVersion = 0
        End If
        Dim isUpToDate As Boolean = cAuthClient.wsTarif.checkPriceVersion(cAuthClient.getMACAdresses, PreisVersion)
        If isUpToDate = False Then
            ' The old file is replaced only after the download succeeded. This replaces only the
            ' file on disk. ds keeps the old data until a new instance reads the file.
            globalen.DownloadVomTarifserver("Data/Preisliste.xml", "Data\Preisliste.neu.xml")
            If File.Exists(ConfigFile) Then
                File.Delete(ConfigFile)
            End If
            File.Move(globalen.mapFileToAppFolder("Data\Preisliste.neu.xml"), ConfigFile)
        End If
    End Sub

    Public Function getLademeter(ByVal stapelfaktor As Integer) As Double
        Dim dtp As wsTarifrechner.dsPreisliste.PaketDataTable = ds.Paket

        Dim LM As Double = 0
        For Each dr As wsTarifrechner.dsPreisliste.PaketRow In dtp
            ' Fields of deleted or detached rows cannot be read, so those rows are skipped.
            If Not dr.RowState = DataRowState.Deleted And Not dr.RowState = DataRowState.Detached Then
                Dim p As New cPaket(dr)
                LM += p.getLademeter(stapelfaktor)
            End If
        Next

        Return LM
    End Function

    Public ReadOnly Property dsProperties As dsPreisliste.PropertiesRow
        Get
            ' Only the first Properties row counts, and any further rows are ignored.
            If ds IsNot Nothing AndAlso ds.Properties IsNot Nothing AndAlso ds.Properties.Rows.Count > 0 Then Return CType(ds.Properties.Rows(0), dsPreisliste.PropertiesRow)
            Return Nothing
        End Get
    End Property

End Class
