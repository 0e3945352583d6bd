Imports System.IO

''' <summary>The backup files are compressed and restored through GZip.</summary>
Public Class GZipTests

    <Fact>
    Public Sub CompressedFileComesBackWhole()
        ' A new directory for each run, so files left by earlier runs cannot affect this one.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "gziptest" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(dir)
        Dim source As String = Path.Combine(dir, "FentedorMain.bak")
        ' data(100000) holds 100001 bytes; seed 7 makes the content the same on every run.
        Dim data(100000) As Byte
        Call New Random(7).NextBytes(data)
        File.WriteAllBytes(source, data)

        Assert.True(GZip.GZip.CompressFile(dir, New String() {source}))
        ' Compression removes the source file and writes a ".zip" with the same base name beside
        ' it.
        Assert.False(File.Exists(source))
        Dim zip As String = Path.Combine(dir, "FentedorMain.zip")
        Assert.True(File.Exists(zip))

        Dim restored As String = GZip.GZip.UncompressFile(zip, dir)
        ' UncompressFile returns the name of the restored file without an extension, and the bytes
        ' must match the original.
        Assert.Equal("FentedorMain", restored)
        Assert.Equal(data, File.ReadAllBytes(Path.Combine(dir, restored)))
    End Sub

End Class
