' Stand-in für die Teile von Microsoft.Reporting.WinForms (Report Viewer), die frmAuftragPrint nutzt.
' Das Steuerelement zeigt nichts an. LocalReport.Render("PDF", ...) liest aus der Vorlage (.rdlc) die
' Felder des DataSets jeder Datenquelle und schreibt für jede Zeile "Feld: Wert" in ein schlichtes PDF.
' Eine fehlende oder unlesbare Vorlage wirft wie das Original eine LocalProcessingException.
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class Warning
        Public Property Message As String
    End Class

    Public Class LocalProcessingException
        Inherits Exception
        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportViewer
        Inherits Control

        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ShowProgress As Boolean
        Public Property DisplayMode As DisplayMode

        Public Sub SetDisplayMode(mode As DisplayMode)
            DisplayMode = mode
        End Sub

        ''' <summary>
        ''' Empty here, while the Report Viewer control processes and shows the report on
        ''' RefreshReport.
        ''' </summary>
        Public Sub RefreshReport()
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                               ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            ' Only PDF is rendered and deviceInfo is ignored. The Report Viewer also renders
            ' Excel, Word and Image and applies device settings such as page size.
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
                Throw New LocalProcessingException("An error occurred during local report processing.", New NotSupportedException(format))
            End If
            Dim vorlage As XDocument
            Try
                If String.IsNullOrEmpty(ReportPath) Then Throw New InvalidOperationException("The report definition for report 'Report' has not been specified")
                vorlage = XDocument.Load(ReportPath)
            Catch ex As Exception
                Throw New LocalProcessingException("An error occurred during local report processing.", ex)
            End Try

            Dim zeilen As New List(Of String)
            For Each dataSet In vorlage.Descendants().Where(Function(e) e.Name.LocalName = "DataSet")
                Dim quelle = DataSources.FirstOrDefault(Function(d) d.Name = CStr(dataSet.Attribute("Name")))
                Dim tabelle = TryCast(quelle?.Value, DataTable)
                ' A dataset without a DataTable source is skipped here. The Report Viewer also
                ' accepts lists, and it stops with an error when a dataset has no data source at
                ' all.
                If tabelle Is Nothing Then Continue For
                Dim felder = dataSet.Descendants().Where(Function(e) e.Name.LocalName = "Field")
                For Each row As DataRow In tabelle.Rows
                    For Each feld In felder
                        Dim spalte = feld.Elements().First(Function(e) e.Name.LocalName = "DataField").Value
                        zeilen.Add(CStr(feld.Attribute("Name")) & ": " & Convert.ToString(row(spalte)).Replace(vbCrLf, " / ").Replace(vbLf, " / "))
                    Next
                Next
            Next
            mimeType = "application/pdf"
            encoding = Nothing
            fileNameExtension = "pdf"
            streams = New String() {}
            warnings = New Warning() {}
            ' The layout of the report is not used; the PDF only lists each field as name and
            ' value.
            Return pdf(zeilen)
        End Function

        ''' <summary>
        ''' Ein PDF mit einer Textzeile je Eintrag (Helvetica, WinAnsi), 50 Zeilen je Seite.
        ''' </summary>
        Private Shared Function pdf(zeilen As List(Of String)) As Byte()
            Dim ansi = Text.Encoding.GetEncoding(1252)
            Dim seiten = Enumerable.Range(0, Math.Max(1, CInt(Math.Ceiling(zeilen.Count / 50)))).
                Select(Function(i) zeilen.Skip(i * 50).Take(50).ToList()).ToList()
            Dim objekte As New List(Of String)
            objekte.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objekte.Add("<< /Type /Pages /Kids [" & String.Join(" ", seiten.Select(Function(s, i) (4 + 2 * i) & " 0 R")) & "] /Count " & seiten.Count & " >>")
            objekte.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
            For Each seite In seiten
                Dim inhalt As New StringBuilder("BT /F1 10 Tf 40 800 Td 14 TL" & vbLf)
                For Each zeile In seite
                    inhalt.Append("(" & zeile.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*" & vbLf)
                Next
                inhalt.Append("ET")
                objekte.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (objekte.Count + 2) & " 0 R >>")
                objekte.Add("<< /Length " & ansi.GetByteCount(inhalt.ToString) & " >>" & vbLf & "stream" & vbLf & inhalt.ToString & vbLf & "endstream")
            Next
            Using ms As New MemoryStream
                Dim schreibe = Sub(s As String)
                                   Dim b = ansi.GetBytes(s)
                                   ms.Write(b, 0, b.Length)
                               End Sub
                schreibe("%PDF-1.4" & vbLf)
                Dim positionen As New List(Of Long)
                For i = 0 To objekte.Count - 1
                    positionen.Add(ms.Position)
                    schreibe((i + 1) & " 0 obj" & vbLf & objekte(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref = ms.Position
                schreibe("xref" & vbLf & "0 " & (objekte.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each p In positionen
                    schreibe(p.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                schreibe("trailer" & vbLf & "<< /Size " & (objekte.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                Return ms.ToArray()
            End Using
        End Function
    End Class
End Namespace
