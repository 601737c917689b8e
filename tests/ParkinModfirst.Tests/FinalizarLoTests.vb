Imports ParkinModfirst

Public Class FinalizarLoTests
    <Fact>
    Public Sub UnTicketLeidoMuestraSuNumeroFechaYHora()
        enlaces.Nameparking = "PARKING UNO"
        Dim salida As New FinalizarLo
        salida.Show()
        Assert.Equal("PARKING UNO", salida.lblname.Text)
        Assert.Equal(Format(Now, "dd/MM/yyyy"), salida.lblhoy.Text)
        ' This code carries date 25122024, time 143005 and number 0042 followed by a 0, 19
        ' characters in all.
        salida.Preparaloticket("2512202414300500420")
        Assert.Equal("Ticket Número: 0042", salida.lblreferencia.Text)
        Assert.Equal("Ingreso: 25/12/2024 14:30:05", salida.lbldetalle.Text)
        ' An 18-character code leaves the labels unchanged, so the number still reads 0042.
        salida.Preparaloticket("251220241430050043")
        Assert.Equal("Ticket Número: 0042", salida.lblreferencia.Text)
        salida.Close()
    End Sub
End Class
