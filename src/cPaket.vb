' Wraps one package row and derives inch dimensions, volumetric weight and cubic metres from its
' centimetre sizes, plus loading metres for a given stacking factor. For grid editing,
' calculateDatagridrow copies a grid row into a detached PaketRow, calculates it and writes the
' results back into the grid cells.
Imports Tarifrechner.wsTarifrechner
Imports System.Windows.Forms

Public Class cPaket

    Sub New(drow As DataRow)
        ' The argument must be a PaketRow, because any other DataRow fails the implicit cast here.
        Me.drow = drow

    End Sub

    Public drow As dsPreisliste.PaketRow
    Public Function getLademeter(stapelfaktor As Integer) As Double
        ' For 120 x 80 with 3 colli and stacking factor 2: 1.2 * 0.8 / 2.4 = 0.4, times
        ' Ceiling(1.5) = 2, gives 0.8.
        Return drow.Laenge / 100 * (drow.Breite / 100) / 2.4 * Math.Ceiling(drow.Colli / stapelfaktor)
    End Function

    Private Shared Function createFromDatagridView(drow As DataGridViewRow) As cPaket
        ' Only a DataTable works as DataSource, and with none the method returns Nothing. Only
        ' columns present in both tables are copied.
        Dim dt As DataTable = CType(drow.DataGridView.DataSource, DataTable)
        If dt Is Nothing Then
            Return Nothing
        Else

            Dim neueZeile As dsPreisliste.PaketRow = CType(New dsPreisliste.PaketDataTable().NewRow, dsPreisliste.PaketRow)
            For Each col As DataColumn In dt.Columns
                If neueZeile.Table.Columns.Contains(col.ColumnName) Then
                    neueZeile(col.ColumnName) = drow.Cells(col.ColumnName).Value
                End If
            Next


            Return New cPaket(neueZeile)
        End If
    End Function

    ''' <summary>
    ''' Die Werte aus der Datatable in den Datagrig holen
    ''' </summary>
    Friend Sub refreshDatagridView(datagridRow As DataGridViewRow)
        Dim dt As DataTable = CType(datagridRow.DataGridView.DataSource, DataTable)

        For Each col As DataColumn In dt.Columns
            If drow.Table.Columns.Contains(col.ColumnName) Then
                datagridRow.Cells(col.ColumnName).Value = drow(col.ColumnName)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Kalkulieren aus dem Datagrigview
    ''' </summary>
    Public Shared Sub calculateDatagridrow(datagridRow As DataGridViewRow)
        Dim p = createFromDatagridView(datagridRow)
        If p IsNot Nothing Then
            p.calculate()
            p.refreshDatagridView(datagridRow)
        End If

    End Sub

    ''' <summary>
    ''' Kalkulieren der Größen aus der Data
    ''' </summary>
    Public Sub calculate()
        drow.Laenge_Inch = convertToInch(drow.Laenge)
        drow.Breite_Inch = convertToInch(drow.Breite)
        drow.Hoehe_Inch = convertToInch(drow.Hoehe)
        Dim vg = drow.Volumengewicht
        ' Volumetric weight is (b * l * h) / 6000 per colli, so 120 x 80 x 100 with 2 colli gives
        ' 160 * 2 = 320. The cubic metres for the same row come to 2 * 0.96 = 1.92.
        drow.Volumengewicht = calculateVolumengewicht(drow.Breite, drow.Laenge, drow.Hoehe) * drow.Colli
        drow.cbm = drow.Colli * drow.Laenge * drow.Breite * drow.Hoehe / 1000000
    End Sub

    Public Shared Function convertToInch(cm As Double) As Double
        Return cm / 2.54
    End Function
    Public Shared Function convertToCM(inch As Double) As Double
        Return inch * 2.54
    End Function
    Public Shared Function calculateVolumengewicht(b As Double, l As Double, h As Double) As Double

        Return (b * l * h) / 6000

    End Function
    
End Class
