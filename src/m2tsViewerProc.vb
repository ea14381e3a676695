''' <summary>
''' Helpers for reading MPEG transport stream packets and the service and event text they carry. The
''' header readers take a raw packet byte array and pull bit fields from fixed offsets, so they need
''' at least four bytes with the sync byte at index 0. MJDtoDateString turns a Modified Julian Date
''' day count into a zero-padded year/month/day string using integer arithmetic only. decodeString
''' walks an encoded text span byte by byte. It tracks which of four graphic sets is invoked into
''' the low (GL) and high (GR) byte halves, and maps each character through a CodeMapping lookup.
''' The constants and the shared byte buffer live at module level, so every caller sees the same
''' values.
''' </summary>
Module m2tsViewerProc
    Public Const FormText As String = "m2ts Viewer"
    Public Const PID_SDT = &H11
    Public Const PID_EIT = &H12
    Public Const PID_SIT = &H1F

    ''' <summary>
    ''' Module-level state shared by every caller; eedItem is declared with upper bound 4096, so it
    ''' holds 4097 bytes.
    ''' </summary>
    Public eedItemIndex As Integer
    Public eedItem(4096) As Byte

    ''' <summary>
    ''' Returns 1 or 0 from bit 6 of the second header byte; for example, header bytes 0x47 0x40
    ''' 0x11 give 1.
    ''' </summary>
    Function GetPayloadUnitStartIndicator(ByVal packet() As Byte) As Integer
        GetPayloadUnitStartIndicator = (packet(1) And &H40) >> 6
    End Function

    ''' <summary>
    ''' Builds the 13-bit PID from the low 5 bits of byte 1 shifted up 8, ORed with byte 2; bytes
    ''' 0x40 0x11 give 0x0011, which equals PID_SDT because the start indicator bit is masked off.
    ''' </summary>
    Function GetPID(ByVal packet() As Byte) As Integer
        GetPID = ((packet(1) And &H1F) << 8) Or packet(2)
    End Function

    ''' <summary>
    ''' Yields 0 to 3 from bits 4 and 5 of the fourth header byte; for example, 0x30 gives 3 and
    ''' 0x10 gives 1.
    ''' </summary>
    Function GetAdaptationFieldControl(ByVal packet() As Byte) As Integer
        GetAdaptationFieldControl = (packet(3) And &H30) >> 4
    End Function

    ''' <summary>
    ''' The fractional constants and the Int truncations must stay exactly as written, because each
    ''' step floors a real-valued estimate of years and months before the next subtraction.
    ''' </summary>
    Function MJDtoDateString(ByVal mjd As Integer) As String
        Dim dayValue, k, monthValue, mPrime, yearValue As Integer
        Dim yPrime As Integer = CInt(Int((mjd - 15078.2) / 365.25))

        ' mPrime counts months starting from March. Values 14 and 15 mean January and February of
        ' the following year, which the k adjustment below handles.
        mPrime = CInt(Int((mjd - 14956.1 - Int(yPrime * 365.25)) / 30.6001))
        dayValue = CInt(mjd - 14956 - Int(yPrime * 365.25) - Int(mPrime * 30.6001))
        ' For example, mPrime 14 gives k = 1, so the month becomes 14 - 1 - 12 = 1 and the year
        ' gains one; mPrime 10 gives k = 0 and month 9.
        If mPrime = 14 Or mPrime = 15 Then
            k = 1
        Else
            k = 0
        End If
        yearValue = yPrime + k + 1900
        monthValue = mPrime - 1 - k * 12

        MJDtoDateString = yearValue.ToString("D4") + "/" + monthValue.ToString("D2") + "/" + dayValue.ToString("D2")
    End Function

    ''' <summary>
    ''' Decodes array_length bytes starting at start_pos. A lookahead for an escape or a two-byte
    ''' character can read up to three bytes past the current position. Escapes and double-byte
    ''' characters advance i inside the loop, so one iteration may consume several bytes.
    ''' </summary>
    Function decodeString(ByVal ba() As Byte, ByVal array_length As Integer, ByVal start_pos As Integer) As String
        Dim codeMap As CodeMapping
        Dim result As String
        Dim graphicSets() As String
        Dim glIndex As Integer = 0
        Dim grIndex As Integer = 2
        Dim singleShift As Boolean
        Dim savedGL, savedGR, i As Integer

        ' Designations are held per call, so a set changed by an escape never carries into the
        ' next call. GL starts on set 0 and GR on set 2.
        graphicSets = New String() {"JIS", "ASCII", "HIRAGANA", "KATAKANA"}
        result = ""
        codeMap = New CodeMapping
        singleShift = False
        savedGL = 0
        savedGR = 2

        For i = 0 To array_length - 1
            ' Restores GL and GR saved by a single shift. This runs on the iteration after the
            ' shifted character was decoded, so the shift covers exactly one character.
            If singleShift Then
                glIndex = savedGL
                grIndex = savedGR
                singleShift = False
            End If

            ' Bytes 15 and 14 invoke set 0 or set 1 into GL. ESC followed by 110 or 111 invokes
            ' set 2 or 3 into GL. ESC followed by 126, 125 or 124 invokes set 1, 2 or 3 into GR.
            If ba(start_pos + i) = 15 Then
                glIndex = 0
            ElseIf ba(start_pos + i) = 14 Then
                glIndex = 1
            ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 110 Then
                glIndex = 2
                i += 1
            ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 111 Then
                glIndex = 3
                i += 1
            ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 126 Then
                grIndex = 1
                i += 1
            ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 125 Then
                grIndex = 2
                i += 1
            ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 124 Then
                grIndex = 3
                i += 1
            Else
                ' Single shifts 25 and 29 save both halves, point GL at set 2 or 3, and step past
                ' the shift byte. They then fall through so the following byte is decoded in this
                ' same iteration.
                If ba(start_pos + i) = 25 Then
                    savedGL = glIndex
                    savedGR = grIndex
                    glIndex = 2
                    singleShift = True
                    i += 1
                End If
                If ba(start_pos + i) = 29 Then
                    savedGL = glIndex
                    savedGR = grIndex
                    glIndex = 3
                    singleShift = True
                    i += 1
                End If

                ' Three-byte escapes ESC 40 to 43 plus a final byte designate a one-byte set into
                ' slot 0 to 3. The final byte picks ASCII, HIRAGANA or KATAKANA, and i skips the
                ' two extra bytes.
                If ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 40 And (ba(start_pos + i + 2) = 74 Or ba(start_pos + i + 2) = 54) Then
                    graphicSets(0) = "ASCII"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 41 And (ba(start_pos + i + 2) = 74 Or ba(start_pos + i + 2) = 54) Then
                    graphicSets(1) = "ASCII"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 42 And (ba(start_pos + i + 2) = 74 Or ba(start_pos + i + 2) = 54) Then
                    graphicSets(2) = "ASCII"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 43 And (ba(start_pos + i + 2) = 74 Or ba(start_pos + i + 2) = 54) Then
                    graphicSets(3) = "ASCII"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 40 And (ba(start_pos + i + 2) = 48 Or ba(start_pos + i + 2) = 55) Then
                    graphicSets(0) = "HIRAGANA"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 41 And (ba(start_pos + i + 2) = 48 Or ba(start_pos + i + 2) = 55) Then
                    graphicSets(1) = "HIRAGANA"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 42 And (ba(start_pos + i + 2) = 48 Or ba(start_pos + i + 2) = 55) Then
                    graphicSets(2) = "HIRAGANA"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 43 And (ba(start_pos + i + 2) = 48 Or ba(start_pos + i + 2) = 55) Then
                    graphicSets(3) = "HIRAGANA"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 40 And (ba(start_pos + i + 2) = 49 Or ba(start_pos + i + 2) = 56 Or ba(start_pos + i + 2) = 73) Then
                    graphicSets(0) = "KATAKANA"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 41 And (ba(start_pos + i + 2) = 49 Or ba(start_pos + i + 2) = 56 Or ba(start_pos + i + 2) = 73) Then
                    graphicSets(1) = "KATAKANA"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 42 And (ba(start_pos + i + 2) = 49 Or ba(start_pos + i + 2) = 56 Or ba(start_pos + i + 2) = 73) Then
                    graphicSets(2) = "KATAKANA"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 43 And (ba(start_pos + i + 2) = 49 Or ba(start_pos + i + 2) = 56 Or ba(start_pos + i + 2) = 73) Then
                    graphicSets(3) = "KATAKANA"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 36 And (ba(start_pos + i + 2) = 57 Or ba(start_pos + i + 2) = 66) Then
                    graphicSets(0) = "JIS"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 36 And ba(start_pos + i + 2) = 41 And (ba(start_pos + i + 3) = 57 Or ba(start_pos + i + 3) = 66) Then
                    graphicSets(1) = "JIS"
                    i += 3
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 36 And ba(start_pos + i + 2) = 42 And (ba(start_pos + i + 3) = 57 Or ba(start_pos + i + 3) = 66) Then
                    graphicSets(2) = "JIS"
                    i += 3
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 36 And ba(start_pos + i + 2) = 43 And (ba(start_pos + i + 3) = 57 Or ba(start_pos + i + 3) = 66) Then
                    graphicSets(3) = "JIS"
                    i += 3
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 36 And ba(start_pos + i + 2) = 59 Then
                    graphicSets(0) = "ARIB"
                    i += 2
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 36 And ba(start_pos + i + 2) = 41 And ba(start_pos + i + 3) = 59 Then
                    graphicSets(1) = "ARIB"
                    i += 3
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 36 And ba(start_pos + i + 2) = 42 And ba(start_pos + i + 3) = 59 Then
                    graphicSets(2) = "ARIB"
                    i += 3
                ElseIf ba(start_pos + i) = 27 And ba(start_pos + i + 1) = 36 And ba(start_pos + i + 2) = 43 And ba(start_pos + i + 3) = 59 Then
                    graphicSets(3) = "ARIB"
                    i += 3
                ElseIf ba(start_pos + i) = 10 Then
                    result += vbLf
                ElseIf ba(start_pos + i) = 13 Then
                    If ba(start_pos + i + 1) = 10 Then
                        result += vbCr
                    Else
                        result += vbCrLf
                    End If
                ElseIf ba(start_pos + i) = 32 Then
                    result += " "
                Else
                    ' Bytes 137 and 138 are dropped without producing any output.
                    If ba(start_pos + i) = 137 Then Continue For
                    If ba(start_pos + i) = 138 Then Continue For

                    ' Bytes below 128 decode through the set in GL. If that slot holds no
                    ' recognised set name, the byte yields nothing.
                    If ba(start_pos + i) < 128 Then
                        ' In the kana sets, codes 119 to 126 map straight to fixed punctuation and
                        ' iteration marks, and skip the table lookup.
                        If graphicSets(glIndex) = "HIRAGANA" Or graphicSets(glIndex) = "KATAKANA" Then
                            If ba(start_pos + i) = 119 Then
                                result += "ゝ"
                                Continue For
                            End If
                            If ba(start_pos + i) = 120 Then
                                result += "ゞ"
                                Continue For
                            End If
                            If ba(start_pos + i) = 121 Then
                                result += "ー"
                                Continue For
                            End If
                            If ba(start_pos + i) = 122 Then
                                result += "。"
                                Continue For
                            End If
                            If ba(start_pos + i) = 123 Then
                                result += "「"
                                Continue For
                            End If
                            If ba(start_pos + i) = 124 Then
                                result += "」"
                                Continue For
                            End If
                            If ba(start_pos + i) = 125 Then
                                result += "、"
                                Continue For
                            End If
                            If ba(start_pos + i) = 126 Then
                                result += "・"
                                Continue For
                            End If
                        End If
                        If graphicSets(glIndex) = "ASCII" Then
                            result += Chr(ba(start_pos + i))
                            Continue For
                        End If
                        If graphicSets(glIndex) = "HIRAGANA" Then
                            ' The key passed to JIStoUnicode is formed arithmetically. For
                            ' example, byte 0x22 gives 0xA400 + 0x22 - 0x8000 = 0x2422.
                            result += ChrW(CInt(codeMap.JIStoUnicode(&HA400 + ba(start_pos + i) - &H8000)))
                            Continue For
                        End If
                        If graphicSets(glIndex) = "KATAKANA" Then
                            result += ChrW(CInt(codeMap.JIStoUnicode(&HA500 + ba(start_pos + i) - &H8000)))
                            Continue For
                        End If
                        If graphicSets(glIndex) = "JIS" Then
                            ' Two-byte sets combine this byte and the next one as high and low
                            ' bytes, then step i past the second byte.
                            result += ChrW(CInt(codeMap.JIStoUnicode(ba(start_pos + i) * 256 + ba(start_pos + i + 1))))
                            i += 1
                            Continue For
                        End If
                        If graphicSets(glIndex) = "ARIB" Then
                            result += codeMap.ARIBgaiji(ba(start_pos + i) * 256 + ba(start_pos + i + 1))
                            i += 1
                            Continue For
                        End If
                    End If

                    ' Bytes of 128 and above decode through the set in GR. Subtracting 128, or
                    ' 0x8080 for pairs, clears the high bit of each byte. For example, bytes 0xB0
                    ' 0xA1 form 0xB0A1 - 0x8080 = 0x3021.
                    If ba(start_pos + i) >= 128 Then
                        If graphicSets(grIndex) = "HIRAGANA" Or graphicSets(grIndex) = "KATAKANA" Then
                            If ba(start_pos + i) - 128 = 119 Then
                                result += "ゝ"
                                Continue For
                            End If
                            If ba(start_pos + i) - 128 = 120 Then
                                result += "ゞ"
                                Continue For
                            End If
                            If ba(start_pos + i) - 128 = 121 Then
                                result += "ー"
                                Continue For
                            End If
                            If ba(start_pos + i) - 128 = 122 Then
                                result += "。"
                                Continue For
                            End If
                            If ba(start_pos + i) - 128 = 123 Then
                                result += "「"
                                Continue For
                            End If
                            If ba(start_pos + i) - 128 = 124 Then
                                result += "」"
                                Continue For
                            End If
                            If ba(start_pos + i) - 128 = 125 Then
                                result += "、"
                                Continue For
                            End If
                            If ba(start_pos + i) - 128 = 126 Then
                                result += "・"
                                Continue For
                            End If
                        End If
                        If graphicSets(grIndex) = "ASCII" Then
                            result += Chr(ba(start_pos + i) - 128)
                        ElseIf graphicSets(grIndex) = "HIRAGANA" Then
                            result += ChrW(CInt(codeMap.JIStoUnicode(&HA400 + ba(start_pos + i) - &H8080)))
                        ElseIf graphicSets(grIndex) = "KATAKANA" Then
                            result += ChrW(CInt(codeMap.JIStoUnicode(&HA500 + ba(start_pos + i) - &H8080)))
                        ElseIf graphicSets(grIndex) = "JIS" Then
                            result += ChrW(CInt(codeMap.JIStoUnicode(ba(start_pos + i) * 256 + ba(start_pos + i + 1) - &H8080)))
                            i += 1
                        ElseIf graphicSets(grIndex) = "ARIB" Then
                            result += codeMap.ARIBgaiji(ba(start_pos + i) * 256 + ba(start_pos + i + 1) - &H8080)
                            i += 1
                        End If
                    End If
                End If
            End If
        Next

        decodeString = result
    End Function

    ''' <summary>
    ''' A value type, so assigning it copies payloadIndex, start and payloadComplete. The copy still
    ''' refers to the same data array, so byte changes made through one copy show in the other.
    ''' </summary>
    Public Structure Payload
        Public data() As Byte
        Public payloadIndex As Integer
        Public start As Integer
        Public payloadComplete As Boolean
    End Structure

End Module
