Public Class IniciarLo

    Private Sub IniciarLo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Ingreso de estacionamiento " & enlaces.localVert
        lblname.Text = enlaces.Nameparking
        lblultimoingreso.Text = enlaces.GetCounter
    End Sub
    Private Sub btnticket_Click(sender As Object, e As EventArgs) Handles btnticket.Click
        Dim numero As Integer = enlaces.GetCounter + 1
        If enlaces.AddCounter(numero) = False Then
            MsgBox("No se pudo almacenar el número de ingreso", MsgBoxStyle.Exclamation, "Verifique parametros")
            Exit Sub
        End If
        Dim entrada As Date = Now
        ' The ticket format gives the date and time; "nnnn" becomes the number and "A" the affiliate
        ' flag, 0, since nothing marks an affiliate.
        Dim codigo As String = Replace(Replace(entrada.ToString(Main.txtformattick.Text), "nnnn", Format(numero, "0000")), "A", "0")
        ' Fields read by TicketInn: date, time, number, affiliate flag, code and the ticket text
        ' with each line break written as "|&&&|".
        enlaces.ReciboInn(enlaces.NamePrinter, Format(entrada, "dd/MM/yyyy") & "||" & Format(entrada, "HH:mm:ss") & "||" &
                          Format(numero, "0000") & "||0||" & codigo & "||" & Replace(Replace(Main.TXp2.Text, vbCrLf, "|&&&|"), vbLf, "|&&&|"))
        lblultimoingreso.Text = numero
    End Sub
End Class
