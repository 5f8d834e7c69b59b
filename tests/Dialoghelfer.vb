Imports System.Windows.Forms

''' <summary>
''' Bedient modale Fenster, wie es ein Benutzer täte: Meldungsfenster werden gemerkt und geschlossen
''' (Fragen mit Ja beantwortet),
''' jedes andere neue Fenster geht einmal an die übergebene Aktion (auf dem UI-Thread).
''' </summary>
Public Class Dialoghelfer
    Implements IDisposable

    Public ReadOnly Meldungen As New List(Of String)
    Private ReadOnly aktion As Action(Of Form)
    Private ReadOnly gesehen As New HashSet(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 100}

    Public Sub New(aktion As Action(Of Form))
        Me.aktion = aktion
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse Not gesehen.Add(f) Then Continue For
            If f.GetType.Name = "MessageBoxForm" Then
                Dim feld = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                Meldungen.Add(If(feld IsNot Nothing, CStr(feld.GetValue(f)), f.Text))
                ' Eine Frage wird mit Ja beantwortet, jede andere Meldung geschlossen.
                Dim knoepfe = f.GetType.GetField("msgbox_buttons", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f).ToString
                f.BeginInvoke(New Action(Sub()
                                             If knoepfe.StartsWith("YesNo") Then f.DialogResult = DialogResult.Yes Else f.Close()
                                         End Sub))
            Else
                f.BeginInvoke(New Action(Sub() aktion(f)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gibt auch die gesehenen Fenster frei: Monos Finalizer eines Fensters mit Besitzer scheitert
    ''' beim Entladen der AppDomain.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        For Each f In gesehen
            f.Dispose()
        Next
    End Sub
End Class
