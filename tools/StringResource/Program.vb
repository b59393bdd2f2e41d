Imports System.IO

''' <summary>
''' Writes the page's markup text as a Win32 .res file holding one resource of type 0xEBB, name
''' 101, language 0: the string resource that TemplateControl.ReadStringResource reads.
''' Usage: StringResource markup-file res-file
''' </summary>
Module Program
    Sub Main(args As String())
        Dim data As Byte() = File.ReadAllBytes(args(0))
        Using w As New BinaryWriter(File.Create(args(1)))
            ' An empty entry opens every .res file.
            w.Write(0) : w.Write(32) : w.Write(&HFFFFUS) : w.Write(0US) : w.Write(&HFFFFUS) : w.Write(0US)
            w.Write(New Byte(15) {})
            ' DataSize, HeaderSize, type, name, DataVersion, MemoryFlags, LanguageId, Version, Characteristics.
            w.Write(data.Length) : w.Write(32) : w.Write(&HFFFFUS) : w.Write(&HEBBUS) : w.Write(&HFFFFUS) : w.Write(101US)
            w.Write(0) : w.Write(&H30US) : w.Write(0US) : w.Write(0) : w.Write(0)
            w.Write(data)
            w.Write(New Byte((4 - data.Length Mod 4) Mod 4 - 1) {})
        End Using
    End Sub
End Module
