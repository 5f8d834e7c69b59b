' Holds a DataTable that the private createTable replaces with an empty one.
Imports Tarifrechner.wsTarifrechner

Public Class cPaketTable

    Public dt As DataTable

    Private Sub createTable()
        dt = New DataTable
    End Sub
End Class
