''' <summary>
''' Settings form for a parking control program. On load, it reads an eight-line profile file from a
''' Settings folder beside the executable into its controls. It then copies the name, printer, tax
''' ID and ticket size into shared fields on enlaces, and opens the entry or exit dialog chosen in
''' cmcal1. An edit button unlocks the settings group, and saving writes the controls back to the
''' file, reloads it and refreshes those shared fields. Both file routines build their path from
''' enlaces.Rlocal, so it must be set before either runs.
''' </summary>
Public Class Main
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Control de estacionamiento " & enlaces.localVert
        cmcal1.Items.Clear()
        cmcal1.Items.Add("No Determinado")
        cmcal1.Items.Add("Módulo de Ingreso")
        cmcal1.Items.Add("Módulo de Salida")
        cmbSizePaper.Items.Clear()
        cmbSizePaper.Items.Add("80mm")
        cmbSizePaper.Items.Add("57mm")
        enlaces.Rlocal = My.Application.Info.DirectoryPath
        ' The trailing backslash lets later code append "Settings\" directly, e.g. "C:\App"
        ' becomes "C:\App\Settings\".
        If Strings.Right(enlaces.Rlocal, 1) <> "\" Then enlaces.Rlocal += "\"
        ' The controls must be filled from the file before the shared fields are copied from them.
        ' If the file is missing, the controls keep their designer values.
        CONF_Perfil_Open()
        lblingresos.Text = enlaces.GetCounter
        enlaces.Nameparking = txtname.Text
        enlaces.NamePrinter = txtimpresorafact.Text
        enlaces.RifParking = TxtRif.Text
        ' A size of 57mm gives 1, and any other text, including an empty one, gives 0.
        If cmbSizePaper.Text = "57mm" Then
            enlaces.TipoTicket = 1 'Ticket pequeño
        Else
            enlaces.TipoTicket = 0 'Ticket normal
        End If

        ' The saved module choice opens its dialog at startup. "No Determinado" or an empty choice
        ' opens nothing.
        If cmcal1.Text = "Módulo de Ingreso" Then
            IniciarLo.ShowDialog()
        ElseIf cmcal1.Text = "Módulo de Salida" Then
            FinalizarLo.ShowDialog()
        End If
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        If cmcal1.Text = "Módulo de Ingreso" Then
            IniciarLo.ShowDialog()
        ElseIf cmcal1.Text = "Módulo de Salida" Then
            FinalizarLo.ShowDialog()
        Else

        End If
    End Sub
    Private Sub tlcancel_Click(sender As Object, e As EventArgs) Handles tlcancel.Click
        gp2.Enabled = False
        tlcancel.Enabled = False
        tlsave.Enabled = False
    End Sub
    Private Sub tlsave_Click(sender As Object, e As EventArgs) Handles tlsave.Click
        ' On failure it exits early and leaves the group editable, so the user can correct the
        ' values and retry.
        If CONF_Perfil_Save() = True Then
            MsgBox("¡Configuración almacenada satisfactoriamente!", MsgBoxStyle.Information, "Opciones de Cobro")
        Else
            MsgBox("Ha ocurrido un error al intentar almacenar los cambios", MsgBoxStyle.Exclamation, "Verifique parametros")
            Exit Sub
        End If
        gp2.Enabled = False
        tlcancel.Enabled = False
        tlsave.Enabled = False
        ' Reading the file back shows the uppercased name and tax ID exactly as they were stored.
        CONF_Perfil_Open()
        enlaces.Nameparking = txtname.Text
        enlaces.NamePrinter = txtimpresorafact.Text
        enlaces.RifParking = TxtRif.Text
        enlaces.TipoTicket = If(cmbSizePaper.Text = "57mm", 1, 0)
    End Sub
    Private Function CONF_Perfil_Save() As Boolean
        Dim strFileName As String = enlaces.Rlocal + "Settings\OgbProf_.dat"
        If My.Computer.FileSystem.DirectoryExists(enlaces.Rlocal + "Settings\") = False Then
            My.Computer.FileSystem.CreateDirectory(enlaces.Rlocal + "Settings\")
        End If
        Try
            ' File number 1 is used by both routines. Output mode replaces any previous contents.
            FileOpen(1, strFileName, OpenMode.Output)
            ' Every line starts with "Ü", which the loader strips with Mid(…, 2).
            PrintLine(1, "Ü" & cmcal1.Text)
            ' The multiline ticket text is stored on one line with each line break (vbCrLf, or the
            ' lone vbLf that a typed line ends with under Mono) written as "/&&&/". It is reversed on load.
            PrintLine(1, "Ü" & Replace(Replace(TXp2.Text, vbCrLf, "/&&&/"), vbLf, "/&&&/"))
            PrintLine(1, "Ü" & txtformattick.Text)
            PrintLine(1, "Ü" & txtimpresorafact.Text)
            PrintLine(1, "Ü" & txtname.Text.ToUpper)
            PrintLine(1, "Ü" & TxtRif.Text.ToUpper)
            PrintLine(1, "Ü" & cmbSizePaper.Text)
            ' The eighth line carries only the marker and is read into myFile(7) but never used.
            PrintLine(1, "Ü")
            FileClose(1)
            Return True
        Catch ex As Exception
            FileClose(1)
            Return False
        End Try
    End Function
    Private Function CONF_Perfil_Open() As Boolean
        Dim strFileName As String = enlaces.Rlocal + "Settings\OgbProf_.dat"
        Dim myFile() As String, i As Integer
        If My.Computer.FileSystem.FileExists(strFileName) = False Then Return False
        ' Eight slots match the eight lines CONF_Perfil_Save writes. A file with more lines
        ' throws here, and the load returns False.
        ReDim myFile(7)
        Try
            FileOpen(1, strFileName, OpenMode.Input)
            Do While Not EOF(1)
                ' Mid from position 2 drops the marker, e.g. "Ü80mm" becomes "80mm". An empty line
                ' yields an empty string.
                myFile(i) = Mid(LineInput(1), 2)
                i = i + 1
            Loop
            cmcal1.Text = myFile(0)
            ' Turning "/&&&/" back into vbCrLf restores the ticket text's line breaks, e.g.
            ' "A/&&&/B" becomes two lines.
            TXp2.Text = Replace(myFile(1), "/&&&/", vbCrLf)
            txtformattick.Text = myFile(2)
            txtimpresorafact.Text = myFile(3)
            txtname.Text = myFile(4)
            TxtRif.Text = myFile(5)
            cmbSizePaper.Text = myFile(6)
            FileClose(1)
            Return True
        Catch ex As Exception
            FileClose(1)
            Return False
        End Try
    End Function
    'SELECCIONAR IMPRESORA
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        PRT1.UseEXDialog = True
        PRT1.AllowCurrentPage = False
        PRT1.AllowSomePages = False
        PRT1.ShowHelp = False
        PRT1.AllowPrintToFile = False

        ' Only an OK result changes the printer name. It is persisted later when the settings are
        ' saved.
        If PRT1.ShowDialog() = DialogResult.OK Then
            txtimpresorafact.Text = PRT1.PrinterSettings.PrinterName
            PRT1.Reset()
        Else
            PRT1.Dispose()
        End If
    End Sub

    Private Sub PictureBox3_MouseHover(sender As Object, e As EventArgs) Handles PictureBox3.MouseHover
        Dim format As String
        format = "Define el formato del ticket" & vbCrLf &
                 "dd: Día " & vbCrLf &
                 "MM: Mes " & vbCrLf &
                 "yyyy: Año " & vbCrLf &
                 "HH: Hora " & vbCrLf &
                 "mm: Minutos " & vbCrLf &
                 "ss: Segundos " & vbCrLf &
                 "nnnn: Número de control Interno" & vbCrLf &
                 "A: Afiliado 1, No afiliado 0"
        ' The tooltip lists the placeholders that txtformattick accepts for the ticket format.
        tpl1.SetToolTip(PictureBox3, format)
        tpl1.ToolTipTitle = "Formato definido"
        tpl1.ToolTipIcon = ToolTipIcon.Info
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        gp2.Enabled = True
        tlcancel.Enabled = True
        tlsave.Enabled = True
    End Sub

    Private Sub SalirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalirToolStripMenuItem.Click
        End
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        ' The toolbar exit reuses the menu item's handler, so both paths quit the same way.
        SalirToolStripMenuItem.PerformClick()
    End Sub
End Class
