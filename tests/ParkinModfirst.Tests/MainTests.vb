Imports ParkinModfirst

Public Class MainTests
    ' "Guardar" stores the options and they take effect at once; a new Main loads them and opens the
    ' stored module with the stored paper size already set.
    <Fact>
    Public Sub LaConfiguracionGuardadaSeCargaEnUnNuevoMain()
        Dim carpeta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Settings")
        If Directory.Exists(carpeta) Then Directory.Delete(carpeta, True)
        Dim primera As New Main
        primera.Show()
        primera.ToolStripButton1.PerformClick()
        primera.txtname.Text = "parking uno"
        ' The name and RIF are typed in lower case; the asserts below expect them stored
        ' upper-cased.
        primera.TxtRif.Text = "j-1"
        primera.TXp2.Text = "Linea 1" & vbLf & "Linea 2"
        primera.cmbSizePaper.Text = "57mm"
        primera.cmcal1.Text = "Módulo de Ingreso"
        Dim mensaje As String = ""
        ' Saving opens a modal dialog that would block PerformClick, so its watcher must be
        ' started first.
        AlAbrirseUnDialogo(Sub(dialogo) mensaje = dialogo.Text)
        primera.tlsave.PerformClick()
        Assert.Equal("Opciones de Cobro", mensaje)
        Assert.Equal("J-1", enlaces.RifParking)
        Assert.Equal(CByte(1), enlaces.TipoTicket)
        Assert.True(enlaces.AddCounter(41))
        primera.Close()

        ' Resetting TipoTicket to 0 means the 1 seen when the module opens can only come from the
        ' second Main loading the saved options before it shows the module.
        enlaces.TipoTicket = 0
        Dim modulo As Form = Nothing
        Dim tipoAlAbrir As Integer = -1
        AlAbrirseUnDialogo(Sub(dialogo)
                               modulo = dialogo
                               tipoAlAbrir = enlaces.TipoTicket
                           End Sub)
        Dim segunda As New Main
        segunda.Show()
        Assert.IsType(Of IniciarLo)(modulo)
        Assert.Equal(1, tipoAlAbrir)
        Assert.Equal("PARKING UNO", segunda.txtname.Text)
        ' The vbLf typed earlier comes back as vbCrLf once saved and loaded.
        Assert.Equal("Linea 1" & vbCrLf & "Linea 2", segunda.TXp2.Text)
        ' The 41 stored through AddCounter before the first Main closed shows up here.
        Assert.Equal("41", segunda.lblingresos.Text)
        Assert.Equal("PARKING UNO", enlaces.Nameparking)
        Assert.True(segunda.cmcal1.Items.Contains("Módulo de Salida"))
        segunda.Close()
    End Sub

    ' Hands the next modal window (a message or a module) to revisar, then closes it.
    Friend Shared Sub AlAbrirseUnDialogo(revisar As Action(Of Form))
        ' A Windows Forms timer ticks on the UI thread, so it keeps running inside the modal
        ' dialog's message loop and checks every 100 ms until a modal form is open, then stops.
        Dim reloj As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   For Each abierto As Form In Application.OpenForms
                                       If abierto.Modal Then
                                           reloj.Stop()
                                           revisar(abierto)
                                           abierto.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        reloj.Start()
    End Sub
End Class
