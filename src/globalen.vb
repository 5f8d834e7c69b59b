' Shared helpers for the application. They cover query-parameter and session key names, integer
' and string settings under the current user's SOFTWARE\Tarifrechner registry key, an append-only
' log file named by the LogFile app setting, tooltip wrapping by measured pixel width, a file
' CRC-32, DataRow and SQL-literal helpers, Monday-based week arithmetic, and bracket conversion
' between HTML and BBCode. Errors flow through AddErrorLog, which calls showError and AddLog,
' while the registry helpers report failures through AddDebugLog into AddLog. Static locals in
' showError and AddLog keep their timestamps across calls to throttle message boxes.
Imports System.Reflection

Public Module globalen
  Public Const isDebug As Boolean = False
  Public Const Param_dealID As String = "deal"
  Public Const Param_couponID As String = "coupon"
  Public Const Param_listMode As String = "list"
  Public Const Param_confirmNewUser As String = "confirmUser"
  Public Const Param_confirmNewsletter As String = "confirmNews"
  Public Const Param_confirmResetPass As String = "confirm"
  Public Const Param_Caller As String = "prev"
  Public Const Param_EditUser As String = "edit"

  Public Const Sess_editDeal As String = "editDeal"

  Public Const LoginAction As String = "action"

  ''' <summary>
  ''' Unlike the constants above, this is a writable field shared by every caller, starting at 0.09.
  ''' </summary>
  Public clientDieselZuschlag As Double = 0.09

  ''' <summary>
  ''' Returns defaultVal when the value is missing or not numeric, or when any registry step throws.
  ''' The subkey is created first so that the following open cannot find it absent.
  ''' </summary>
  Public Function get_Reg_Value(Key As String, Optional defaultVal As Integer = 0) As Integer
    get_Reg_Value = defaultVal
    Dim reg As Microsoft.Win32.RegistryKey = Nothing
    Try
      ' Write access is needed here because CreateSubKey is called on this handle.
      reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE", True)
      reg.CreateSubKey("Tarifrechner")
      ' Reopened read-only, and only this final handle is closed in Finally.
      reg = reg.OpenSubKey("Tarifrechner")
      If (IsNumeric(reg.GetValue(Key))) Then
        ' GetValue returns Object, so a numeric string such as "12" is converted to the Integer 12
        ' here.
        get_Reg_Value = reg.GetValue(Key)
      End If
    Catch ex As Exception
      AddDebugLog(MethodBase.GetCurrentMethod, ex.Message)
    Finally
      If (reg IsNot Nothing) Then reg.Close()
    End Try
  End Function
  ''' <summary>
  ''' Failures are logged and never rethrown, so callers cannot tell whether the write happened.
  ''' RegistryKey.SetValue stores an Integer as a DWORD value.
  ''' </summary>
  Public Sub set_Reg_Value(Key As String, val As Integer)
    Dim reg As Microsoft.Win32.RegistryKey = Nothing

    Try
      reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE", True)
      reg.CreateSubKey("Tarifrechner")
      ' Reopened with write access because SetValue throws on a read-only key.
      reg = reg.OpenSubKey("Tarifrechner", True)
      reg.SetValue(Key, val)
    Catch ex As Exception
      AddDebugLog(MethodBase.GetCurrentMethod, ex.Message)
    Finally
      If (reg IsNot Nothing) Then reg.Close()
    End Try

  End Sub

  ''' <summary>
  ''' Returns an empty string when the value is missing or on any error. A non-string value such as
  ''' a DWORD 5 comes back converted to "5".
  ''' </summary>
  Public Function get_Reg_String(Key As String) As String
    get_Reg_String = ""
    Dim reg As Microsoft.Win32.RegistryKey = Nothing
    Try
      reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE", True)
      reg.CreateSubKey("Tarifrechner")
      reg = reg.OpenSubKey("Tarifrechner")
      If (reg.GetValue(Key) IsNot Nothing) Then
        get_Reg_String = reg.GetValue(Key)
      End If
    Catch ex As Exception
      AddDebugLog(MethodBase.GetCurrentMethod, ex.Message)
    Finally
      If (reg IsNot Nothing) Then reg.Close()
    End Try
  End Function
  Public Sub set_Reg_String(Key As String, val As String)
    Dim reg As Microsoft.Win32.RegistryKey = Nothing

    Try
      reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE", True)
      reg.CreateSubKey("Tarifrechner")
      reg = reg.OpenSubKey("Tarifrechner", True)
      reg.SetValue(Key, val)
    Catch ex As Exception
      AddDebugLog(MethodBase.GetCurrentMethod, ex.Message)
    Finally
      If (reg IsNot Nothing) Then reg.Close()
    End Try

  End Sub

  ''' <summary>
  ''' Every call logs, but a message box appears only if more than one second has passed since the
  ''' previous call. The static start value, ten seconds in the past, lets the first call show.
  ''' </summary>
  Public Sub showError(ex As Exception)
    AddLog("ShowError:" & ex.Message)
    Static lastShowData As Date = Now.AddSeconds(-10)
    'Prüfen in ob diese MsgBox schon kann.
    If lastShowData.AddSeconds(1) < Now Then
      If Not ex Is Nothing Then MsgBox("Fehler: " & ex.Message, MsgBoxStyle.Critical)
    End If
    ' The timestamp is updated even when the box was suppressed, so errors arriving less than a
    ' second apart keep suppressing further boxes.
    lastShowData = Now
  End Sub
  ''' <summary>
  ''' Wraps text on spaces by measuring each candidate row in pixels against the 400 limit. The
  ''' literal marker ##NEWLINE## and embedded CRLFs force breaks. Finished rows end with vbNewLine,
  ''' the last row is returned unterminated, and words keep their trailing space.
  ''' </summary>
  Friend Function SplitToolTip(ttip As ToolTip, strOrig As String, Optional maxChar As Integer = 50) As String
    Dim strTeile() As String
    Dim seperator As String = " "
    Dim newline As String = vbNewLine
    Dim word As String
    Dim rowNew As String = ""
    Dim rowAll As String = ""
    Dim maxWindith As Integer = 400
    Dim textWidth As Integer

    strTeile = strOrig.Split(seperator)
    ' The label is never shown and only supplies a Graphics object and a default Font for
    ' getTextWidth.
    Dim testLabel As New Label
    For Each word In strTeile
      If InStr(word, "##NEWLINE##") > 0 Then
        ' The marker becomes a line break, and the row is then closed with a further break. For
        ' example, "Ende##NEWLINE##" adds "Ende", CRLF, a space and another CRLF.
        rowNew &= word.Replace("##NEWLINE##", vbNewLine) & seperator
        rowAll &= rowNew & vbNewLine
        rowNew = ""
        Continue For
      ElseIf word.Contains(vbNewLine) Then
        ' The word contains a full CRLF, so wordsCR(0) is the text before the first break. The
        ' rest of the word, further breaks included, starts the next row.
        Dim wordsCR() As String = word.Split(New Char() {CChar(vbCr), CChar(vbLf)})
        textWidth = getTextWidth(testLabel, rowNew & seperator & wordsCR(0))
        ' If the row plus the text before the break would exceed 400 px, the row is closed first
        ' so that the text stands on its own line. Either way the break ends the row.
        If textWidth > maxWindith Then
          rowAll &= rowNew & vbNewLine & wordsCR(0) & vbNewLine
        Else
          rowAll &= rowNew & wordsCR(0) & vbNewLine
        End If
        rowNew = word.Substring(word.IndexOf(vbNewLine) + vbNewLine.Length)
        Continue For
      End If

      textWidth = getTextWidth(testLabel, rowNew & word)

      ' The comparison is strict, so a row measuring exactly 400 px already wraps.
      If textWidth < maxWindith Then
        rowNew &= word & seperator
      Else
        rowAll &= rowNew & vbNewLine
        rowNew = word & seperator
      End If
    Next

    SplitToolTip = rowAll & rowNew

  End Function
  ''' <summary>
  ''' A new Graphics is created and disposed for every measurement. MeasureString's Single width is
  ''' rounded into the Integer result.
  ''' </summary>
  Private Function getTextWidth(ctrl As Control, text As String) As Integer
    Dim g As System.Drawing.Graphics

    g = ctrl.CreateGraphics()
    getTextWidth = g.MeasureString(text, ctrl.Font).Width
    g.Dispose()
  End Function

  ''' <summary>
  ''' Appends fileName to the application base directory and creates the target folder, including
  ''' any missing parent folders. For example, "data\x.txt" creates the data folder.
  ''' </summary>
  Public Function mapFileToAppFolder(fileName As String) As String
    mapFileToAppFolder = AppDomain.CurrentDomain.BaseDirectory & fileName
    Dim fInfo As New IO.FileInfo(mapFileToAppFolder)
    If Not fInfo.Directory.Exists Then fInfo.Directory.Create()
  End Function

  ''' <summary>
  ''' Lädt eine Datei von wsRoot des Tarifservers in den Anwendungsordner. Timeout is 10000 ms,
  ''' and cancelling throws. Mono's progress dialog cannot be created, so it is shown only on .NET.
  ''' </summary>
  Public Sub DownloadVomTarifserver(serverPfad As String, zielDatei As String)
    ' The URL is wsRoot, a slash and serverPfad. It is downloaded with empty credentials, and the
    ' trailing True overwrites an existing target file.
    My.Computer.Network.DownloadFile(cCustomerConfiguration.getConfig.wsRoot & "/" & serverPfad, mapFileToAppFolder(zielDatei), "", "",
                                     Type.GetType("Mono.Runtime") Is Nothing, 10000, True, FileIO.UICancelOption.ThrowException)
  End Sub

  ''' <summary>
  ''' Prints the ticks (100 ns units) elapsed since the previous call. Passing start = True only
  ''' resets the reference time. Debug.Print output appears only in debug builds.
  ''' </summary>
  Public Sub addLogPerform(msg As String, Optional start As Boolean = False)
    Static lastTime As Date = Now
    If Not start Then
      Debug.Print(lastTime.ToString("hh:mm:ss") & " SURE: " & (Now.Ticks - lastTime.Ticks).ToString & " " & msg)
    End If
    lastTime = Now
  End Sub

  ''' <summary>
  ''' Has no declared return type, so it returns Object. Any enum value other than the two listed
  ''' maps to Deallist.aspx.
  ''' </summary>
  Public Function getSitePageFile(sitePage As eSitePages)
    Select Case sitePage
      Case eSitePages.MySoltemex
        Return "meinSoltemex.aspx"
      Case eSitePages.couponReady
        Return "couponReady.aspx"
      Case Else 'eSitePages.Deallist
        Return "Deallist.aspx"
    End Select
  End Function

  ''' <summary>
  ''' Computes the reflected CRC-32 using a 256-entry table built on every call. It starts from all
  ''' ones and inverts at the end, and returns an empty string on any failure, such as a missing
  ''' file.
  ''' </summary>
  Public Function GetCRC32(sFileName As String) As String
    Try
      Dim Tab(256) As Integer
      Dim FS As New IO.FileStream(sFileName, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read, 8192)
      Dim c As Integer = -1
      Dim data(0 To 4096) As Byte
      Dim sz As Integer = 4096
      Dim r As Integer = FS.Read(data, 0, sz)
      Dim n As Integer, crc32Result As Integer
      Dim poly As Integer = &HEDB88320

      For n = 0 To 255
        crc32Result = n

        Dim i As Integer
        For i = 8 To 1 Step -1
          If (crc32Result And 1) Then
            ' Clearing bit 0 makes the division by 2 exact, and the mask drops the sign bit that
            ' signed division keeps. For example, -2 \ 2 = -1 masked to &H7FFFFFFF, which equals
            ' unsigned &HFFFFFFFE shifted right by one.
            crc32Result = ((crc32Result And &HFFFFFFFE) \ &H2) And &H7FFFFFFF
            crc32Result = crc32Result Xor poly
          Else
            crc32Result = ((crc32Result And &HFFFFFFFE) \ &H2) And &H7FFFFFFF
          End If
        Next

        Tab(n) = crc32Result
      Next

      Dim tmp As Integer
      Dim i2 As Integer

      While r > 0
        For i2 = 0 To r - 1
          ' The low byte of the running CRC XOR the data byte is always 0 to 255, so the index
          ' stays inside the table.
          tmp = (c And &HFF) Xor (data(i2))
          c = ((c And &HFFFFFF00) \ &H100) And &HFFFFFF  ' shift the unsigned value right by 8
          c = c Xor Tab(tmp)
        Next

        r = FS.Read(data, 0, sz)
      End While
      FS.Close()
      ' Hex omits leading zeros, so a final value below &H10000000 yields fewer than eight digits.
      Return Hex(Not c)

    Catch ex As Exception
      Return ""

    End Try
  End Function
  ''' <summary>
  ''' Produces "Type.Method; message". For module methods the type name is the module's name. If
  ''' composing the text throws, the error is shown in a message box instead.
  ''' </summary>
  Public Sub AddDebugLog(met As System.Reflection.MethodBase, Msg As String)
    Try
      AddLog(met.DeclaringType.Name & "." & met.Name & "; " & Msg)
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub
  ''' <summary>
  ''' Each call opens, appends to and closes the log file. The timestamp is followed by ";
  ''' (address)" when a request object is given, or by "(NOREQ)" otherwise.
  ''' </summary>
  Public Sub AddLog(Msg As String, Optional HTTPRequestObj As Object = Nothing)
    Try
      Dim msg2Save As String = Format(Now, "dd.MM.yy HH:mm:ss")
      If HTTPRequestObj IsNot Nothing Then
        ' This call is late-bound, so an object without UserHostAddress throws and ends in the
        ' Catch block.
        msg2Save += "; (" + (HTTPRequestObj.UserHostAddress) + ")"
      Else
        msg2Save += "(NOREQ)"
      End If
      msg2Save += "; " & Msg
      Debug.WriteLine(msg2Save)
      ' If the LogFile setting is missing, the path is just the base directory, so the
      ' StreamWriter throws.
      Dim logFile As String = AppDomain.CurrentDomain.BaseDirectory & System.Configuration.ConfigurationManager.AppSettings("LogFile")
      Dim sw As System.IO.StreamWriter
      sw = New System.IO.StreamWriter(logFile, True)
      sw.WriteLine(msg2Save)
      Debug.Print(msg2Save)
      sw.Close()
    Catch ex As Exception
      ' Unlike showError, this timestamp moves only when a box is actually shown, so at most one
      ' box appears every five seconds. It starts 100 seconds back so the first failure shows.
      Static msgShow As Date = Now.AddSeconds(-100)
      'Es wird nicht zuviel Msg ausgegeben. Nur eine Meldung alle 5 sekunden.
      If msgShow.AddSeconds(5) < Now Then
        MsgBox("Fehler bei der Protokollierung:" & ex.Message, MsgBoxStyle.Critical)
        msgShow = Now
      End If
    End Try
  End Sub

  ''' <summary>
  ''' Error in Errorlog schreiben, Showerror ausführen.
  ''' </summary>
  ''' <param name="modul">falls übergeben Name des Object, sonst GetType wird ausgelesen.</param>
  ''' <param name="method"></param>
  ''' <param name="ex"></param>
  ''' <param name="Msg"></param>
  ''' <param name="HTTPRequestObj">Falls übergeben, wird die HostAdress mit ausgegeben.</param>
  ''' <remarks></remarks>
  Public Sub AddErrorLog(modul As Object, method As System.Reflection.MethodBase, ex As Exception, Optional Msg As String = "", Optional HTTPRequestObj As Object = Nothing)
    ' showError logs its own "ShowError:" line, so each error produces two log entries.
    showError(ex)
    Dim modulName As String
    If TypeOf (modul) Is String Then
      modulName = modul
    Else
      modulName = modul.GetType.ToString
    End If
    AddLog("[" + modulName + "." + method.Name + "]; Err:" + ex.Message + "; " + Msg, HTTPRequestObj)
  End Sub
  ''' <summary>Fügt daten sicher einer Dataumn hinzu</summary>
  Public Sub drAddFieldWithVal(dr As DataRow, field As String, val As Object)
    ' A missing column is created with the value's runtime type. An existing column keeps its
    ' type, and the assignment must fit it.
    If dr.Table.Columns.Contains(field) = False Then
      If TypeOf (val) Is Integer Then
        dr.Table.Columns.Add(field, GetType(Integer))
      ElseIf TypeOf (val) Is String Then
        dr.Table.Columns.Add(field, GetType(String))
      ElseIf TypeOf (val) Is Date Then
        dr.Table.Columns.Add(field, GetType(Date))
      Else
        dr.Table.Columns.Add(field, val.GetType)
      End If
    End If
    dr.Item(field) = val
  End Sub
  Public Sub drAddStrFieldWithVal(dr As DataRow, field As String, val As String)
    If dr.Table.Columns.Contains(field) = False Then
      dr.Table.Columns.Add(field, GetType(String))
    End If
    dr.Item(field) = val
  End Sub
  ''' <summary>
  ''' Formats a value as an SQL literal. Nothing, DBNull and blank strings become " NULL ", dates
  ''' become 'yyyy-MM-dd' without the time, and Integer is written bare. Any other type, Decimal and
  ''' Long included, is quoted with apostrophes doubled, so O'Neil becomes 'O''Neil'.
  ''' </summary>
  Public Function NZ_2Quoted(Wert As Object) As String
    If Wert Is Nothing Or Wert Is DBNull.Value Then
      NZ_2Quoted = " NULL "
    ElseIf TypeOf (Wert) Is String AndAlso Wert.ToString.Trim = "" Then
      NZ_2Quoted = " NULL "
    ElseIf TypeOf (Wert) Is Date Then
      Dim tmpDate As Date = CDate(Wert)
      NZ_2Quoted = "'" & tmpDate.ToString("yyyy-MM-dd") & "'"
    ElseIf TypeOf (Wert) Is Integer Then
      NZ_2Quoted = Wert.ToString
    ElseIf TypeOf (Wert) Is Double Then
      ' Under a culture that uses a decimal comma, 1,5 becomes 1.5. Double.ToString adds no group
      ' separators, so only the decimal comma is replaced.
      NZ_2Quoted = Wert.ToString.Replace(",", ".")
    Else
      NZ_2Quoted = "'" & Wert.ToString.Replace("'", "''") & "'"
    End If
  End Function
  ''' <summary>
  ''' Only Nothing and DBNull fall back to defaultVal, so an empty string is returned unchanged.
  ''' </summary>
  Public Function NZ(val As Object, defaultVal As Object) As Object
    If val Is Nothing Or val Is DBNull.Value Then
      Return defaultVal
    Else
      Return val
    End If
  End Function
  ''' <summary>Berechnen, welche WochenNummer ein Datum enthält.</summary>
  Public Function Date_Date2Week(d As Date) As Integer
    ' Weeks start on Monday, and week 1 is the first with at least four days in the new year. The
    ' Thursday of the week decides, since DatePart gives 53 for late December days of week 1.
    Return DatePart(DateInterval.WeekOfYear, Date_HaftaBasi(d).AddDays(3), FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)
  End Function
  ''' <summary>
  ''' January 4 always lies in week 1, so stepping back to its Monday gives week 1's start. If
  ''' January 4 is a Thursday, wd = (4+6) Mod 7 + 1 = 4, and the result steps back 3 days to January
  ''' 1. Each further week adds 7 days, with no check that nWeek exists in that year.
  ''' </summary>
  Public Function Date_Week2Date(nWeek As Integer, nYear As Integer) As Date
    Dim dd As New Date(nYear, 1, 4)
    Dim wd As Integer = (CInt(dd.DayOfWeek) + 6) Mod 7 + 1
    Date_Week2Date = dd.AddDays(1 - wd).AddDays((nWeek - 1) * 7)
  End Function

  ''' <summary>
  ''' Returns the Monday on or before d. A Sunday gives (0+6) Mod 7 = 6 days back.
  ''' </summary>
  Public Function Date_HaftaBasi(d As Date) As Date
    'HaftaBasi= Haftanın ilk gününü ver.
    Return d.AddDays(-((CInt(d.DayOfWeek) + 6) Mod 7))
  End Function
  ''' <summary>
  ''' Prints the column names, then each selected row as a state marker followed by its values
  ''' formatted by NZ_2Quoted. Output appears only in debug builds.
  ''' </summary>
  Public Sub debugDatatable(dt As Data.DataTable, filter As String, sort As String)
    Dim drs As Data.DataRow() = dt.Select(filter, sort)
    Dim c As Data.DataColumn
    Dim debugStr As String = "  "
    For Each c In dt.Columns
      debugStr &= c.ColumnName & ","
    Next
    If drs.Length = 0 Then
      debugStr &= vbNewLine & " -- KEIN ROW --"
    End If
    Dim dr As Data.DataRow
    For Each dr In drs
      debugStr &= vbNewLine
      Select Case dr.RowState
        Case Data.DataRowState.Unchanged
          debugStr &= "  "
        Case Data.DataRowState.Added
          debugStr &= "A "
        Case Data.DataRowState.Modified
          debugStr &= "M "
        Case Data.DataRowState.Deleted
          debugStr &= "D "
      End Select
      For Each c In dt.Columns
        debugStr &= NZ_2Quoted(dr.Item(c.ColumnName)) & ","
      Next
    Next
    Debug.Print(debugStr)
  End Sub
  'HTML nach BBCode konvertieren.
  Public Function Convert_HTMLtoBBCode(HTMLCode As String) As String
    Dim BBCode As String = HTMLCode
    'Spezielle HTML Zeichen
    BBCode = BBCode.Replace("[", "%%ECK_AUF%%")
    ' Existing square brackets are parked in placeholders so that the tag conversion below cannot
    ' confuse them with tags.
    BBCode = BBCode.Replace("]", "%%ECK_ZU%%")
    'Schliessende HTML Elemente
    BBCode = BBCode.Replace("<", "[")
    BBCode = BBCode.Replace(">", "]")
    'Spezielle BBCode Zeichen
    BBCode = BBCode.Replace("%%ECK_AUF%%", "/[")
    BBCode = BBCode.Replace("%%ECK_ZU%%", "/]")
    ' For example, "<b>[x]</b>" becomes "[b]/[x/][/b]", which Convert_BBCodetoHTML turns back into
    ' the same HTML.
    Return BBCode
  End Function
  'BBCode nach HTML konvertieren.
  Public Function Convert_BBCodetoHTML(BBCode As String) As String
    ' Reverses Convert_HTMLtoBBCode. Self-closing tags must be handled before the escape pass
    ' below, or the "/]" in "[br/]" would be read as an escaped bracket.
    Dim HTMLCode As String = BBCode
    'Selbstschliessende HTML Elemente ([br/]), deren "[" nicht maskiert ist
    HTMLCode = Text.RegularExpressions.Regex.Replace(HTMLCode, "(?<!/)(\[[^\[\]]*)/\]", "$1/>")
    'Spezielle BBCode Zeichen
    HTMLCode = HTMLCode.Replace("/[", "%%ECK_AUF%%")
    ' Escaped brackets are parked in placeholders so the bracket-to-angle replacements leave them
    ' alone, then restored as literal brackets.
    HTMLCode = HTMLCode.Replace("/]", "%%ECK_ZU%%")
    'Schliessende HTML Elemente
    HTMLCode = HTMLCode.Replace("[", "<")
    HTMLCode = HTMLCode.Replace("]", ">")
    'Spezielle BBCode Zeichen
    HTMLCode = HTMLCode.Replace("%%ECK_AUF%%", "[")
    HTMLCode = HTMLCode.Replace("%%ECK_ZU%%", "]")
    Return HTMLCode
  End Function
End Module
