Partial Public Class CodeMapping
    ' decodeString makes a CodeMapping for every text, so the tables are built once and shared.
    Private Shared ReadOnly jisTable(&H7FFF) As String
    Private Shared ReadOnly gaijiTable(&H7FFF) As String

    ''' <summary>
    ''' JIStoUnicode と ARIBgaiji を埋める。どちらも decodeString が計算する符号(0 から &H7FFF)を
    ''' 添字とし、割り当てのない符号の要素は空のまま。
    ''' </summary>
    Public Sub New()
        JIStoUnicode = jisTable
        ARIBgaiji = gaijiTable
    End Sub

    Shared Sub New()

        ' JIS X 0208 fills rows 1 to 8 and 16 to 84: the two bytes with their top bits set are the
        ' character's EUC-JP code. The decoder gives an unassigned code as ・ (its own code is
        ' &H2126), ? or U+FFFD; its rows 9 to 15 and 85 to 94 hold extensions of other makers.
        Dim eucJP As System.Text.Encoding = System.Text.Encoding.GetEncoding("euc-jp")
        For row As Integer = &H21 To &H74
            If row > &H28 And row < &H30 Then Continue For
            For cell As Integer = &H21 To &H7E
                Dim c As String = eucJP.GetString(New Byte() {CByte(row + &H80), CByte(cell + &H80)})
                Dim unassigned As Boolean = c.Length <> 1 OrElse c = "?" OrElse c = ChrW(&HFFFD) OrElse (c = "・" AndAlso row * 256 + cell <> &H2126)
                If Not unassigned Then
                    jisTable(row * 256 + cell) = CStr(AscW(c))
                End If
            Next
        Next

        ' ARIB STD-B24 additional symbols (ESC $ ;): each string holds the characters of the
        ' consecutive codes from the one it is keyed by. Those outside the BMP take two UTF-16 units.
        Dim symbols As New Dictionary(Of Integer, String) From {
            {&H7521, "㐂𠅘份仿侚俉傜儞冼㔟匇卡卬詹𠮷呍咖咜咩唎啊噲囤圳圴塚墀姤娣婕寬﨑㟢庬弴彅德怗恵愰昤曈曙曺曻桒鿄椑椻橅檑櫛𣏌𣏾𣗄毱泠洮海涿淊淸渚潞濹灤𤋮𤋮煇燁爀玟玨珉珖琛琡琢琦琪琬琹瑋㻚畵疁睲䂓磈磠祇禮鿆䄃"},
            {&H7621, "鿅秚稞筿簱䉤綋羡脘脺舘芮葛蓜蓬蕙藎蝕蟬蠋裵角諶跎辻迶郝鄧鄭醲鈳銈錡鍈閒雞餃饀髙鯖鷗麴麵"},
            {&H7A21, "⛌⛍❗⛏⛐⛑"},
            {&H7A28, "⛒⛕⛓⛔"},
            {&H7A30, "🅿🆊"},
            {&H7A34, "⛖⛗⛘⛙⛚⛛⛜⛝⛞⛟⛠⛡⭕㉈㉉㉊㉋㉌㉍㉎㉏"},
            {&H7A4D, "⒑⒒⒓🅊🅌🄿🅆🅋🈐🈑🈒🈓🅂🈔🈕🈖🅍🄱🄽⬛⬤🈗🈘🈙🈚🈛⚿🈜🈝🈞🈟🈠🈡🈢🈣🈤🈥🅎㊙🈀"},
            {&H7B21, "⛣⭖⭗⭘⭙☓㊋〒⛨㉆㉅⛩࿖⛪⛫⛬♨⛭⛮⛯⚓✈⛰⛱⛲⛳⛴⛵🅗ⒹⓈ⛶🅟🆋🆍🆌🅹⛷⛸⛹⛺🅻☎⛻⛼⛽⛾🅼⛿"},
            {&H7C21, "➡⬅⬆⬇⬯⬮年月日円㎡㎥㎝㎠㎤🄀⒈⒉⒊⒋⒌⒍⒎⒏⒐"},
            {&H7C40, "🄁🄂🄃🄄🄅🄆🄇🄈🄉🄊㈳㈶㈲㈱㈹㉄▶◀〖〗⟐²³🄭"},
            {&H7C76, "🄬🄫㉇🆐🈦℻"},
            {&H7D21, "㈪㈫㈬㈭㈮㈯㈰㈷㍾㍽㍼㍻№℡〶⚾🉀🉁🉂🉃🉄🉅🉆🉇🉈🄪🈧🈨🈩🈔🈪🈫🈬🈭🈮🈯🈰🈱ℓ㎏㎐㏊㎞㎢㍱"},
            {&H7D50, "½↉⅓⅔¼¾⅕⅖⅗⅘⅙⅚⅐⅛⅑⅒☀☁☂⛄☖☗⛉⛊♦♥♣♠⛋⨀‼⁉⛅☔⛆☃⛇⚡⛈"},
            {&H7D78, "⚞⚟♬☎"},
            {&H7E21, "ⅠⅡⅢⅣⅤⅥⅦⅧⅨⅩⅪⅫ⑰⑱⑲⑳⑴⑵⑶⑷⑸⑹⑺⑻⑼⑽⑾⑿㉑㉒㉓㉔🄐🄑🄒🄓🄔🄕🄖🄗🄘🄙🄚🄛🄜🄝🄞🄟🄠🄡🄢🄣🄤🄥🄦🄧🄨🄩㉕㉖㉗㉘㉙㉚①②③④⑤⑥⑦⑧⑨⑩⑪⑫⑬⑭⑮⑯❶❷❸❹❺❻❼❽❾❿⓫⓬㉛"}}
        For Each run As KeyValuePair(Of Integer, String) In symbols
            Dim code As Integer = run.Key
            Dim n As Integer = 0
            Do While n < run.Value.Length
                Dim width As Integer = If(Char.IsHighSurrogate(run.Value(n)), 2, 1)
                gaijiTable(code) = run.Value.Substring(n, width)
                code += 1
                n += width
            Loop
        Next
        ' Unicode's mapping puts &H7C3A to &H7C3F and &H7C58 to &H7C75 in the Private Use Area.
        For k As Integer = 0 To 5
            gaijiTable(&H7C3A + k) = ChrW(&HE290 + k)
        Next
        For k As Integer = 0 To 29
            gaijiTable(&H7C58 + k) = ChrW(&HE2A5 + k)
        Next
    End Sub
End Class
