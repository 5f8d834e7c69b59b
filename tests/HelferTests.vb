Imports System.Text

''' <summary>
''' Regeln der Hilfsklassen: Kalenderwochen, SQL-Literale, CRC32, BBCode, Tooltips, MD5, cCrypt und cDatatableUtils.
''' </summary>
Public Class HelferTests

    <Fact>
    Public Sub Kalenderwoche_und_Datumshilfen()
        ' 14 Dec 2026 is a Monday and lies 50 weeks after the Monday of week 1 (29 Dec 2025), so
        ' it is in week 51.
        Assert.Equal("2026 KW51", New KW(New Date(2026, 12, 14)).ag)
        ' Ab dem Montag der Woche 1 des Folgejahres zählt das neue Jahr.
        Assert.Equal("2025 KW01", New KW(New Date(2024, 12, 30)).ag)
        ' Vor dem Montag der Woche 1 zählt die letzte Woche des Vorjahres.
        Assert.Equal("2026 KW53", New KW(New Date(2027, 1, 1)).ag)
        Assert.Equal(51, globalen.Date_Date2Week(New Date(2026, 12, 14)))
        Assert.Equal(1, globalen.Date_Date2Week(New Date(2024, 12, 30)))
        Assert.Equal(New Date(2025, 12, 29), globalen.Date_Week2Date(1, 2026))
        ' Sunday 20 Dec 2026 maps to Monday 14 Dec: the week starts on Monday and the time of day
        ' is kept.
        Assert.Equal(New Date(2026, 12, 14, 9, 30, 0), globalen.Date_HaftaBasi(New Date(2026, 12, 20, 9, 30, 0)))
    End Sub

    <Fact>
    Public Sub NZ_2Quoted_baut_SQL_Literale()
        ' Nothing, DBNull and blank strings become " NULL " with spaces around it. Dates are
        ' quoted without their time, numbers stay unquoted with a dot as decimal separator, and a
        ' single quote is doubled.
        Assert.Equal(" NULL ", globalen.NZ_2Quoted(Nothing))
        Assert.Equal(" NULL ", globalen.NZ_2Quoted(DBNull.Value))
        Assert.Equal(" NULL ", globalen.NZ_2Quoted("  "))
        Assert.Equal("'2026-12-14'", globalen.NZ_2Quoted(New Date(2026, 12, 14, 17, 5, 0)))
        Assert.Equal("42", globalen.NZ_2Quoted(42))
        Assert.Equal("0.09", globalen.NZ_2Quoted(0.09))
        Assert.Equal("'it''s'", globalen.NZ_2Quoted("it's"))
    End Sub

    <Fact>
    Public Sub CRC32_und_MD5_einer_Datei()
        Dim datei = Path.GetTempFileName()
        File.WriteAllText(datei, "123456789", Encoding.ASCII)
        ' "123456789" is the common CRC-32 check string, with checksum CBF43926. A file that no
        ' longer exists gives "" instead of an exception.
        Assert.Equal("CBF43926", globalen.GetCRC32(datei))
        Assert.Equal("25F9E794323B453885F5181F1B624D0B", cMD5.GetMD5FromFile(datei))
        File.Delete(datei)
        Assert.Equal("", globalen.GetCRC32(datei))
        Assert.Equal("900150983CD24FB0D6963F7D28E17F72", cMD5.GetMD5FromString("abc"))
        Dim zweite = Path.GetTempFileName()
        File.WriteAllText(zweite, "12345", Encoding.ASCII)
        ' Comparing a five-byte file with itself gives 5. The exclusive open below would throw if
        ' compareFiles had left a handle open.
        Assert.Equal(5, cMD5.compareFiles(zweite, zweite))
        ' Beide Dateien sind danach wieder frei.
        Using New FileStream(zweite, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
        End Using
        File.Delete(zweite)
    End Sub

    <Fact>
    Public Sub BBCode_hin_und_zurueck()
        Dim html = "<b>Preis [netto]</b>"
        Dim bb = globalen.Convert_HTMLtoBBCode(html)
        ' Square brackets in the text are escaped with a slash, so they are not read as tags and
        ' survive the round trip.
        Assert.Equal("[b]Preis /[netto/][/b]", bb)
        Assert.Equal(html, globalen.Convert_BBCodetoHTML(bb))
        Dim umbruch = "<p>Zeile 1<br/>Zeile 2</p>"
        Assert.Equal(umbruch, globalen.Convert_BBCodetoHTML(globalen.Convert_HTMLtoBBCode(umbruch)))
    End Sub

    <Fact>
    Public Sub Tooltip_behaelt_den_Text_nach_jedem_Zeilenumbruch()
        Dim text = "a" & vbNewLine & "b" & vbNewLine & "c"
        Assert.Equal(text, globalen.SplitToolTip(New Windows.Forms.ToolTip, text))
    End Sub

    <Fact>
    Public Sub cCrypt_verschluesselt_umkehrbar()
        Dim geheim = cCrypt.Encrypt("Proxy-Passwört")
        Assert.NotEqual("Proxy-Passwört", geheim)
        Assert.Equal("Proxy-Passwört", cCrypt.Decrypt(geheim))
    End Sub

    <Fact>
    Public Sub cDatatableUtils_ID_Filter_Loeschen_Gruppieren()
        Dim dt As New DataTable
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("Name", GetType(String))
        ' An empty table gives 1, otherwise the highest ID plus one (7 gives 8); the duplicate 3
        ' does not matter.
        Assert.Equal(1, cDatatableUtils.getNextID(dt))
        dt.Rows.Add(7, "O'Hara")
        dt.Rows.Add(3, "Meier")
        dt.Rows.Add(3, "Schmidt")
        dt.AcceptChanges()
        Assert.Equal(8, cDatatableUtils.getNextID(dt))
        globalen.drAddFieldWithVal(dt.Rows(0), "Preis", 12.5)
        Assert.Equal(12.5, dt.Rows(0)("Preis"))

        Assert.Single(cDatatableUtils.filterRows(dt, {"Name"}, {"O'Hara"}))
        ' In like mode, "Sch" matches only Schmidt.
        Assert.Single(cDatatableUtils.filterRows(dt, {"Name"}, {"Sch"}, "like"))
        Assert.Equal(7, cDatatableUtils.selectRow(dt, "Name = 'O''Hara'")("ID"))

        Dim gruppen = cDatatableUtils.TableGroupBy(dt.Select(), "ID")
        Assert.Equal({3, 7}, gruppen.Keys.OrderBy(Function(k) k).ToArray())

        cDatatableUtils.deleteRows(dt, "ID = 3")
        ' Both rows with ID 3 are only marked Deleted after AcceptChanges. They stay in the table,
        ' visible to a Select for the Deleted state, while a default Select sees the single
        ' remaining row.
        Assert.Equal(2, dt.Select("", "", DataViewRowState.Deleted).Length)
        Assert.Single(dt.Select())
    End Sub
End Class
