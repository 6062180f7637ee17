''' <summary>
''' Shared state: selector bytes and curdir, the folder Form2 reads its .rtf files from.
''' </summary>
Module Module1


    Public wahl As Byte
    Public wahl1 As Byte
    Public wahl2 As Byte
    Public wahl3 As Byte
    Public curdir As String
End Module
