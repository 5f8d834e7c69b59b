''' <summary>
''' Two configuration classes bind the shared XML base to specific typed tables: one stores a
''' per-installation client ID, the other webservice addresses, a log path, colors and a customer
''' value. Each constructor passes its file path to the base and loads at once, so constructing an
''' object reads and possibly writes its file. The shared getConfig methods return the first row of
''' a fresh instance.
''' </summary>
Public Class cClientConfiguration
    Inherits cConfigurationBase(Of dsClientConfig.dtClientConfigDataTable, dsClientConfig.dtClientConfigRow)

    ''' <summary>
    ''' Shared path under the application's base directory; the base creates the Files folder on
    ''' save if it is absent.
    ''' </summary>
    Public Shared ClientConfigFile As String = AppDomain.CurrentDomain.BaseDirectory & "Files\clientconfig.xml"


    Public Sub New()
        MyBase.New(ClientConfigFile)
        loadConfig(New dsClientConfig.dtClientConfigDataTable)
    End Sub

    ''' <summary>
    ''' Holt die Default Werte ins Objekt und erstellt falls nötig eine neue ClientID
    ''' </summary>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Public Overrides Sub setDefaults(ByVal row As dsClientConfig.dtClientConfigRow)
        Dim changed As Boolean = False

        'ClientID generieren und einbauen wenn noch nicht vorhanden.
        If row.IsClientIDNull OrElse row.ClientID.Trim = "" Then
            changed = True
            ' A new GUID is assigned only when the ID is null or blank; the base then saves the
            ' modified row, so later runs read the same ID.
            row.ClientID = System.Guid.NewGuid.ToString
        End If

    End Sub

    Public Shared Function getConfig() As dsClientConfig.dtClientConfigRow
        ' Each call builds a new instance and re-reads the file, so rows returned by separate
        ' calls belong to separate tables.
        Dim tmp As New cClientConfiguration
        Return tmp.GetConfigRow

    End Function

End Class

Public Class cCustomerConfiguration
    Inherits cConfigurationBase(Of dsClientConfig.dtCustomerConfigDataTable, dsClientConfig.dtCustomerConfigRow)

    Const DefaultWebserviceRoot As String = "https://wellenia.example/Tarifrechner"
    Const DefaultCustomer As eCustomer = eCustomer.WelrivexInternational
    Const DefaultBackcolor As Integer = &HFF47CFFF
    Const DefaultForecolor As Integer = &HFFFFFF
    Const DefaultTextBackcolor As Integer = &HFFDDF7FF
    Const DefaultTextForecolor As Integer = &H0

    Public Sub New()
        MyBase.New(AppDomain.CurrentDomain.BaseDirectory & "Files\customconfig.xml")
        loadConfig(New dsClientConfig.dtCustomerConfigDataTable)

    End Sub

    Public Shared Function getConfig() As dsClientConfig.dtCustomerConfigRow
        Dim tmp As New cCustomerConfiguration
        Return tmp.GetConfigRow
    End Function

    ''' <summary>
    ''' Text fields count as missing when null or whitespace-only, numeric fields only when null, so
    ''' a stored color of 0 is kept.
    ''' </summary>
    Public Overrides Sub setDefaults(ByVal row As dsClientConfig.dtCustomerConfigRow)
        Dim changed As Boolean = False
        If row.IswsClientNull OrElse row.wsClient.Trim = "" Then
            changed = True
            row.wsClient = "https://wellenia.example/Tarifrechner/Client/"
        End If

        If row.IswsRootNull OrElse row.wsRoot.Trim = "" Then
            changed = True
            row.wsRoot = DefaultWebserviceRoot
        End If

        If row.IswsURLNull OrElse row.wsURL.Trim = "" Then
            changed = True
            row.wsURL = "https://wellenia.example/Tarifrechner/Tarifrechner.asmx"
        End If

        If row.IslogFileNull OrElse row.logFile.Trim = "" Then
            changed = True
            row.logFile = "Files\log.txt"
        End If

        If row.IsForecolorNull Then
            changed = True
            row.Forecolor = DefaultForecolor
        End If

        If row.IsBackcolorNull Then
            changed = True
            row.Backcolor = DefaultBackcolor
        End If

        If row.IsTextForecolorNull Then
            changed = True
            row.TextForecolor = DefaultTextForecolor
        End If

        If row.IsTextBackcolorNull Then
            changed = True
            row.TextBackcolor = DefaultTextBackcolor
        End If

        If row.IsCustomerNull Then
            changed = True
            row.Customer = DefaultCustomer
        End If

    End Sub

    Public Shared Function getIcon(ByVal customerID As eCustomer) As Icon

        Select Case customerID

            ' The only branch is Case Else, so every customer value yields the same icon resource.
            Case Else
                Return My.Resources.welrivex_Icon
        End Select
    End Function

End Class
