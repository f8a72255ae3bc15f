Imports System.IO
Imports System.Threading

Partial Public Class FrmHJSF
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared flag mirroring the print-details setting; FrmHJSF_Load sets it from tb_system so it
    ''' can be read without a form instance.
    ''' </summary>
    Public Shared blnMX As Boolean
    Private db As New DataBase                                                      '定义DataBase类型变量db
    ''' <summary>
    ''' Shared row source: FrmHJSF_Load points it at tb_temp, and XMPick indexes it by list-row
    ''' number, so XMPick reads whichever view was last assigned here.
    ''' </summary>
    Private dv As DataView                                                          '定义DataView类型变量dv
    ''' <summary>
    ''' Holds the tb_temp rows that BindDg loads and dgvInfo displays; FrmHJSF_Load sums its first
    ''' table for the bill total, so BindDg must run before that sum.
    ''' </summary>
    Private ds As DataSet                                                           '定义DataSet类型ds全局变量

    Friend WithEvents tbBRPY As System.Windows.Forms.TextBox
    Friend WithEvents dtPick As System.Windows.Forms.DateTimePicker
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents tbHJ As System.Windows.Forms.TextBox
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents tbNo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PlaySound reads the amount from this box, so its text must keep two decimal places for the
    ''' spoken units to line up.
    ''' </summary>
    Friend WithEvents tbSS As System.Windows.Forms.TextBox
    Friend WithEvents chkJG As System.Windows.Forms.CheckBox
    Friend WithEvents chkYY As System.Windows.Forms.CheckBox
    Friend WithEvents chkCF As System.Windows.Forms.CheckBox
    Friend WithEvents tsbName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbYP As System.Windows.Forms.ToolStripButton
    Friend WithEvents tscFS As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents chkMX As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Returns one letter for a code by checking it against fixed ranges, or an empty string when
    ''' no range matches.
    ''' </summary>
    Private Function GetX(ByVal GBCode As Integer) As String
        Dim B As String = ""                                                        '定义局部变量B
        ' The ranges run end to end from 1601 to 5589, and each If is checked, but they never
        ' overlap, so at most one assignment fires; for example 2000 falls in 1833..2078 and
        ' yields "C".
        If GBCode >= 1601 And GBCode < 1637 Then B = "A"                            '赋值
        If GBCode >= 1637 And GBCode < 1833 Then B = "B"                            '赋值
        If GBCode >= 1833 And GBCode < 2078 Then B = "C"                            '赋值
        If GBCode >= 2078 And GBCode < 2274 Then B = "D"                            '赋值
        If GBCode >= 2274 And GBCode < 2302 Then B = "E"                            '赋值
        If GBCode >= 2302 And GBCode < 2433 Then B = "F"                            '赋值
        If GBCode >= 2433 And GBCode < 2594 Then B = "G"                            '赋值
        If GBCode >= 2594 And GBCode < 2787 Then B = "H"                            '赋值
        If GBCode >= 2787 And GBCode < 3106 Then B = "J"                            '赋值
        If GBCode >= 3106 And GBCode < 3212 Then B = "K"                            '赋值
        If GBCode >= 3212 And GBCode < 3472 Then B = "L"                            '赋值
        If GBCode >= 3472 And GBCode < 3635 Then B = "M"                            '赋值
        If GBCode >= 3635 And GBCode < 3722 Then B = "N"                            '赋值
        If GBCode >= 3722 And GBCode < 3730 Then B = "O"                            '赋值
        If GBCode >= 3730 And GBCode < 3858 Then B = "P"                            '赋值
        If GBCode >= 3858 And GBCode < 4027 Then B = "Q"                            '赋值
        If GBCode >= 4027 And GBCode < 4086 Then B = "R"                            '赋值
        If GBCode >= 4086 And GBCode < 4390 Then B = "S"                            '赋值
        If GBCode >= 4390 And GBCode < 4558 Then B = "T"                            '赋值
        If GBCode >= 4558 And GBCode < 4684 Then B = "W"                            '赋值
        If GBCode >= 4684 And GBCode < 4925 Then B = "X"                            '赋值
        If GBCode >= 4925 And GBCode < 5249 Then B = "Y"                            '赋值
        ' Codes from 5590 to 5600, below 1601 or above 8794 match nothing here or below, so B
        ' stays empty.
        If GBCode >= 5249 And GBCode <= 5589 Then B = "Z"                           '赋值
        ' Codes in this range look up one letter in strPY instead of using a range table.
        If GBCode >= 5601 And GBCode <= 8794 Then                                   '如果汉字GBCode码大于5601点上
            Dim strPY As String = "cjwgnspgcenegypbtwxzdxykygtpjnmjqmbsgzscyjsyy" & _
                                  "fpggbzgydywjkgaljswkbjqhyjwpdzlsgmrybywwccgz" & _
                                  "nkydgttngjeyekzydcjnmcylqlypyqbqrpzslwbdgkjf" & _
                                  "yxjwcltbncxjjjjcxdtqsqzycdxxhgckbphffsspybgm" & _
                                  "xjbbyglbhlssmzmpjhsojnghdzcdklgjhsgqzhxqgkez" & _
                                  "zwymcscjnyetxadzpmdssmzjjqjyzcjjfwqjbdzbjgdn" & _
                                  "zcbwhgxhqkmwfbpbqdtjjzkqhylcgxfptyjyyzpsjlfc" & _
                                  "hmqshgmmxsxjpkdcmbbqbefsjwhwwgckpylqbgldlcct" & _
                                  "nmaeddksjngkcsgxlhzaybdbtsdkdylhgymylcxpycjn" & _
                                  "dqjwxqxfyyfjlejbzrwccqhqcsbzkymgplbmcrqcflnym" & _
                                  "yqmsqtrbcjthztqfrxchxmcjcjlxqgjmshzkbswxemdlc" & _
                                  "kfsydsglycjjssjnqbjctyhbftdcyjdgwyghqfrxwckqk" & _
                                  "xebpdjpxjqsrmebwgjlbjslyysmdxlclqkxlhtjrjjmbjh" & _
                                  "xhwywcbhtrxxglhjhfbmgykldyxzpplggpmtcbbajjzylj" & _
                                  "tyanjgbjflqgdzyqcaxbkclecjsznslyzhlxlzcghbxzhzn" & _
                                  "ytdsbcjkdlzayffydlabbgqszkggldndnyskjshdlxxbcgh" & _
                                  "xyggdjmmzngmmccgwzszxsjbznmlzdthcqydbdllscddnlk" & _
                                  "jyhjsycjlkohqasdhnhcsgaehdaashtcplcpqybsdmpjlpcjaq" & _
                                  "lcdhjjasprchngjnlhlyyqyhwzpnccgwwmzffjqqqqxxaclbh" & _
                                  "kdjxdgmmydjxzllsygxgkjrywzwyclzmcsjzldbndcfcxyhlsc" & _
                                  "hycjqppqagmnyxpfrkssbjlyxyjjglnscmhcwwmnzjjlhmhchs" & _
                                  "yppttxrycsxbyhcsmxjsxnbwgpxxtaybgajcxlypdccwqocwkcc" & _
                                  "sbnhcpdyznbcyytyckskybsqkkytqqxfcwchcwkelcqbsqyjqcc" & _
                                  "lmthsywhmktlkjlychwheqjhtjhppqpqscfymmcmgbmhglgsllysdl" & _
                                  "lljpchmjhwljcyhzjxhdxjlhxrswlwzjcbxmhzqxsdzpmgfcsglsdym" & _
                                  "jshxpjxomyqknmyblrthbcftpmgyxlchlhlzylxgsssscclsldclepbh" & _
                                  "shxyyfhbmgdfycnjqwlqhjjcywjztejjdhfblqxtqkwhdchqxagtlxljxm" & _
                                  "sljhdzkzjecxjcjnmbbjcsfywkbjzghysdcpqyrsljpclpwxsdwejbjcbcna" & _
                                  "ytmgmbapclyqbclzxcbnmsggfnzjjbzsfqyndxhpcqkzczwalsbccjxpozgwky" & _
                                  "bsgxfcfcdkhjbstlqfsgdslqwzkxtmhsbgzhjcrglyjbpmljsxlcjqqhzmjczydj" & _
                                  "wbmjklddpmjegxyhylxhlqyqhkycwcjmyhxnatjhyccxzpcqlbzwwwtwbqcmlbmy" & _
                                  "njcccxbbsnzzljpljxyztzlgcldcklyrzzgqtgjhhgjljaxfgfjzslcfdqzlclgjdjc" & _
                                  "snclljpjqdcclcjxmyzftsxgcgsbrzxjqqcczhgyjdj" & _
                                  "qqlzxjyldlbcyamcstylbdjbyregklzdzhldszchznwcz" & _
                                  "cllwjqjjjkdgjcolbbzppglghtgzcygezmycnqcycyhbh" & _
                                  "gxkamtxyxnbskyzzgjzlqjdfcjxdygjqjjpmgwgjjjpkjs" & _
                                  "bgbmmcjssclpqpdxcdyykypcjddyygywchjrtgcnyqldkl" & _
                                  "jczzgzccjgdyksgpzmdlcphnjafyzdjcnmwescsglbtzcg" & _
                                  "msdllyxqsxsbljsbbsgghfjlwpmzjnlyywdqshzxtyywhm" & _
                                  "cyhywdbxbtlmswyyfsbjcbdxxlhjhfpsxzqhfzmqcztqcx" & _
                                  "zxrdkdjhnnyzqqfnqdmmgnydxmjgdhcdycbffallztdltfkmxq" & _
                                  "zdngeqdbdczjdxbzgsqqddjcmbkxffxmkdmcsychzcmljdjynhp" & _
                                  "rsjmkmpcklgdbqtfzswtfgglyplljzhgjjgypzltcsmcnbtjbhfk" & _
                                  "dhbyzgkpbbymtdlsxsbnpdkleycjnycdykzddhqgsdzsctarlltkz" & _
                                  "lgecllkjljjaqnbdggghfjtzqjsecshalqfmmgjnlyjbbtmlycxdcjp" & _
                                  "ldlpcqdhsycbzsckbzmsljflhrbjsnbrgjhxpdgdjybzgdlgcsezgxlblg" & _
                                  "yxtwmabchecmwyjyzlljjshlgndjlslygkdzpzxjyyzlpcxszfgwyydlyhcl" & _
                                  "jscmbjhblyjlycblydpdqysxktbytdkdxjypcnrjmfdjgklccjbctbjddbblblcdqr" & _
                                  "ppxjcglzcshltoljnmdddlngkaqakgjgyhheznmshrphqqjchgmfprxcjgdychghly" & _
                                  "rzqlcngjnzsqdkqjymszswlcfqjqxgbggxmdjwlmcrnfkkfsyyljbmqammmycctbsh" & _
                                  "cptxxzzsmphfshmclmldjfyqxsdyjdjjzzhqpdszglssjbckbxyqzjsgpsxjzqznqtbd" & _
                                  "kwxjkhhgflbcsmdldgdzdblzkycqnncsybzbfglzzxswmsccmqnjqsbdqsjtxxmbldxc" & _
                                  "clzshzcxrqjgjylxzfjphymzqqydfqjjlcznzjcdgzygcdxmzysctlkphtxhtlbjxjlxs" & _
                                  "cdqccbbqjfqzfsltjbtkqbsxjjljchczdbzjdczjccprnlqcgpfczlclcxzdmxmphgsg" & _
                                  "zgszzqjxlwtjpfsyaslcjbtckwcwmytcsjjljcqlwzmalbxyfbpnlschtgjwejjxxgll" & _
                                  "jstgshjqlzfkcgnndszfdeqfhbsaqdgylbxmmygszldydjmjjrgbjgkgdhgkblgkbdm" & _
                                  "bylxwcxyttybkmrjjzxqjbhlmhmjjzmqasldcyxyqdlqcafywyxqhz"
            ' Left and Right take the first and last two digits of the code as text, which late
            ' binding turns into numbers: 5601 gives (56-56)*94+1 = position 1, and 5701 gives
            ' 1*94+1 = 95, so each leading pair steps 94 letters along the string.
            B = Mid(strPY, ((Microsoft.VisualBasic.Left(GBCode, 2) - 56) * 94) + Microsoft.VisualBasic.Right(GBCode, 2), 1)     '赋值
        End If
        Return B                                                                    '返回B的值
    End Function

    '语音播报
    Private Sub PlaySound(ByVal Money As String)
        ' The argument is replaced by tbSS.Text, so the spoken amount always comes from the text
        ' box, not the caller.
        Money = Me.tbSS.Text
        Dim Str As String         '定义一个字符串变量
        ' The unit rules below key on this full length including the decimal point and two
        ' decimals, so "xx.xx" (5) starts in tens and "xxxxxx.xx" (9) starts in hundred-thousands;
        ' lengths of 4 or less and 10 or more get no unit words.
        Dim nMoney As Integer = Me.tbSS.Text.Length     '定义一个金额字符串长度变量，并赋值
        ' Audio.Play returns at once and plays in the background, and a new Play stops the clip in
        ' progress, so every clip is followed by a Sleep long enough for it to finish.
        My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\总计.wav")
        Thread.Sleep(1800)
        ' VB lets the body change intCount, so the zero-skipping steps below jump past whole runs
        ' of digits.
        For intCount As Integer = 1 To Me.tbSS.Text.Length
            Str = Mid(Me.tbSS.Text, intCount, 1)
            '处理中间的零，四位数都为0或旁边有零

#Region "处理中间的零，四位数都为0或旁边有零"

            ' A "0" is kept silent when the amount is longer than 4 characters, at least 3
            ' characters remain, and the digits from here on up to just before the decimals are
            ' all zero; every other character is spoken through YYZH.
            If Str = "0" And nMoney > 4 And intCount <= nMoney - 3 AndAlso Val(Mid(Me.tbSS.Text, intCount, nMoney - 2 - intCount)) = 0 Then
            Else
                YYZH(Str)
                Thread.Sleep(350)
            End If
            ' A run of zeros is read once: "00" skips one more character, and the two checks after
            ' it can skip further; in "1005.00" the zero at position 2 is spoken, then intCount
            ' moves to 3, and "05." fails the next check.
            If (Str & Mid(Me.tbSS.Text, intCount + 1, 1)) = "00" Then
                intCount = intCount + 1
            End If
            If (Str & Mid(Me.tbSS.Text, intCount + 1, 2)) = "000" Then
                intCount = intCount + 2
            End If
            If (Str & Mid(Me.tbSS.Text, intCount + 1, 3)) = "0000" Then
                intCount = intCount + 3
            End If

#End Region

            ' Five characters means a two-digit integer part, so a non-zero first digit is
            ' followed by the tens word.
            If nMoney = 5 Then
                If intCount = 1 And Str <> "0" Then '判断左向右单位"拾"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\拾.wav")
                    Thread.Sleep(350)

                End If
            End If
            ' Each length block plays the unit for the current position only when the digit is
            ' non-zero, so zeros never get a unit word.
            If nMoney = 6 Then
                If intCount = 1 And Str <> "0" Then '判断左向右单位"百"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\佰.wav")
                    Thread.Sleep(350)
                End If
                If intCount = 2 And Str <> "0" Then '判断左向右单位"拾"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\拾.wav")
                    Thread.Sleep(350)
                End If
            End If
            If nMoney = 7 Then
                If intCount = 1 And Str <> "0" Then '判断左向右单位"仟"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\仟.wav")
                    Thread.Sleep(350)
                End If
                If intCount = 2 And Str <> "0" Then '判断左向右单位"百"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\佰.wav")
                    Thread.Sleep(350)
                End If

                If intCount = 3 And Str <> "0" Then '判断左向右单位"拾"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\拾.wav")
                    Thread.Sleep(350)
                End If
            End If
            If nMoney = 8 Then

                If intCount = 1 And Str <> "0" Then '判断左向右单位"万"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\万.wav")
                    Thread.Sleep(350)
                End If
                If intCount = 2 And Str <> "0" Then '判断左向右单位"仟"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\仟.wav")
                    Thread.Sleep(350)
                End If
                If intCount = 3 And Str <> "0" Then '判断左向右单位"百"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\佰.wav")
                    Thread.Sleep(350)
                End If
                If intCount = 4 And Str <> "0" Then '判断左向右单位"拾"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\拾.wav")
                    Thread.Sleep(350)
                End If

            End If
            ' For nine characters the first digit is tens of ten-thousands; when the second digit
            ' is zero the ten-thousand word is added here, because the intCount = 2 branch stays
            ' silent for a zero.
            If nMoney = 9 Then
                If intCount = 1 And Str <> "0" Then '判断左向右单位"拾"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\拾.wav")
                    Thread.Sleep(350)
                    If Mid(Me.tbSS.Text, 2, 1) = "0" Then
                        My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\万.wav")
                        Thread.Sleep(350)
                    End If
                End If
                If intCount = 2 And Str <> "0" Then '判断左向右单位"万"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\万.wav")
                    Thread.Sleep(350)

                End If
                If intCount = 3 And Str <> "0" Then '判断左向右单位"仟"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\仟.wav")
                    Thread.Sleep(350)

                End If
                If intCount = 4 And Str <> "0" Then '判断左向右单位"百"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\佰.wav")
                    Thread.Sleep(350)

                End If
                If intCount = 5 And Str <> "0" Then '判断左向右单位"拾"
                    My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\拾.wav")
                    Thread.Sleep(350)
                End If
            End If

            '判断结尾是否是零
            '判断倒数第四位是否全为零
            '判断倒数第六位是否为零
            '判断倒数第九位是否为零
            '判断倒数第十一位是否为零
            '处理结尾的零
            If Format(Double.Parse(Mid(Me.tbSS.Text, 2, nMoney)), "f") = 0 Then
                Exit For
            End If
            ' Stops when only zeros remain after the current digit: for "120.00", after "2" and
            ' the tens word at intCount 2, the last four characters "0.00" are zero, so the
            ' reading ends before the decimal point.
            If intCount = nMoney - 4 And Format(Double.Parse(Microsoft.VisualBasic.Right(Me.tbSS.Text, 4)), "f") = 0 Then   '处理 0002
                Exit For
            End If
            ' The same early stop for the last 5, 6, 7 and 8 characters, each checked only at the
            ' position just before that tail.
            If intCount = nMoney - 5 And Format(Double.Parse(Microsoft.VisualBasic.Right(Me.tbSS.Text, 5)), "f") = 0 Then
                Exit For
            End If
            If intCount = nMoney - 6 And Format(Double.Parse(Microsoft.VisualBasic.Right(Me.tbSS.Text, 6)), "f") = 0 Then
                Exit For
            End If

            If intCount = nMoney - 7 And Format(Double.Parse(Microsoft.VisualBasic.Right(Me.tbSS.Text, 7)), "f") = 0 Then
                Exit For
            End If
            If intCount = nMoney - 8 And Format(Double.Parse(Microsoft.VisualBasic.Right(Me.tbSS.Text, 8)), "f") = 0 Then
                Exit For
            End If
            ' A trailing zero in the last decimal place is not spoken: "12.50" ends after "5".
            If intCount = nMoney - 1 And Microsoft.VisualBasic.Right(Me.tbSS.Text, 1) = "0" Then
                Exit For
            End If
        Next
        ' Played once after the loop, whether it ended normally or through an Exit For.
        My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\元.wav")


    End Sub

    '语音转换
    Private Sub YYZH(ByVal Str As String)
        ' Each If is tested in turn, but a one-character string can equal only one of them, so at
        ' most one clip starts per call.
        If Str = "1" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\01.wav")
        End If
        If Str = "2" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\02.wav")
        End If
        If Str = "3" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\03.wav")
        End If
        If Str = "4" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\04.wav")
        End If
        If Str = "5" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\05.wav")
        End If
        If Str = "6" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\06.wav")
        End If
        If Str = "7" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\07.wav")
        End If
        If Str = "8" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\08.wav")
        End If
        If Str = "9" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\09.wav")
        End If
        If Str = "0" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\00.wav")
        End If
        If Str = "." Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\点.wav")
        End If
        If Str = "-" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\负.wav")
        End If
        If Str = "+" Then
            My.Computer.Audio.Play(Path.GetDirectoryName(Application.ExecutablePath) & "\Sounds\正.wav")
        End If

    End Sub

#Region "初始化窗体"

    ''' <summary>
    ''' The order matters: BindDg fills ds, which the total below reads, and Loads shows the next
    ''' ticket number before the rest of the form is filled.
    ''' </summary>
    Private Sub FrmHJSF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            BindDg()
            Loads()
            Me.dtPick.Value = Now
            Me.tbName.Text = DataBase.Name
            ' dv now holds tb_temp, and XMPick reads this same field.
            dv = db.RunSelectOle("select * from tb_temp")                    '获取temp表全部字段的信息
            If dv.Count > 0 Then                                             '如果存在一行或一行以上
                Dim count As Integer = dv.Count - 1                          '定义一个整数变量并赋表行总数减1的值
                ' The ticket number comes from the last row of the view, so it is valid only when
                ' every tb_temp row carries the same NO.
                Me.tbNo.Text = dv(count)("NO")                               '单据号等于表行总数减1的行的NO值
            End If
            If ds.Tables(0).Rows.Count > 0 Then
                ' An empty filter sums 单项累计 over every row of the bound temp table; Format "f"
                ' gives two decimals, for example 35.5 becomes "35.50", which is the shape
                ' PlaySound expects in tbSS.
                Dim hj As Double = ds.Tables(0).Compute("sum(单项累计)", "")
                Me.tbHJ.Text = Format(hj, "f")
                Me.tbSS.Text = Me.tbHJ.Text
            End If
            Me.tscFS.SelectedIndex = 0

            ' Each setting is read as row 0 of a tb_system lookup; a missing row or a failed
            ' comparison throws, the Catch shows the message, and every later step, including the
            ' grid columns and tsbYP, is skipped.
            Dim dvDJ As DataView = db.RunSelectOle("select 内容 from tb_system where 项目='录入单价'")             '查询录入单价设置
            ' 内容 = 1 means on; any other value leaves the box unchecked.
            If dvDJ(0)("内容") = 1 Then
                chkJG.Checked = True
            Else
                chkJG.Checked = False
            End If

            Dim dvYY As DataView = db.RunSelectOle("select 内容 from tb_system where 项目='语音播报'")             '查询语音播报设置
            If dvYY(0)("内容") = 1 Then
                chkYY.Checked = True
            Else
                chkYY.Checked = False
            End If

            Dim dvtemp As DataView = db.RunSelectOle("select 内容 from tb_system where 项目='处方导入'")             '查询处方导入设置
            If dvtemp(0)("内容") = 1 Then
                chkCF.Checked = True
            Else
                chkCF.Checked = False
            End If

            Dim dvMX As DataView = db.RunSelectOle("select 内容 from tb_system where 项目='打印明细'")             '查询打印明细设置
            If dvMX(0)("内容") = 1 Then
                chkMX.Checked = True
                blnMX = True
            Else
                chkMX.Checked = False
                blnMX = False
            End If

            ' Runs only when the temp table has rows, and replaces the plain bound columns with
            ' drop-downs that show the text for the stored ID.
            If Me.dgvInfo.Rows.Count > 0 Then
                Me.dgvInfo.Columns.Remove("项目种类")
                ' This local ds hides the field of the same name, so the form's ds still holds
                ' tb_temp.
                Dim ds As DataSet
                Dim cbcol As New DataGridViewComboBoxColumn()
                ds = db.RunSelect("select * from tb_xmzl")
                ' DisplayIndex 0 and 1 put the two replacement columns first, although Add appends
                ' them at the end of the column collection.
                cbcol.DisplayIndex = 0
                cbcol.HeaderText = "项目种类"
                cbcol.DisplayMember = "zl"
                cbcol.ValueMember = "ID"
                ' Binding to the same DataPropertyName keeps the grid writing IDs into the
                ' original tb_temp column.
                cbcol.DataPropertyName = "项目种类"
                cbcol.DataSource = ds.Tables(0)
                Me.dgvInfo.Columns.Add(cbcol)

                Me.dgvInfo.Columns.Remove("项目类型")
                Dim ds1 As DataSet
                Dim cbcol1 As New DataGridViewComboBoxColumn()
                ds1 = db.RunSelect("select * from tb_yplx")
                cbcol1.DisplayIndex = 1
                cbcol1.HeaderText = "项目类型"
                cbcol1.DisplayMember = "lx"
                cbcol1.ValueMember = "ID"
                cbcol1.DataPropertyName = "项目类型"
                cbcol1.DataSource = ds1.Tables(0)
                Me.dgvInfo.Columns.Add(cbcol1)
            End If

            Me.lblSum.Text = Me.tbHJ.Text
            ' Matches the patient pinyin box to the tool-strip name box.
            Me.tbBRPY.Size = Me.tsbName.Size
            Me.tscFS.SelectedIndex = 0
            Me.tsbYP.Checked = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
#End Region

    '把中间表tb_temp的收费明细绑定到dgvInfo
    Private Sub BindDg()
        ' A fresh DataSet on each call, so Tables(0) is always the tb_temp result just filled and
        ' never one left from an earlier load.
        ds = New DataSet
        OleAda.SelectCommand = New OleDb.OleDbCommand("select * from tb_temp", OleCon)
        OleAda.Fill(ds)
        Me.dgvInfo.DataSource = ds.Tables(0)
    End Sub

    '显示下一张票据号：收费表中最大票据号加1
    Private Sub Loads()
        ' MAX returns one row even when tb_sf is empty, with DBNull as its value, and in that case
        ' numbering starts at 1.
        Dim dvNo As DataView = db.RunSelectOle("select max(票据号) as 票据号 from tb_sf")
        If dvNo(0)("票据号") Is DBNull.Value Then
            Me.lblNo.Text = "1"
        Else
            ' Late binding adds 1 to the stored maximum and shows the result as text.
            Me.lblNo.Text = dvNo(0)("票据号") + 1
        End If
    End Sub

    '清空项目录入框
    Private Sub Clear()
        ' Empties every item-entry box in a single pass, then tbNm, and returns focus to the item
        ' pinyin box for the next entry.
        For Each tb As TextBox In New TextBox() {tbID, tbZL, tbLX, tbXMPY, tbGG, tbUnit, tbPH, tbJJ, tbPrice, tbSum, tbDQKC, txtYXQ}
            tb.Text = ""
        Next
        tbNm.Text = ""
        tbXMPY.Focus()
    End Sub

    '收费后清空病人和医生
    Private Sub HY()
        ' Clears the patient and doctor fields and puts focus back on the patient pinyin box so
        ' the next bill can start.
        tbBRID.Text = ""
        tbBRPY.Text = ""
        tbDoctor.Text = ""
        tbKS.Text = ""
        tbBRPY.Focus()
    End Sub

    '拼音码框回车打开病人、医生、项目列表
    Private Sub tbPY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbBRPY.KeyPress, tbDoctor.KeyPress, tbXMPY.KeyPress
        ' The button handlers are called with Nothing for sender and e, so they must not read
        ' either argument.
        If e.KeyChar = ChrW(Keys.Enter) Then
            If sender Is tbBRPY Then tsbBR_Click(Nothing, Nothing)
            If sender Is tbDoctor Then btnYS_Click(Nothing, Nothing)
            If sender Is tbXMPY Then btnXM_Click(Nothing, Nothing)
        End If
    End Sub

    '选中项目：药品取自tb_kc，检查项目取自tb_yp
    Private Sub dgdGoodXM_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgdGoodXM.CellDoubleClick
        ' A double-click has already moved CurrentCell to the clicked row, so its index can be
        ' used directly.
        XMPick(dgdGoodXM.CurrentCell.RowIndex)
    End Sub
    Private Sub dgdGoodXM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgdGoodXM.KeyPress
        ' The row is taken from EnterRow, which dgdGood_KeyDown saved before the grid handled
        ' Enter.
        If e.KeyChar = ChrW(Keys.Enter) Then XMPick(EnterRow)
    End Sub
    ''' <summary>
    ''' The grid row number is used as an index into dv, so the list must show dv's rows in dv's
    ''' order; out-of-range numbers, such as -1, return without changes.
    ''' </summary>
    Private Sub XMPick(ByVal i As Integer)
        Try
            If i < 0 Or i >= dv.Count Then Exit Sub
            Clear()
            ' tsbYP.Checked decides which column names are read, so dv must hold rows with the
            ' matching schema, or the lookup throws and the Catch shows the error.
            If tsbYP.Checked Then
                tbID.Text = dv(i)("药品编码").ToString
                tbXMPY.Text = dv(i)("药品名称").ToString
                tbPH.Text = dv(i)("批号").ToString
                tbJJ.Text = dv(i)("进价").ToString
                tbDQKC.Text = dv(i)("库存数量").ToString
                ' The "d" format gives the short date, and a DBNull value formats as an empty
                ' string.
                txtYXQ.Text = String.Format("{0:d}", dv(i)("有效期"))
            Else
                tbID.Text = dv(i)("编号").ToString
                tbXMPY.Text = dv(i)("项目名称").ToString
            End If
            tbZL.Text = dv(i)("项目种类").ToString
            tbLX.Text = dv(i)("项目类型").ToString
            tbGG.Text = dv(i)("规格").ToString
            tbUnit.Text = dv(i)("单位").ToString
            tbPrice.Text = dv(i)("售价").ToString
            ' Hides the pick list and moves focus to tbNm once the fields are filled.
            dgdGoodXM.Visible = False
            tbNm.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '回车选取：记下按键时所在行（表格随后会移到下一行）
    Private EnterRow As Integer
    ''' <summary>
    ''' KeyDown fires before the grid acts on Enter, so the current row here is still the one the
    ''' user chose.
    ''' </summary>
    Private Sub dgdGood_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdgoodBR.KeyDown, dgdGoodYS.KeyDown, dgdGoodXM.KeyDown
        If e.KeyCode = Keys.Enter Then EnterRow = CType(sender, DataGridView).CurrentCell.RowIndex
    End Sub

    '快捷键：按钮上标出的F2、F6、F9、F10、F12
    Private Sub FrmHJSF_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' A child control's keys reach this handler only while the form's KeyPreview is on;
        ' PerformClick runs the same handlers a mouse click would.
        Select Case e.KeyCode
            Case Keys.F2 : tsbYP.PerformClick()
            Case Keys.F6 : tsbJY.PerformClick()
            Case Keys.F9 : tbnSave.PerformClick()
            Case Keys.F10 : tbnReturn.PerformClick()
            Case Keys.F12 : tbnClose.PerformClick()
        End Select
    End Sub

End Class  '******类结束******
