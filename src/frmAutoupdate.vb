''' <summary>
''' Lädt die Auftragsvorlage und die Report-Dateien vom Tarifserver (wsRoot) in den Anwendungsordner
''' und zeigt an, was geladen wird.
''' </summary>
Public Class frmAutoupdate
    Inherits System.Windows.Forms.Form

    Private Const Vorlage As String = "rptAuftrag.rdlc"
    ''' <summary>
    ''' Vorlage is part of this list, so installReports also fetches the order template.
    ''' </summary>
    Private Shared ReadOnly ReportDateien As String() = {Vorlage, "Microsoft.ReportViewer.WinForms.dll"}

    Private ReadOnly lblStatus As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
    Private ReadOnly schliessenNachDownload As Boolean

    ''' <param name="schliessenNachDownload">True: das Fenster schließt sich nach dem Download selbst.</param>
    Public Sub New(schliessenNachDownload As Boolean)
        Me.schliessenNachDownload = schliessenNachDownload
        Me.Text = "Tarifrechner - Aktualisierung"
        Me.Size = New Size(420, 140)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Controls.Add(lblStatus)
        Me.Icon = cCustomerConfiguration.getIcon(cCustomerConfiguration.getConfig.Customer)
    End Sub

    Private Sub zeige(text As String)
        lblStatus.Text = text
        ' Refresh repaints the label at once, because the downloads run one after another on the
        ' UI thread and no message is processed between them.
        lblStatus.Refresh()
    End Sub

    Private Sub lade(dateien As String())
        Try
            For Each datei In dateien
                zeige("Lade " & datei & " ...")
                DownloadVomTarifserver(datei, datei)
            Next
            zeige("Fertig: " & String.Join(", ", dateien))
            ' On an exception the loop stops at that file and the files already fetched remain.
            ' The window then stays open with the error, even when it should close itself.
            If schliessenNachDownload Then Close()
        Catch ex As Exception
            zeige("Fehler beim Laden: " & ex.Message)
            AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex)
        End Try
    End Sub

    Public Sub updateVorlage()
        lade({Vorlage})
    End Sub

    Public Sub installReports()
        lade(ReportDateien)
    End Sub
End Class
