Imports System.IO
Imports System.IO.Compression

Public Module GZip


  'from http://msdn.microsoft.com/en-us/library/system.io.compression.gzipstream.aspx

  Public Function CompressFile(ByVal zipPath As String, _
  ByVal sourceFileNames() As String) As Boolean


    Dim sourceFileName As String

    ' Each source becomes zipPath & "/" & its base name & ".zip", so C:\in\report.txt with zipPath
    ' C:\out gives C:\out/report.zip; sources sharing a base name, such as a.txt and a.csv, map to
    ' one archive, and File.Create overwrites the earlier one.
    For Each sourceFileName In sourceFileNames

      Dim sourceFile As FileStream = _
        File.OpenRead(sourceFileName)
      Dim zipFile As FileStream = _
        File.Create(zipPath & "/" & Path.GetFileNameWithoutExtension(sourceFileName) & ".zip")
      ' CType throws OverflowException for files of 2 GB or more.
      Dim originalFileData As Byte() = _
        New Byte(CType(sourceFile.Length, Integer) - 1) {}
      sourceFile.Read(originalFileData, 0, _
        originalFileData.Length)
      ' Leaving the Using block finishes the gzip data and, with no leaveOpen argument, also
      ' closes zipFile.
      Using compressingStream As GZipStream = _
            New GZipStream(zipFile, _
            CompressionMode.Compress)
        Console.WriteLine("Compressing {0} to {1}.", _
            sourceFile.Name, _
            zipFile.Name, False)
        compressingStream.Write(originalFileData, 0, _
            originalFileData.Length)
      End Using

      ' Both streams close before the delete, since the open read handle would make File.Delete
      ' fail.
      sourceFile.Close()
      zipFile.Close()


      ' Each source is removed once its archive is written, so only the .zip remains.
      If (File.Exists(sourceFileName)) Then


        File.Delete(sourceFileName)
      End If
    Next

    ' Reached only when every file went through; failures surface as exceptions rather than as
    ' False.
    Return True
  End Function



  Public Function UncompressFile(ByVal zipFileName As String, _
ByVal destinationPath As String) As String

    ' Only the last extension is dropped: data.txt.zip yields data.txt.
    Dim outputPath As String = _
        destinationPath & "\" & _
        Path.GetFileNameWithoutExtension(zipFileName)

    If (File.Exists(outputPath)) Then
      File.Delete(outputPath)
    End If


    Dim bytesRead As Integer
    Dim sourceFile As FileStream = _
        File.OpenRead(zipFileName)
    Dim destinationFile As FileStream = _
        File.Create(outputPath)
    ' Upper bound 4096 makes a 4097-byte buffer.
    Dim buffer As Byte() = New Byte(4096) {}

    Using uncompressingStream As GZipStream = _
        New GZipStream(sourceFile, _
        CompressionMode.Decompress, False)
      Do
        bytesRead = uncompressingStream.Read( _
            buffer, 0, buffer.Length)
        ' Only a zero count ends the loop; a read shorter than the buffer just writes that many
        ' bytes and continues.
        If (bytesRead = 0) Then
          Exit Do
        End If
        destinationFile.Write(buffer, 0, bytesRead)
      Loop
    End Using

    sourceFile.Close()
    destinationFile.Close()


    ' Returns only the restored file name, without destinationPath.
    Return Path.GetFileNameWithoutExtension(zipFileName)

  End Function



End Module
