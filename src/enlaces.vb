' Prints a parking entry ticket and keeps a receipt counter in a settings file under Rlocal.
' ReciboInn copies the ticket detail string into a module-level buffer, sets the printer name only
' if that printer is installed, and starts printing. The PrintPage handler TicketInn then reads
' that buffer along with Nameparking, RifParking, TipoTicket and Rlocal, so these must be set
' before ReciboInn is called. AddCounter and GetCounter share file number 1 and store the counter
' as one line with a one-character prefix.
Imports System.Drawing.Printing
Module enlaces
    Friend Const Nmayor = "1"
    Friend Const Nminor = "0"
    Friend Const Nmrev = "1"
    Friend Const Nmdate = "25ST25-FR"
    ''' <summary>
    ''' Builds, for example, "Shareware 1.0.1 - " followed by Nmdate from the three version
    ''' constants.
    ''' </summary>
    Friend Const localVert = "Shareware" & " " & Nmayor & "." & Nminor & "." & Nmrev & " - " & Nmdate

    Friend Rlocal As String = ""
    Friend Nameparking As String = ""
    Friend RifParking As String = ""
    Friend NamePrinter As String = ""
    ''' <summary>
    ''' Filled by ReciboInn and read by TicketInn during printing, because the PrintPage handler has
    ''' no other way to get the ticket text.
    ''' </summary>
    Private DetalleTicket As New System.Text.StringBuilder
    Friend TipoTicket As Byte = 0
    '---------------------------------------------------------------Numeracion Recibos---------

    Friend Function AddCounter(ncont As Integer) As Boolean
        Dim strFileNamecont As String = Rlocal & "Settings\Iconter_.dat"
        Try
            FileOpen(1, strFileNamecont, OpenMode.Output)
            ' The stored value wraps from 9999 to 1. Any other value is written unchanged,
            ' replacing whatever the file held.
            If ncont = 9999 Then
                ncont = 1
            End If
            PrintLine(1, "Ü" & ncont)
            FileClose(1)
            Return True

        Catch ex As Exception
            FileClose(1)
            Return False
        End Try
    End Function
    Friend Function GetCounter() As Integer
        Dim N_Cont As Integer = 0
        Dim currline As String
        Dim strFileNamecont As String = Rlocal & "Settings\Iconter_.dat"
        If My.Computer.FileSystem.FileExists(strFileNamecont) = False Then
            Return 0
        End If
        Try
            FileOpen(1, strFileNamecont, OpenMode.Input)
            While Not EOF(1)
                currline = LineInput(1)
                ' Only the last line's value survives the loop. Mid skips the one-character prefix
                ' and Val reads the leading digits, so "Ü42" gives 42 and a non-numeric line gives
                ' 0.
                N_Cont = CInt(Val(Mid(currline, 2)))
            End While
            FileClose(1)
            Return N_Cont
        Catch ex As Exception
            FileClose(1)
            Return 0
        End Try
    End Function
    Friend Function ValPrinter(Prntname As String) As Boolean
        Dim conti As Int16
        For Each Printer As String In PrinterSettings.InstalledPrinters
            ' Both names are trimmed first, so spacing differences do not stop a match. Any match
            ' at all returns True.
            If Trim(Prntname) = Trim(Printer) Then
                conti += 1
            End If
        Next
        If conti = 0 Then
            Return False
        Else
            Return True
        End If
    End Function
    Public Function ReciboInn(ImpresoraAsignada As String, DETPAGO As String) As Boolean
        ' The buffer is emptied first so text from an earlier ticket is not joined to this one.
        DetalleTicket.Length = 0
        DetalleTicket.Append(DETPAGO)
        Try
            Dim objdoc As New PrintDocument
            AddHandler objdoc.PrintPage, AddressOf TicketInn
            ' If the name is not an installed printer, the document prints to the system default
            ' printer.
            If ValPrinter(ImpresoraAsignada) Then
                objdoc.DefaultPageSettings.PrinterSettings.PrinterName = ImpresoraAsignada
            End If
            objdoc.Print()
            Return True
        Catch ex As Exception
            MsgBox("No se puede imprimir, Error: " & ex.ToString, MsgBoxStyle.Critical, "Error de impresora")
            Return False
        End Try
    End Function
    Private Sub TicketInn(ByVal sender As Object, ByVal ev As Printing.PrintPageEventArgs)
        Dim font As New Font("Arial", 8, FontStyle.Bold)
        Dim fontnm As New Font("Arial", 8, FontStyle.Bold)
        Dim lsfc As New StringFormat(StringFormatFlags.NoClip)
        Dim lsfl As New StringFormat(StringFormatFlags.NoClip)
        lsfc.Alignment = StringAlignment.Center
        lsfl.Alignment = StringAlignment.Near
        Dim Oldy As Integer
        Dim rect As Rectangle
        Dim IMF As String = Rlocal & "Settings\logo.jpg"
        Dim lftm As Integer = 40
        Dim rightm As Integer = 280
        ' TipoTicket 1 selects a narrower layout with a width of 190. A value of 0, or any other
        ' value, keeps the width of 280.
        If TipoTicket = 0 Then
            rightm = 280
            lftm = 40
        ElseIf TipoTicket = 1 Then
            rightm = 190
            lftm = 30
        End If
        If My.Computer.FileSystem.FileExists(IMF) Then
            ' Centres the 130-pixel logo, so a width of 280 gives x = 75. Oldy starts at 0, which
            ' places the logo at the top.
            Dim lpic As Integer = CInt(rightm / 2 - 65)
            Using logo As Image = Image.FromFile(IMF)
                ev.Graphics.DrawImage(logo, lpic, Oldy, 130, 130)
            End Using
            Oldy = Oldy + 140
        End If
        ' DETPAGO needs at least six fields separated by "||". Index 0 is the date, 1 the time, 2
        ' the ticket number, 4 the barcode data and 5 the footer text.
        Dim array() As String = Split(DetalleTicket.ToString, "||")
        Oldy = Oldy + 20
        ' From here on, text rectangles start at x = 0 and span the full width, and the lsfc
        ' format centres the text within them.
        lftm = 0
        rect = New Rectangle(lftm, Oldy, rightm, CInt(font.GetHeight(ev.Graphics)))
        ev.Graphics.DrawString(Nameparking, font, Brushes.Black, rect, lsfc)
        Oldy = CInt(Oldy + (font.GetHeight(ev.Graphics) + 5))
        rect = New Rectangle(lftm, Oldy, rightm, CInt(fontnm.GetHeight(ev.Graphics)))
        ev.Graphics.DrawString(RifParking, font, Brushes.Black, rect, lsfc)
        Oldy = CInt(Oldy + font.GetHeight(ev.Graphics))
        fontnm = New Font("Arial", 8, FontStyle.Regular)
        rect = New Rectangle(lftm, Oldy, rightm, CInt(fontnm.GetHeight(ev.Graphics)))
        ev.Graphics.DrawString("Fecha Ingreso: " & array(0), fontnm, Brushes.Black, rect, lsfc)
        Oldy = CInt(Oldy + (fontnm.GetHeight(ev.Graphics) + 2))

        fontnm = New Font("Arial", 8, FontStyle.Regular)
        rect = New Rectangle(lftm, Oldy, rightm, CInt(fontnm.GetHeight(ev.Graphics)))
        ev.Graphics.DrawString("Hora Ingreso: " & array(1), fontnm, Brushes.Black, rect, lsfc)
        Oldy = CInt(Oldy + (fontnm.GetHeight(ev.Graphics) + 2))

        fontnm = New Font("Arial", 9, FontStyle.Bold)
        rect = New Rectangle(lftm, Oldy, rightm, CInt(fontnm.GetHeight(ev.Graphics)))
        ev.Graphics.DrawString("Ticket Número: " & array(2), fontnm, Brushes.Black, rect, lsfc)
        Oldy = CInt(Oldy + (fontnm.GetHeight(ev.Graphics) + 2))
        ' Create a CODE128 Barcode Image 
        Dim newWidth As Integer = rightm - 20
        Dim newHeight As Integer = 70
        Dim B_code As New Code128_CharacterSetB()
        Using barras As Image = B_code.Generate(array(4), True)
            ev.Graphics.DrawImage(barras, lftm + 10, Oldy, newWidth, newHeight)
        End Using
        Oldy = Oldy + newHeight
        fontnm = New Font("Arial", 7, FontStyle.Regular)
        ' "|&&&|" marks a line break inside the footer field.
        Dim cade As String = array(5).Replace("|&&&|", vbNewLine)
        Dim siz As SizeF
        ' The text is measured with the page width as its limit, so the rectangle gets the full
        ' height of the wrapped text.
        siz = ev.Graphics.MeasureString(cade, fontnm, rightm)
        rect = New Rectangle(lftm, Oldy, rightm, CInt(siz.Height))
        ev.Graphics.DrawString(cade, fontnm, Brushes.Black, rect, lsfl)
        Oldy = CInt(Oldy + (siz.Height + 5))

        fontnm = New Font("Arial", 8, FontStyle.Regular)
        rect = New Rectangle(lftm, Oldy, rightm, CInt(fontnm.GetHeight(ev.Graphics)))
        ev.Graphics.DrawString("*/" & array(4) & "/*", fontnm, Brushes.Black, rect, lsfc)
        Oldy = CInt(Oldy + (fontnm.GetHeight(ev.Graphics) + 2))
        ' The whole ticket is drawn on a single page.
        ev.HasMorePages = False
    End Sub
    '-----------------------------------------------
    Public Function cambsep(worda As String) As Integer
        ' Each five-character marker is turned into one "£" before counting, which makes the
        ' string shorter.
        worda = Replace(worda, "/&x&/", "£")
        Dim pas As Integer
        Dim lineCount As Integer
        Dim corsep As Integer
        Dim leng As Integer = worda.Length
        ' The loop runs leng+1 times. The count rises once per "£" and once on every 31st pass, so
        ' a 40-character string with no markers returns 1.
        For pas = 0 To leng
            If Mid(worda, pas + 1, 1) = "£" Then corsep = corsep + 1
            If lineCount = 30 Then
                corsep = corsep + 1
                lineCount = 0
            Else
                lineCount = lineCount + 1
            End If
        Next
        Return corsep
    End Function
    '------------------------------------------------
End Module
