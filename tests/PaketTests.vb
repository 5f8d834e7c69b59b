''' <summary>
''' Packstück: Volumengewicht, cbm, Zoll und Lademeter.
''' </summary>
Public Class PaketTests

    <Fact>
    Public Sub calculate_und_Lademeter()
        Dim dt As New dsPreisliste.PaketDataTable
        Dim row = dt.AddPaketRow(2, 120, 80, 100, 0, 0, 0, 0, 0)
        Dim p As New cPaket(row)
        p.calculate()
        Assert.Equal(320.0, row.Volumengewicht, 6)
        Assert.Equal(1.92, row.cbm, 6)
        Assert.Equal(120 / 2.54, row.Laenge_Inch, 6)
        Assert.Equal(100 / 2.54, row.Hoehe_Inch, 6)

        ' 120×80 cm, 5 Colli, Stapelfaktor 2: 0,4 m × 3 Stapel
        row.Colli = 5
        Assert.Equal(1.2, p.getLademeter(2), 6)
    End Sub
End Class
