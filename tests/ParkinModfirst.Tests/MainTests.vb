Imports System.Reflection
Imports ParkinModfirst

Public Class MainTests
    ' The save (CONF_perfil_closed, which Guardar calls before its message) and the load of a new Main.
    <Fact>
    Public Sub LaConfiguracionGuardadaSeCargaEnUnNuevoMain()
        Dim carpeta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Settings")
        If Directory.Exists(carpeta) Then Directory.Delete(carpeta, True)
        Dim primera As New Main
        primera.Show()
        primera.txtname.Text = "parking uno"
        primera.TxtRif.Text = "j-1"
        primera.TXp2.Text = "Linea 1" & vbLf & "Linea 2"
        primera.cmbSizePaper.Text = "57mm"
        Assert.True(CBool(GetType(Main).GetMethod("CONF_perfil_closed", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(primera, Nothing)))
        Assert.True(enlaces.AddCounter(41))
        primera.Close()

        Dim segunda As New Main
        segunda.Show()
        Assert.Equal("PARKING UNO", segunda.txtname.Text)
        Assert.Equal("Linea 1" & vbCrLf & "Linea 2", segunda.TXp2.Text)
        Assert.Equal("41", segunda.lblingresos.Text)
        Assert.Equal("PARKING UNO", enlaces.Nameparking)
        Assert.Equal("J-1", enlaces.RifParking)
        Assert.Equal(CByte(1), enlaces.TipoTicket)
        Assert.True(segunda.cmcal1.Items.Contains("Módulo de Salida"))
        segunda.Close()
    End Sub
End Class
