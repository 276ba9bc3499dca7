' Usage: FILE TANGGAL JUDUL NAMAFILE - adds one diary entry to FILE and prints every entry.
Module Program
    Sub Main(args As String())
        Dim buku As New SchemaBukuHarian()
        If IO.File.Exists(args(0)) Then buku.ReadXml(args(0))
        buku.TabelBukuHarian.AddTabelBukuHarianRow(args(1), args(2), args(3))
        buku.WriteXml(args(0), XmlWriteMode.WriteSchema)
        For Each entry In buku.TabelBukuHarian
            Console.WriteLine($"{entry.Tanggal}  {entry.Judul}  {entry.NamaFile}")
        Next
    End Sub
End Module
