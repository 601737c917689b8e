Imports ParkinModfirst

Public Class IniciarLoTests
    ' Main is the program's main form; IniciarLo reads its ticket format and text.
    <Fact>
    Public Sub EmitirTicketGuardaElSiguienteNumeroEImprime()
        Dim principal As Main = ParkinModfirst.My.MyProject.Forms.Main
        principal.Show()
        principal.TXp2.Text = "Gracias" & vbCrLf & "Vuelva pronto"
        Directory.CreateDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Settings"))
        Assert.True(enlaces.AddCounter(6))
        Dim pdfs As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Directory.CreateDirectory(pdfs)
        Dim antes As Integer = Directory.GetFiles(pdfs, "*.pdf").Length

        Dim ingreso As New IniciarLo
        ingreso.Show()
        ingreso.btnticket.PerformClick()
        Assert.Equal(7, enlaces.GetCountern())
        Assert.Equal("7", ingreso.lbllahora.Text)
        Dim espera As Date = Now.AddSeconds(60)
        Do While Directory.GetFiles(pdfs, "*.pdf").Length = antes AndAlso Now < espera
            Threading.Thread.Sleep(500)
        Loop
        Assert.Equal(antes + 1, Directory.GetFiles(pdfs, "*.pdf").Length)
        ingreso.Close()
        principal.Close()
    End Sub

    <Fact>
    Public Sub ElContadorPasaDe9999A1()
        enlaces.Rlocal = AppDomain.CurrentDomain.BaseDirectory & "\"
        Directory.CreateDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Settings"))
        Assert.True(enlaces.AddCounter(9999))
        Assert.Equal(1, enlaces.GetCountern())
    End Sub
End Class
