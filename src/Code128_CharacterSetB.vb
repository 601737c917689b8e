Public Class Code128_CharacterSetB
    ' Widths of bar, space, bar, space, bar, space (and a last bar for Stop), in modules, of the
    ' Code 128 symbols 0 to 106: 104 is Start B and 106 is Stop. In code set B a character's
    ' value is its ASCII code less 32.
    Private Shared ReadOnly Patrones() As String = {
        "212222", "222122", "222221", "121223", "121322", "131222", "122213", "122312", "132212", "221213",
        "221312", "231212", "112232", "122132", "122231", "113222", "123122", "123221", "223211", "221132",
        "221231", "213212", "223112", "312131", "311222", "321122", "321221", "312212", "322112", "322211",
        "212123", "212321", "232121", "111323", "131123", "131321", "112313", "132113", "132311", "211313",
        "231113", "231311", "112133", "112331", "132131", "113123", "113321", "133121", "313121", "211331",
        "231131", "213113", "213311", "213131", "311123", "311321", "331121", "312113", "312311", "332111",
        "314111", "221411", "431111", "111224", "111422", "121124", "121421", "141122", "141221", "112214",
        "112412", "122114", "122411", "142112", "142211", "241211", "221114", "413111", "241112", "134111",
        "111242", "121142", "121241", "114212", "124112", "124211", "411212", "421112", "421211", "212141",
        "214121", "412121", "111143", "111341", "131141", "114113", "114311", "411113", "411311", "113141",
        "114131", "311141", "411131", "211412", "211214", "211232", "2331112"}

    ' Draws Start B, one symbol a character, the modulo-103 check symbol and Stop, one pixel a
    ' module, black bars on white; QuietZone adds ten white modules on each side.
    Public Function Generate(Text As String, QuietZone As Boolean) As Image
        Dim anchos As String = Patrones(104)
        Dim suma As Integer = 104
        For i As Integer = 1 To Len(Text)
            Dim valor As Integer = AscW(Mid(Text, i, 1)) - 32
            anchos &= Patrones(valor)
            suma += valor * i
        Next
        anchos &= Patrones(suma Mod 103) & Patrones(106)
        Dim margen As Integer = If(QuietZone, 10, 0)
        Dim x As Integer = margen
        For Each ancho As Char In anchos
            x += CInt(Val(ancho))
        Next
        Dim B_img As New Bitmap(x + margen, 50)
        Using g As Graphics = Graphics.FromImage(B_img)
            g.Clear(Color.White)
            x = margen
            For i As Integer = 0 To anchos.Length - 1
                ' Even places are bars, odd places are spaces.
                If i Mod 2 = 0 Then g.FillRectangle(Brushes.Black, x, 0, CInt(Val(anchos(i))), B_img.Height)
                x += CInt(Val(anchos(i)))
            Next
        End Using
        Return B_img
    End Function
End Class
