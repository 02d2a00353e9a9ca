''' <summary>
''' Holds program-wide public fields: one string, two integers starting at zero, three flags
''' starting True.
''' </summary>
Module Module1
    Public Pa As String = "Jabih"
    Public eskertw As Integer = 0
    Public Baptalim_Bug As Integer = 0
    Public baptalim1 As Boolean = True
    Public komek1 As Boolean = True
    Public Ulken As Boolean = True
End Module
