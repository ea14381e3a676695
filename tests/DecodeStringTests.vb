''' <summary>decodeString's rules for ARIB STD-B24 8-unit text, and MJDtoDateString.</summary>
Public Class DecodeStringTests
    Private Shared Function Decode(ByVal ParamArray bytes As Byte()) As String
        ' decodeString looks up to three bytes past the text, as it does inside a section.
        Return decodeString(bytes.Concat(New Byte(3) {}).ToArray(), bytes.Length, 0)
    End Function

    <Fact>
    Public Sub DecodesKanjiHiraganaAndKatakanaWithTheirSpecialCodes()
        ' G0 (kanji) is in GL and G2 (hiragana) in GR at the start.
        Assert.Equal("日本", Decode(&H46, &H7C, &H4B, &H5C))
        Assert.Equal("あー。", Decode(&HA2, &HF9, &HFA))
        ' LS3 (ESC o) puts G3 (katakana) in GL.
        Assert.Equal("ニュース・", Decode(&H1B, &H6F, &H4B, &H65, &H79, &H39, &H7E))
    End Sub

    <Fact>
    Public Sub TheKanjiTableHoldsJisX0208Alone()
        Dim map As New CodeMapping()
        Assert.Equal(CStr(AscW("・"c)), map.JIStoUnicode(&H2126))
        ' Unassigned in JIS X 0208, though the platform's EUC-JP decoder gives ・ or a maker's character.
        Assert.Null(map.JIStoUnicode(&H222F))
        Assert.Null(map.JIStoUnicode(&H2D21))
        Assert.Null(map.JIStoUnicode(&H7A21))
    End Sub

    <Fact>
    Public Sub DecodesAlphanumericsThroughLockingShiftAndDesignation()
        ' LS1 puts G1 (alphanumerics) in GL, LS0 puts G0 back.
        Assert.Equal("Ab1日", Decode(&HE, &H41, &H62, &H31, &HF, &H46, &H7C))
        ' ESC ( J designates alphanumerics to G0.
        Assert.Equal("AB", Decode(&H1B, &H28, &H4A, &H41, &H42))
    End Sub

    <Fact>
    Public Sub SingleShiftTakesOneCharacterFromG2()
        Assert.Equal("あ日", Decode(&H19, &H22, &H46, &H7C))
    End Sub

    <Fact>
    Public Sub DecodesTheAdditionalSymbolSet()
        ' ESC $ ; designates the additional symbols to G0.
        Assert.Equal("㐂" & Char.ConvertFromUtf32(&H1F14A) & ChrW(&HE290), Decode(&H1B, &H24, &H3B, &H75, &H21, &H7A, &H50, &H7C, &H3A))
    End Sub

    <Fact>
    Public Sub CrAndLfBecomeLineBreaks()
        Assert.Equal("A" & vbCrLf & "B" & vbCrLf & "C" & vbLf & "D", Decode(&HE, &H41, &HD, &H42, &HD, &HA, &H43, &HA, &H44))
    End Sub

    <Fact>
    Public Sub MJDtoDateStringGivesTheDate()
        Assert.Equal("1993/10/13", MJDtoDateString(49273))
        ' January and February count as months 14 and 15 of the year before.
        Assert.Equal("2024/01/31", MJDtoDateString(60340))
    End Sub
End Class
