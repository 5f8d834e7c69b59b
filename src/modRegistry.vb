''' <summary>
''' Registry-Werte unter HKCU\SOFTWARE\Tarifrechner als Eigenschaften (über globalen).
''' </summary>
Public Module modRegistry
    ''' <summary>
    ''' defaultVal reaches only the getter. Assigning, for example, Reg_Value("X", 5) = 3 writes 3
    ''' and drops the 5.
    ''' </summary>
    Public Property Reg_Value(Key As String, Optional defaultVal As Integer = 0) As Integer
        Get
            Return globalen.get_Reg_Value(Key, defaultVal)
        End Get
        Set(value As Integer)
            globalen.set_Reg_Value(Key, value)
        End Set
    End Property

    ''' <summary>
    ''' String counterpart without a default value.
    ''' </summary>
    Public Property Reg_String(Key As String) As String
        Get
            Return globalen.get_Reg_String(Key)
        End Get
        Set(value As String)
            globalen.set_Reg_String(Key, value)
        End Set
    End Property
End Module
