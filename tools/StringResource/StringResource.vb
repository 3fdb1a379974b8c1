' Build tool: writes a text file as the .res file of Win32 resource 101, type RT_RCDATA (10): the page's string resource.
Imports System.IO

Module StringResource

    Sub Main(arguments As String())
        Dim data As Byte() = File.ReadAllBytes(arguments(0))
        Using writer As New BinaryWriter(File.Create(arguments(1)))
            ' An empty entry opens every .res file; then the header of resource 101 and its data, padded to four bytes.
            For Each field As Integer In New Integer() {0, 32, &HFFFF, &HFFFF, 0, 0, 0, 0, data.Length, 32, &HAFFFF, &H65FFFF, 0, 0, 0, 0}
                writer.Write(field)
            Next
            writer.Write(data)
            writer.Write(New Byte((4 - data.Length Mod 4) Mod 4 - 1) {})
        End Using
    End Sub

End Module
