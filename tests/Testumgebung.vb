Imports System.Reflection

''' <summary>
''' Der xunit-Runner legt die AppDomain unter Mono ohne abschließenden Schrägstrich an; das Programm
''' hängt Pfade wie "Files\clientconfig.xml" direkt an BaseDirectory an, wie unter Windows.
''' </summary>
Public Module Testumgebung
    Public Sub Vorbereiten()
        Dim basis = AppDomain.CurrentDomain.BaseDirectory
        If basis.EndsWith("/") Then Exit Sub
        Dim setup = CType(GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(AppDomain.CurrentDomain), AppDomainSetup)
        setup.ApplicationBase = basis & "/"
    End Sub
End Module
