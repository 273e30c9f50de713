' Writes a page's literal text as ASP.NET's compiler keeps it: a .res file holding one Win32 resource
' of type 0xFEB, name 101, which App.vbproj compiles into App.dll (Win32Resource).
Module Program
    Sub Main(args As String())
        Dim data As Byte() = File.ReadAllBytes(args(0))
        Using writer As New BinaryWriter(File.Create(args(1)))
            For Each entry As Integer() In {New Integer() {0, 0, 0}, New Integer() {data.Length, &HFEB, 101}}
                writer.Write(entry(0))
                writer.Write(32)
                writer.Write(CUShort(&HFFFF))
                writer.Write(CUShort(entry(1)))
                writer.Write(CUShort(&HFFFF))
                writer.Write(CUShort(entry(2)))
                writer.Write(New Byte(15) {})
            Next
            writer.Write(data)
            writer.Write(New Byte((4 - data.Length Mod 4) Mod 4 - 1) {})
        End Using
    End Sub
End Module
