''' <summary>
''' 金额转换为中文大写（财务写法），如 123.45 为 壹佰贰拾叁元肆角伍分，100 为 壹佰元整，
''' 1005.05 为 壹仟零伍元零伍分，0.5 为 伍角。
''' </summary>
Public Module conversion
    Public Function ConvertToCapsString(ByVal money As Decimal) As String
        Const Digits As String = "零壹贰叁肆伍陆柒捌玖"
        ' Amounts are written from whole fen, the sign added at the end; 0.005 rounds away from
        ' zero to 1 fen.
        Dim fen As Long = CLng(Math.Round(Math.Abs(money) * 100, MidpointRounding.AwayFromZero))
        Dim yuan As String = (fen \ 100).ToString
        Dim jiao As Integer = CInt((fen \ 10) Mod 10), f As Integer = CInt(fen Mod 10)
        Dim s As String = ""
        Dim zero As Boolean = False                                                 '有未写出的零
        For i As Integer = 0 To yuan.Length - 1
            Dim pos As Integer = yuan.Length - 1 - i                                '从个位数起的位数
            Dim d As Integer = Val(yuan(i))
            If d = 0 Then
                zero = True
            Else
                ' A run of zeros gives one 零, and only between written digits.
                If zero And s <> "" Then s &= "零"
                zero = False
                s &= Digits(d) & New String() {"", "拾", "佰", "仟"}(pos Mod 4)
            End If
            '万、亿：本节四位不全为零时写出
            If pos > 0 And pos Mod 4 = 0 And Val(Mid(yuan, Math.Max(1, i - 2), Math.Min(4, i + 1))) <> 0 Then
                s &= If(pos Mod 8 = 0, "亿", "万")
                zero = False
            End If
        Next
        If s <> "" Then s &= "元"
        If jiao = 0 And f = 0 Then
            s = If(s = "", "零元", s) & "整"
        Else
            If jiao <> 0 Then s &= Digits(jiao) & "角" Else If s <> "" Then s &= "零"
            If f <> 0 Then s &= Digits(f) & "分"
        End If
        Return If(money < 0, "负", "") & s
    End Function
End Module
