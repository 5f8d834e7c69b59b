''' <summary>
''' Declares a class without any members, so instances carry no state.
''' </summary>
Public Class cFormel

End Class
