Imports ParkinModfirst

Public Class Code128Tests
    ' "Ab1": Start B, A (33), b (66), 1 (17), check (104 + 33 + 2 * 66 + 3 * 17) Mod 103 = 11, Stop.
    <Fact>
    Public Sub GeneraLosSimbolosYElDeControl()
        Dim imagen As New Bitmap(New Code128_CharacterSetB().Generate("Ab1", True))
        Dim anchos As String = ""
        Dim x As Integer = 10
        Dim tono As Integer = imagen.GetPixel(x, 0).ToArgb
        Dim ancho As Integer = 0
        ' Scanning row 0 from column 10 to Width - 11 leaves out both ten-module quiet zones; each
        ' change of colour closes a run, so anchos collects the module widths in drawing order.
        For x = 10 To imagen.Width - 11
            If imagen.GetPixel(x, 0).ToArgb <> tono Then
                anchos &= ancho
                tono = imagen.GetPixel(x, 0).ToArgb
                ancho = 0
            End If
            ancho += 1
        Next
        ' The Stop symbol's last bar ends at the edge of the scan with no colour change after it,
        ' so its width is added here.
        anchos &= ancho
        Assert.Equal("211214" & "111323" & "121421" & "123221" & "231212" & "2331112", anchos)
        Assert.Equal(Color.Black.ToArgb, imagen.GetPixel(10, 0).ToArgb)
        Assert.Equal(Color.White.ToArgb, imagen.GetPixel(9, 0).ToArgb)
        Assert.Equal(Color.White.ToArgb, imagen.GetPixel(imagen.Width - 10, 0).ToArgb)
    End Sub
End Class
