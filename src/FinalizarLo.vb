Public Class FinalizarLo

    Private Sub FinalizarLo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Salida de estacionamiento " & enlaces.localVert
        ' Zero size hides the scan field.
        Panel4.Height = 0
        Panel4.Width = 0
        lblname.Text = enlaces.Nameparking
        lbllahora.Text = enlaces.GetCountern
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
    Sub Preparaloticket(nname As String)
        If Len(nname) < 19 Then
            Exit Sub
        End If

        Try
            Dim xd As Date '/Fecha
            Dim textd As String '/textüdate

            ' Falls back to the shown date if the scanned one is invalid.
            xd = lblhoy.Text
            ' Characters 1-8 become a date, e.g. "25122024" gives "25/12/2024"; IsDate reads it in
            ' the current culture.
            textd = Strings.Left(nname, 2) & "/" & Mid(nname, 3, 2) & "/" & Mid(nname, 5, 4)
            If IsDate(textd) Then
                xd = textd
            End If
            textd = Mid(nname, 9, 2) & ":" & Mid(nname, 11, 2) & ":" & Mid(nname, 13, 2)
            lbldetalle.Text = "Ingreso: " & Format(xd, "dd/MM/yyyy") & " " & textd
            textd = Mid(nname, 15, 4)
            lblreferencia.Text = "Ticket Número: " & textd

        Catch ex As Exception

        End Try

    End Sub
End Class
