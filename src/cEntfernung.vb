Imports System.Xml
Imports System.Net

''' <summary>
''' Fetches a driving distance to a postal code in the background and reports it through an event.
''' GetEntfernung stores the code, cancels or disposes any earlier worker and starts a new one.
''' DoWork queries the directions service and raises EntfernungGetComplete unless cancellation was
''' requested. The completed handler then disposes the worker.
''' </summary>
Public Class cEntfernung


    Private WithEvents EntfernungWorker As System.ComponentModel.BackgroundWorker
    Public Event EntfernungGetComplete(ByVal Entfernung As Double, ByVal Erfolg As Boolean, ByVal FehlerStr As String)
    Private mZielPLZ As String


    Public Sub GetEntfernung(ByVal zielplz As String)

        mZielPLZ = zielplz

        If EntfernungWorker IsNot Nothing Then
            If EntfernungWorker.IsBusy Then
                ' Cancellation only sets a flag; the running request still finishes, and DoWork
                ' then suppresses its event.
                EntfernungWorker.CancelAsync()
                ' Der alte Worker gibt sich nach dem Abbruch selbst frei.
                AddHandler EntfernungWorker.RunWorkerCompleted, AddressOf EntfernungWorker_RunWorkerCompleted
            Else
                EntfernungWorker.Dispose()
            End If
        End If

        EntfernungWorker = New ComponentModel.BackgroundWorker
        EntfernungWorker.WorkerSupportsCancellation = True
        EntfernungWorker.WorkerReportsProgress = False
        EntfernungWorker.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' The event is raised on the worker thread, not on the caller's thread, so UI handlers must
    ''' marshal their updates.
    ''' </summary>
    Private Sub EntfernungWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles EntfernungWorker.DoWork

        Try
            Dim Entfernung As Double = getGoogleDirectionResponse(cCustomerConstants.GoogleDirectionsOrigin, String.Format(cCustomerConstants.GoogleDirectionsZiel, mZielPLZ))

            If CType(sender, System.ComponentModel.BackgroundWorker).CancellationPending = False Then
                RaiseEvent EntfernungGetComplete(Entfernung, True, "")

            End If
        Catch ex As Exception
            If CType(sender, System.ComponentModel.BackgroundWorker).CancellationPending = False Then
                ' On failure the event carries distance 0, Erfolg False and the exception message.
                RaiseEvent EntfernungGetComplete(0, False, ex.Message)

            End If
        End Try


    End Sub

    Private Function getGoogleDirectionResponse(ByVal origin As String, ByVal destination As String) As Double

        Dim doc As XmlDocument = New XmlDocument

        Dim baseurl As String = "http://maps.googleapis.com/maps/api/directions/xml?origin={0}&destination={1}&sensor=false"


        baseurl = String.Format(baseurl, origin, destination)
        ' Only spaces are escaped, so DE 60311 goes into the URL as DE%2060311.
        baseurl = baseurl.Replace(" ", "%20")

        Dim content As String

        Using client As WebClient = New WebClient
            content = client.DownloadString(baseurl)
        End Using

        Dim distance As String = "0"
        doc.LoadXml(content)

        ' The first leg of the first route is used; with no route element, the exception reaches
        ' the catch in DoWork.
        Dim nodeList As XmlNodeList = doc.SelectNodes("/DirectionsResponse/route/leg/distance/value")

        If nodeList.Count > 0 Then
            distance = doc.SelectNodes("/DirectionsResponse/route/leg/distance/value")(0).InnerText
        Else
            Throw New Exception("Kein Ergebnis.")
        End If

        ' The distance text is converted to Double on return; the service gives this value in
        ' metres.
        Return distance

    End Function

    Private Sub EntfernungWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles EntfernungWorker.RunWorkerCompleted
        CType(sender, System.ComponentModel.BackgroundWorker).Dispose()
    End Sub

End Class
