Imports System.IO
Imports System.Text

''' <summary>
''' Writes the Win32 .res file that ASP.NET reads the page's static markup from (type 0xEBB, name 101).
''' The markup itself was not in the source: the resource is spaces of the length the page reads,
''' except the head span at the given offset, which carries the text of the given file.
''' Arguments: output file, resource length, head offset, head text file.
''' </summary>
Module PageResource
    Sub Main(args As String())
        Dim data(CInt(args(1)) - 1) As Byte
        For i As Integer = 0 To data.Length - 1
            data(i) = 32
        Next
        Dim head As Byte() = Encoding.ASCII.GetBytes(File.ReadAllText(args(3)))
        Array.Copy(head, 0, data, CInt(args(2)), head.Length)
        Using w As New BinaryWriter(File.Create(args(0)))
            ' The empty entry every .res file starts with.
            w.Write(0) : w.Write(32) : w.Write(&HFFFF) : w.Write(&HFFFF) : w.Write(New Byte(15) {})
            ' DataSize, HeaderSize, type 0xEBB, name 101, DataVersion, MemoryFlags, LanguageId,
            ' Version, Characteristics, then the data padded to 4 bytes.
            w.Write(data.Length) : w.Write(32) : w.Write(&HEBBFFFF) : w.Write(&H65FFFF)
            w.Write(0) : w.Write(CShort(&H30)) : w.Write(CShort(0)) : w.Write(0) : w.Write(0)
            w.Write(data)
            w.Write(New Byte((4 - data.Length Mod 4) Mod 4 - 1) {})
        End Using
    End Sub
End Module
