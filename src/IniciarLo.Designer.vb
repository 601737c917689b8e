<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IniciarLo
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        lblname = New Label()
        Label1 = New Label()
        lblultimoingreso = New Label()
        btnticket = New Button()
        SuspendLayout()
        ' 
        ' lblname
        ' 
        lblname.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblname.ForeColor = Color.Yellow
        lblname.Location = New Point(12, 9)
        lblname.Name = "lblname"
        lblname.Size = New Size(560, 40)
        lblname.TabIndex = 2
        lblname.Text = "Empresa"
        lblname.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.White
        Label1.Location = New Point(12, 62)
        Label1.Name = "Label1"
        Label1.Size = New Size(276, 28)
        Label1.TabIndex = 3
        Label1.Text = "Ultimo Número de Ingreso"
        Label1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' lblultimoingreso
        ' 
        lblultimoingreso.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblultimoingreso.ForeColor = Color.White
        lblultimoingreso.Location = New Point(294, 62)
        lblultimoingreso.Name = "lblultimoingreso"
        lblultimoingreso.Size = New Size(278, 28)
        lblultimoingreso.TabIndex = 4
        lblultimoingreso.Text = "0"
        lblultimoingreso.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' btnticket
        ' 
        btnticket.BackColor = Color.Gold
        btnticket.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        btnticket.Location = New Point(142, 110)
        btnticket.Name = "btnticket"
        btnticket.Size = New Size(300, 80)
        btnticket.TabIndex = 1
        btnticket.Text = "Emitir Ticket"
        btnticket.UseVisualStyleBackColor = False
        ' 
        ' IniciarLo
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.Black
        ClientSize = New Size(584, 211)
        Controls.Add(btnticket)
        Controls.Add(lblultimoingreso)
        Controls.Add(Label1)
        Controls.Add(lblname)
        Name = "IniciarLo"
        Text = "IniciarLo"
        ResumeLayout(False)
    End Sub

    Friend WithEvents lblname As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblultimoingreso As Label
    Friend WithEvents btnticket As Button
End Class
