<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Writes the transport streams the tests open: sections cut into 188-byte packets, and
''' frmMain as the program makes it, with a file dropped on it as a file manager drops one.
''' </summary>
Module TestStreams
    ''' <summary>A section: table_id, section_length, the bytes that follow it and a CRC_32 slot.</summary>
    Function Section(ByVal tableId As Integer, ByVal ParamArray body As Byte()()) As Byte()
        Dim data As Byte() = Concat(body)
        Dim length As Integer = data.Length + 4
        Return Concat({CByte(tableId), CByte(&HF0 Or (length >> 8)), CByte(length And &HFF)}, data, {0, 0, 0, 0})
    End Function

    ''' <summary>A descriptor: tag, length and body.</summary>
    Function Descriptor(ByVal tag As Integer, ByVal ParamArray body As Byte()()) As Byte()
        Dim data As Byte() = Concat(body)
        Return Concat({CByte(tag), CByte(data.Length)}, data)
    End Function

    ''' <summary>A descriptor loop: 12-bit length in two bytes, then the descriptors.</summary>
    Function DescriptorLoop(ByVal flags As Integer, ByVal ParamArray descriptors As Byte()()) As Byte()
        Dim data As Byte() = Concat(descriptors)
        Return Concat({CByte(flags Or (data.Length >> 8)), CByte(data.Length And &HFF)}, data)
    End Function

    ''' <summary>Text with a length byte before it.</summary>
    Function Text(ByVal ParamArray bytes() As Byte) As Byte()
        Return Concat({CByte(bytes.Length)}, bytes)
    End Function

    Function Concat(ByVal ParamArray parts As Byte()()) As Byte()
        Return parts.SelectMany(Function(p) p).ToArray()
    End Function

    ''' <summary>
    ''' Cuts a section into packets on one PID: the first starts a unit with pointer_field 0, the
    ''' rest follow on; with an adaptation field, each packet carries one of two bytes.
    ''' </summary>
    Function Packets(ByVal pid As Integer, ByVal sectionData As Byte(), Optional ByVal adaptationField As Boolean = False) As List(Of Byte())
        Dim payload As Byte() = Concat({0}, sectionData)
        Dim result As New List(Of Byte())
        Dim pos As Integer = 0
        Do While pos < payload.Length
            Dim packet As Byte() = Enumerable.Repeat(CByte(&HFF), 188).ToArray()
            packet(0) = &H47
            packet(1) = CByte(If(pos = 0, &H40, 0) Or (pid >> 8))
            packet(2) = CByte(pid And &HFF)
            packet(3) = CByte(If(adaptationField, &H30, &H10) Or (result.Count And &HF))
            Dim start As Integer = 4
            If adaptationField Then
                packet(4) = 1
                packet(5) = 0
                start = 6
            End If
            Dim count As Integer = Math.Min(188 - start, payload.Length - pos)
            Array.Copy(payload, pos, packet, start, count)
            pos += count
            result.Add(packet)
        Loop
        Return result
    End Function

    ''' <summary>Null packets (PID 0x1FFF), to pad a stream.</summary>
    Function NullPackets(ByVal count As Integer) As List(Of Byte())
        Return Enumerable.Range(0, count).Select(Function(i) Concat({&H47, &H1F, &HFF, &H10}, New Byte(183) {})).ToList()
    End Function

    ''' <summary>Writes the packets to a new file; with a timestamp, each gets a 4-byte prefix (192-byte packets).</summary>
    Function WriteStream(ByVal extension As String, ByVal packets As IEnumerable(Of Byte()), Optional ByVal timestamp As Boolean = False) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & extension)
        Using fs As New FileStream(path, FileMode.Create)
            For Each packet As Byte() In packets
                If timestamp Then fs.Write({0, 0, 0, 0}, 0, 4)
                fs.Write(packet, 0, packet.Length)
            Next
        End Using
        Return path
    End Function

    ''' <summary>frmMain as the program makes it; Drop hands it a file as a drop does.</summary>
    Class DropTarget
        Inherits frmMain

        Sub Drop(ByVal path As String)
            OnDragDrop(New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {path}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
        End Sub
    End Class
End Module
