''' <summary>
''' Keeps one configuration row in an XML file through a typed DataTable. A subclass constructor
''' passes the path, then calls loadConfig with a new table. loadConfig reads the file, lets
''' setDefaults fill gaps and saves on change, or rebuilds one default row on any failure. save and
''' GetConfigRow use the table that loadConfig stores.
''' </summary>
Public MustInherit Class cConfigurationBase(Of dtClass As DataTable, drClass As DataRow)
    Public ConfigFile As String
    Private dt As dtClass

    Sub New(ByVal ConfigFile As String)
        Me.ConfigFile = ConfigFile

    End Sub

    Public MustOverride Sub setDefaults(ByVal row As drClass)

    Protected Sub loadConfig(ByVal dt As dtClass)
        Me.dt = dt

        Try
            'Lade Konfiguration
            dt.ReadXml(ConfigFile)
            dt.AcceptChanges()
            ' After AcceptChanges the row reads Modified only if setDefaults assigned something,
            ' and that state is what triggers the save.
            setDefaults(dt.Rows(0))
            'Ergänzte Vorgaben speichern
            If dt.Rows(0).RowState = DataRowState.Modified Then save()
        Catch ex As Exception
            'Fehler, Konfiguration neu anlegen
            Try
                dt.Clear()
                Dim row As drClass = dt.NewRow
                setDefaults(row)
                dt.Rows.Add(row)
                save()
            Catch ex3 As Exception
                MsgBox(String.Format(modStringKonstante.msgKonfigurationsdatei_konnte_nicht_erstellt_werden, ex3.Message), MsgBoxStyle.Critical)
                globalen.AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex3, "", Nothing)
            End Try
        End Try



    End Sub

    Public Sub save()
        Dim fi As New IO.FileInfo(ConfigFile)
        If fi.Directory.Exists = False Then
            fi.Directory.Create()
        End If
        dt.WriteXml(ConfigFile, XmlWriteMode.WriteSchema)
    End Sub

    Public Function GetConfigRow() As drClass
        Return dt.Rows(0)
    End Function
End Class
