Imports System.Windows.Forms

''' <summary>
''' Bedient modale Fenster, wie es ein Benutzer täte: Meldungsfenster werden gemerkt und geschlossen,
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
                f.BeginInvoke(New Action(AddressOf f.Close))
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
