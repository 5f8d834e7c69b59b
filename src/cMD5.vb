' Produces MD5 digests as 32-character uppercase hex strings, either from text or from a file's
' bytes. compareFiles reads two text files in step, one character at a time. It uses intToHex and
' intToStr to build per-character buffers and returns how many characters were read before the
' shorter file ended.
Imports System.Security.Cryptography
Imports System.Text
Imports System.IO

Public Class cMD5
    ' Verschlüsselungkey für die Datei

    Const strEncrKey As String = "<ENCRYPTION_KEY>"

    '   ob hier DES3 oder RC2 richtiger ist, kann ich nicht entscheiden
    Private Shared cryptDES3 As New TripleDESCryptoServiceProvider()

    'And the MD5 Checksum for the file
    Private Shared cryptMD5Hash As New MD5CryptoServiceProvider()

    ''' <summary>
    ''' MD5 Ausgeben, wenn sich die Datei verändert hat
    ''' </summary>
    Public Shared Function GetMD5FromString(ByVal sText As String) As String
        ' Text is turned into bytes with Encoding.Default, the system code page, so the same
        ' string can give different digests on machines with different code pages.
        Dim oMD5Csp As New MD5CryptoServiceProvider()

        oMD5Csp.ComputeHash(Encoding.Default.GetBytes(sText))
        Return BitConverter.ToString(oMD5Csp.Hash).Replace("-", "")
    End Function

    Public Shared Function compareFiles(file1 As String, file2 As String) As Integer
        Dim sr1 As StreamReader = New StreamReader(file1)
        Dim sr2 As StreamReader = New StreamReader(file2)

        Dim counter As Integer = 0


        Dim diff As Boolean = False
        Dim MerkeFirst As String = ""
        Dim merkeSecond As String = ""
        Dim merkeFirstHex As String = ""
        Dim merkesecondHex As String = ""
        Dim merkefirstChar As String = ""
        Dim merkesecondChar As String = ""

        Dim merkefirsCharDiff As String = ""
        Dim merkesecondCharDiff As String = ""
        ' Stops at the end of the shorter file, so the return value is the length compared, not
        ' the number of differing characters.
        While sr1.EndOfStream = False And sr2.EndOfStream = False
            counter = counter + 1
            Dim c1 As UInt32 = sr1.Read
            Dim c2 As UInt32 = sr2.Read
            If Not c1 = 32 Then
                merkeFirstHex = merkeFirstHex + intToHex(c1)
                merkesecondHex = merkesecondHex + intToHex(c2)
            End If

            If Not c1 = c2 Then
                diff = True
                merkefirsCharDiff = merkefirsCharDiff + ChrW(c1)
                merkesecondCharDiff = merkesecondCharDiff + ChrW(c2)

            End If


            If diff Then
                MerkeFirst = MerkeFirst + intToStr(c1)
                merkeSecond = merkeSecond + intToStr(c2)
                merkeFirstHex = merkeFirstHex + intToHex(c1)
                merkesecondHex = merkesecondHex + intToHex(c2)

                merkefirstChar = merkefirstChar + ChrW(c1)
                merkesecondChar = merkesecondChar + ChrW(c2)
            End If

        End While
        sr1.Close()
        sr2.Close()
        Return counter
    End Function
    Private Shared Function intToStr(i As UInt32) As String

        ' Splits the value into its four bytes, lowest first: &H4142 gives Chr(&H42), Chr(&H41)
        ' and two Chr(0).
        Dim c1 As Byte = i And 255
        Dim c2 As Byte = (i And 65280) / 256
        Dim c3 As Byte = (i And 16711680) / 65536
        Dim c4 As Byte = (i And 4278190080) / 16777216

        Return Chr(c1) + Chr(c2) + Chr(c3) + Chr(c4)
    End Function
    Private Shared Function intToHex(i As UInt32) As String

        ' Left-pads the hex text to eight digits, so 255 gives 000000FF.
        Dim a As String = "00000000" + Hex(i)
        Return a.Substring(a.Length - 8)
    End Function

    ''' <summary>
    ''' MD5 Zeichenfolge aus einer Datei erzeugen
    ''' </summary>
    Public Shared Function GetMD5FromFile(ByVal sFile As String) As String
        Dim oMD5Csp As New MD5CryptoServiceProvider()
        ' FileShare.Read lets other processes keep reading the file while it is hashed.
        Dim fs As New FileStream(sFile, FileMode.Open, _
        FileAccess.Read, FileShare.Read, 4096)
        oMD5Csp.ComputeHash(fs)
        fs.Close()
        Return BitConverter.ToString(oMD5Csp.Hash).Replace("-", "")
    End Function

End Class
