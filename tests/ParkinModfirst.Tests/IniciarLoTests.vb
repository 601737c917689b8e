Imports System.Drawing.Printing
Imports System.Reflection
Imports ParkinModfirst

Public Class IniciarLoTests
    ' Main is the program's main form; IniciarLo reads its ticket format and text.
    <Fact>
    Public Sub EmitirTicketGuardaElSiguienteNumeroEImprime()
        ' With no saved options Main opens no module when it loads.
        Dim carpeta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Settings")
        If Directory.Exists(carpeta) Then Directory.Delete(carpeta, True)
        Dim principal As Main = ParkinModfirst.My.MyProject.Forms.Main
        principal.Show()
        principal.TXp2.Text = "Gracias" & vbCrLf & "Vuelva pronto"
        ' Settings is recreated only after Main has loaded, so Main still finds no options while
        ' AddCounter(6) can store the value the click raises to 7.
        Directory.CreateDirectory(carpeta)
        Assert.True(enlaces.AddCounter(6))
        ' The click's ticket is expected as one new PDF file under HOME/PDF; counting the files
        ' first separates it from earlier ones.
        Dim pdfs As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Directory.CreateDirectory(pdfs)
        Dim antes As Integer = Directory.GetFiles(pdfs, "*.pdf").Length

        Dim ingreso As New IniciarLo
        ingreso.Show()
        ingreso.btnticket.PerformClick()
        Assert.Equal(7, enlaces.GetCounter())
        Assert.Equal("7", ingreso.lblultimoingreso.Text)
        ' The file can appear after the click returns, so the test polls every half second for up
        ' to 60 seconds before asserting.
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
        ' Storing 9999 must read back as 1, so the four-digit ticket number starts over rather
        ' than reaching 10000.
        Assert.True(enlaces.AddCounter(9999))
        Assert.Equal(1, enlaces.GetCounter())
    End Sub

    ' With Settings\logo.jpg the ticket (TicketInn, which ReciboInn prints) starts its text below the
    ' 130-pixel logo.
    <Fact>
    Public Sub ElTextoDelTicketVaDebajoDelLogo()
        enlaces.Rlocal = AppDomain.CurrentDomain.BaseDirectory & "\"
        enlaces.TipoTicket = 0
        enlaces.Nameparking = "PARKING UNO"
        Directory.CreateDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Settings"))
        ' Under Mono FileExists follows MONO_IOMAP and Image.FromFile doesn't (README): the logo goes under both names.
        Dim logos() As String = {enlaces.Rlocal & "Settings\logo.jpg", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Settings", "logo.jpg")}
        ' A plain silver square (red 192) is easy to tell apart from both the white page and dark
        ' text.
        Using gris As New Bitmap(130, 130)
            Graphics.FromImage(gris).Clear(Color.Silver)
            For Each logo As String In logos
                gris.Save(logo, Imaging.ImageFormat.Jpeg)
            Next
        End Using
        ' DetalleTicket and TicketInn are private shared members reached by reflection; the record
        ' uses the field layout IniciarLo sends, and the page is a 300 by 500 bitmap, so no
        ' printer is involved.
        Dim datos = CType(GetType(enlaces).GetField("DetalleTicket", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Text.StringBuilder)
        datos.Length = 0
        datos.Append("25/12/2024||14:30:05||0042||0||2512202414300500420||Gracias")
        Dim hoja As New Bitmap(300, 500)
        Dim lienzo As Graphics = Graphics.FromImage(hoja)
        lienzo.Clear(Color.White)
        Dim pagina As New Rectangle(0, 0, 300, 500)
        GetType(enlaces).GetMethod("TicketInn", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {Nothing, New PrintPageEventArgs(lienzo, pagina, pagina, Nothing)})
        ' The logos are removed before any assert, so a failure leaves no logo behind for later
        ' tests.
        For Each logo As String In logos
            File.Delete(logo)
        Next
        Assert.InRange(hoja.GetPixel(140, 65).R, 150, 230)
        Dim primeraConTexto As Integer = -1
        ' The first row with a pixel whose red is under 100 is taken as the first line of text;
        ' the silver logo never counts, and that row must fall below the 130-pixel logo.
        For y As Integer = 0 To hoja.Height - 1
            For x As Integer = 0 To hoja.Width - 1
                If primeraConTexto = -1 AndAlso hoja.GetPixel(x, y).R < 100 Then primeraConTexto = y
            Next
        Next
        Assert.InRange(primeraConTexto, 140, 200)
    End Sub
End Class
