Imports System.IO

''' <summary>
''' The save files' and server log's own format: every byte of the file is XORed with a
''' repeating key, so the file cannot be read as text. Decrypt undoes Encrypt exactly.
''' </summary>
Module Security
    Private ReadOnly Key As Byte() = System.Text.Encoding.ASCII.GetBytes("ChickenFighters")

    ''' <summary>Writes source encoded into destination, creating or overwriting it.</summary>
    Public Sub Encrypt(ByVal source As String, ByVal destination As String)
        File.WriteAllBytes(destination, Transform(File.ReadAllBytes(source)))
    End Sub

    ''' <summary>Writes the plain text of source into destination; a missing source throws.</summary>
    Public Sub Decrypt(ByVal source As String, ByVal destination As String)
        File.WriteAllBytes(destination, Transform(File.ReadAllBytes(source)))
    End Sub

    ''' <summary>Its own inverse: XORs each byte with the key byte at its position.</summary>
    Private Function Transform(ByVal data As Byte()) As Byte()
        Dim i As Integer
        For i = 0 To data.Length - 1
            data(i) = data(i) Xor Key(i Mod Key.Length)
        Next
        Return data
    End Function
End Module
