''' <summary>
''' Runs the parking exit screen: on load it fills the title, lot name, last counter and today's
''' date. Pressing Enter in the search box parses the typed code into entry date, time and ticket
''' number. Load calls the timer handler once so the date label is set before any code is parsed.
''' </summary>
Public Class FinalizarLo

    Private Sub FinalizarLo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Salida de estacionamiento " & enlaces.localVert
        Panel4.Height = 0
        Panel4.Width = 0
        lblname.Text = enlaces.Nameparking
        lblultimoingreso.Text = enlaces.GetCounter
        tmrtime_Tick(sender, e)
    End Sub
    Private Sub tmrtime_Tick(sender As Object, e As EventArgs) Handles tmrtime.Tick
        lblhoy.Text = Format(Now, "dd/MM/yyyy")
    End Sub
    Private Sub txtsearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtsearch.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Preparaloticket(txtsearch.Text)
            txtsearch.Clear()
        End If
    End Sub
    Sub Preparaloticket(codigo As String)
        ' Codes shorter than 19 characters are ignored without a message.
        If Len(codigo) < 19 Then
            Exit Sub
        End If

        Try
            Dim fecha As Date
            Dim texto As String

            ' Today's date is the fallback, replaced only when characters 1–8 form a valid
            ' day-month-year; "0503202414253000421" gives 05/03/2024 14:25:30 and ticket 0042.
            fecha = lblhoy.Text
            texto = Strings.Left(codigo, 2) & "/" & Mid(codigo, 3, 2) & "/" & Mid(codigo, 5, 4)
            If IsDate(texto) Then
                fecha = texto
            End If
            texto = Mid(codigo, 9, 2) & ":" & Mid(codigo, 11, 2) & ":" & Mid(codigo, 13, 2)
            lbldetalle.Text = "Ingreso: " & Format(fecha, "dd/MM/yyyy") & " " & texto
            texto = Mid(codigo, 15, 4)
            lblreferencia.Text = "Ticket Número: " & texto

        Catch ex As Exception

        End Try

    End Sub
End Class
