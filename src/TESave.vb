Imports System.IO
Imports System.IO.Compression
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

' A save file of the game: a GZip-compressed JSON text.
Public Class TESave
    ' The chosen save (*.gz).
    Public SaveFile As String
    ' The decompressed save, beside the save in its folder.
    Public Shared DecompressFile As String
    Public parsejson As JObject

    Public Sub Decompress()
        DecompressFile = SaveFile & ".json"
        Using input As New GZipStream(File.OpenRead(SaveFile), CompressionMode.Decompress),
              output As FileStream = File.Create(DecompressFile)
            input.CopyTo(output)
        End Using
    End Sub

    Public Sub Save()
        Using output As New GZipStream(File.Create(SaveFile), CompressionMode.Compress),
              writer As New StreamWriter(output)
            writer.Write(parsejson.ToString(Formatting.None))
        End Using
    End Sub

    Public Sub PerformBackup()
        File.Copy(SaveFile, SaveFile & ".bak", True)
    End Sub

    Public Sub Cleanup()
        File.Delete(DecompressFile)
    End Sub
End Class
