''' <summary>
''' Holds five public Integer fields as program-wide state, each starting at zero.
''' </summary>
Module Module1
    Public person As Integer
    Public keynum1 As Integer
    Public keynum2 As Integer
    Public keynum3 As Integer
    Public keys As Integer
End Module
