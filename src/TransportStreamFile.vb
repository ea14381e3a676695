''' <summary>
''' Opens a file read-only and, starting at a percentage of its length, scans byte by byte for MPEG
''' transport stream sync bytes (0x47) to find packet alignment. It accepts 188-byte packets or
''' 192-byte packets that carry a 4-byte prefix. On success the stream is left at a packet boundary,
''' so GetPacket returns one 188-byte packet per call; otherwise IsEffectiveFile reports False.
''' </summary>
Public Class TransportStreamFile
    Dim fs As System.IO.FileStream
    Dim buffer(767) As Byte
    Dim offset As Integer = 0
    Dim isEffectiveFile_internal As Boolean = False

    Public Sub New(ByVal path As String, ByVal readPosition As Integer)
        fs = New System.IO.FileStream(path, System.IO.FileMode.Open, System.IO.FileAccess.Read)

        Dim fileInfo As New System.IO.FileInfo(path)
        Dim size As Long = fileInfo.Length

        ' For example, a 1,000,000-byte file with readPosition 25 starts the search at byte
        ' 250000.
        Dim pos As Long = size * readPosition / 100
        Dim seek As Long = 0
        Do
            fs.Seek(pos + seek, IO.SeekOrigin.Begin)
            fs.Read(buffer, 0, buffer.Length)

            ' Four sync bytes 188 apart mean plain packets with no prefix.
            If buffer(0) = &H47 And buffer(188) = &H47 And buffer(376) = &H47 And buffer(564) = &H47 Then
                offset = 0
                isEffectiveFile_internal = True
                fs.Seek(pos + seek, IO.SeekOrigin.Begin)
                Exit Do
            End If

            ' Sync bytes at 4, 196, 388 and 580 mean 192-byte packets whose sync byte follows a
            ' 4-byte prefix.
            If buffer(4) = &H47 And buffer(196) = &H47 And buffer(388) = &H47 And buffer(580) = &H47 Then
                offset = 4
                isEffectiveFile_internal = True
                fs.Seek(pos + seek, IO.SeekOrigin.Begin)
                Exit Do
            End If

            seek += 1
        Loop While (seek <= 191)
    End Sub
    Public Function IsEffectiveFile() As Boolean
        Return isEffectiveFile_internal
    End Function

    Public Function GetPacket(ByRef buf() As Byte) As Integer
        ' Skips the prefix, if any, before reading the 188-byte packet.
        fs.Seek(offset, IO.SeekOrigin.Current)
        Return fs.Read(buf, 0, 188)
    End Function

    Public Sub Close()
        fs.Close()
    End Sub
End Class
