<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Main))
        MenuStrip1 = New MenuStrip()
        ArchivoToolStripMenuItem = New ToolStripMenuItem()
        NuevoToolStripMenuItem = New ToolStripMenuItem()
        ProcesarToolStripMenuItem = New ToolStripMenuItem()
        ToolStripSeparator8 = New ToolStripSeparator()
        SalirToolStripMenuItem = New ToolStripMenuItem()
        ToolStrip1 = New ToolStrip()
        ToolStripButton1 = New ToolStripButton()
        ToolStripSeparator5 = New ToolStripSeparator()
        tlcancel = New ToolStripButton()
        tlsave = New ToolStripButton()
        ToolStripButton2 = New ToolStripButton()
        ToolStripButton3 = New ToolStripButton()
        Label3 = New Label()
        txtformattick = New TextBox()
        Label7 = New Label()
        gp2 = New GroupBox()
        lblegresos = New Label()
        Label6 = New Label()
        Label4 = New Label()
        txtname = New TextBox()
        lblingresos = New Label()
        Label2 = New Label()
        Button7 = New Button()
        txtimpresorafact = New TextBox()
        PictureBox3 = New PictureBox()
        TXp2 = New TextBox()
        Label1 = New Label()
        cmcal1 = New ComboBox()
        Label23 = New Label()
        PRT1 = New PrintDialog()
        tpl1 = New ToolTip(components)
        TxtRif = New TextBox()
        cmbSizePaper = New ComboBox()
        Label5 = New Label()
        Label8 = New Label()
        MenuStrip1.SuspendLayout()
        ToolStrip1.SuspendLayout()
        gp2.SuspendLayout()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Items.AddRange(New ToolStripItem() {ArchivoToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(616, 24)
        MenuStrip1.TabIndex = 4
        MenuStrip1.Text = "&Archivo"
        ' 
        ' ArchivoToolStripMenuItem
        ' 
        ArchivoToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {NuevoToolStripMenuItem, ProcesarToolStripMenuItem, ToolStripSeparator8, SalirToolStripMenuItem})
        ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        ArchivoToolStripMenuItem.Size = New Size(60, 20)
        ArchivoToolStripMenuItem.Text = "&Archivo"
        ' 
        ' NuevoToolStripMenuItem
        ' 
        NuevoToolStripMenuItem.Name = "NuevoToolStripMenuItem"
        NuevoToolStripMenuItem.ShortcutKeys = Keys.F2
        NuevoToolStripMenuItem.Size = New Size(144, 22)
        NuevoToolStripMenuItem.Text = "Nuevo"
        ' 
        ' ProcesarToolStripMenuItem
        ' 
        ProcesarToolStripMenuItem.Name = "ProcesarToolStripMenuItem"
        ProcesarToolStripMenuItem.ShortcutKeys = Keys.F12
        ProcesarToolStripMenuItem.Size = New Size(144, 22)
        ProcesarToolStripMenuItem.Text = "Procesar"
        ' 
        ' ToolStripSeparator8
        ' 
        ToolStripSeparator8.Name = "ToolStripSeparator8"
        ToolStripSeparator8.Size = New Size(141, 6)
        ' 
        ' SalirToolStripMenuItem
        ' 
        SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        SalirToolStripMenuItem.ShortcutKeys = Keys.F8
        SalirToolStripMenuItem.Size = New Size(144, 22)
        SalirToolStripMenuItem.Text = "&Salir"
        ' 
        ' ToolStrip1
        ' 
        ToolStrip1.ImageScalingSize = New Size(32, 32)
        ToolStrip1.Items.AddRange(New ToolStripItem() {ToolStripButton1, ToolStripSeparator5, tlcancel, tlsave, ToolStripButton2, ToolStripButton3})
        ToolStrip1.Location = New Point(0, 24)
        ToolStrip1.Name = "ToolStrip1"
        ToolStrip1.Size = New Size(616, 39)
        ToolStrip1.TabIndex = 28
        ToolStrip1.Text = "ToolStrip1"
        ' 
        ' ToolStripButton1
        ' 
        ToolStripButton1.Image = My.Resources.Resources.style_edit
        ToolStripButton1.ImageTransparentColor = Color.Magenta
        ToolStripButton1.Name = "ToolStripButton1"
        ToolStripButton1.Size = New Size(147, 36)
        ToolStripButton1.Text = "Modificar Opciones"
        ToolStripButton1.ToolTipText = "Modificar los perfiles actuales"
        ' 
        ' ToolStripSeparator5
        ' 
        ToolStripSeparator5.Name = "ToolStripSeparator5"
        ToolStripSeparator5.Size = New Size(6, 39)
        ' 
        ' tlcancel
        ' 
        tlcancel.Enabled = False
        tlcancel.Image = My.Resources.Resources.diskcancel
        tlcancel.ImageTransparentColor = Color.Magenta
        tlcancel.Name = "tlcancel"
        tlcancel.Size = New Size(89, 36)
        tlcancel.Text = "Cancelar"
        tlcancel.ToolTipText = "Cancelar Modificaciones"
        ' 
        ' tlsave
        ' 
        tlsave.Enabled = False
        tlsave.Image = My.Resources.Resources.disk
        tlsave.ImageTransparentColor = Color.Magenta
        tlsave.Name = "tlsave"
        tlsave.Size = New Size(85, 36)
        tlsave.Text = "Guardar"
        tlsave.ToolTipText = "Guardar todos los cambios del perfil"
        ' 
        ' ToolStripButton2
        ' 
        ToolStripButton2.Image = My.Resources.Resources.accept
        ToolStripButton2.ImageTransparentColor = Color.Magenta
        ToolStripButton2.Name = "ToolStripButton2"
        ToolStripButton2.Size = New Size(121, 36)
        ToolStripButton2.Text = "Iniciar Función"
        ToolStripButton2.ToolTipText = "Inicia el modulo seleccionado"
        ' 
        ' ToolStripButton3
        ' 
        ToolStripButton3.Image = My.Resources.Resources.door_out
        ToolStripButton3.ImageTransparentColor = Color.Magenta
        ToolStripButton3.Name = "ToolStripButton3"
        ToolStripButton3.Size = New Size(55, 36)
        ToolStripButton3.Text = "F8"
        ToolStripButton3.ToolTipText = "Cerrar esta Ventana"
        ' 
        ' Label3
        ' 
        Label3.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label3.Location = New Point(14, 332)
        Label3.Name = "Label3"
        Label3.Size = New Size(182, 25)
        Label3.TabIndex = 150
        Label3.Text = "Contador de Ingresos"
        Label3.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' txtformattick
        ' 
        txtformattick.Enabled = False
        txtformattick.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtformattick.Location = New Point(202, 117)
        txtformattick.MaxLength = 20
        txtformattick.Name = "txtformattick"
        txtformattick.Size = New Size(185, 25)
        txtformattick.TabIndex = 333
        txtformattick.Text = "ddMMyyyyHHmmssnnnnA"
        ' 
        ' Label7
        ' 
        Label7.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label7.Location = New Point(14, 117)
        Label7.Name = "Label7"
        Label7.Size = New Size(182, 25)
        Label7.TabIndex = 334
        Label7.Text = "Formato de Ticket"
        Label7.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' gp2
        ' 
        gp2.Controls.Add(Label8)
        gp2.Controls.Add(cmbSizePaper)
        gp2.Controls.Add(Label5)
        gp2.Controls.Add(TxtRif)
        gp2.Controls.Add(lblegresos)
        gp2.Controls.Add(Label6)
        gp2.Controls.Add(Label4)
        gp2.Controls.Add(txtname)
        gp2.Controls.Add(lblingresos)
        gp2.Controls.Add(Label2)
        gp2.Controls.Add(Button7)
        gp2.Controls.Add(txtimpresorafact)
        gp2.Controls.Add(PictureBox3)
        gp2.Controls.Add(TXp2)
        gp2.Controls.Add(Label1)
        gp2.Controls.Add(Label7)
        gp2.Controls.Add(txtformattick)
        gp2.Controls.Add(Label3)
        gp2.Controls.Add(cmcal1)
        gp2.Controls.Add(Label23)
        gp2.Enabled = False
        gp2.Font = New Font("Segoe UI", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        gp2.Location = New Point(12, 66)
        gp2.Name = "gp2"
        gp2.Size = New Size(595, 368)
        gp2.TabIndex = 27
        gp2.TabStop = False
        gp2.Text = "Configuración"
        ' 
        ' lblegresos
        ' 
        lblegresos.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblegresos.ForeColor = Color.Maroon
        lblegresos.Location = New Point(482, 332)
        lblegresos.Name = "lblegresos"
        lblegresos.Size = New Size(92, 25)
        lblegresos.TabIndex = 347
        lblegresos.Text = "0"
        lblegresos.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label6
        ' 
        Label6.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label6.Location = New Point(297, 332)
        Label6.Name = "Label6"
        Label6.Size = New Size(182, 25)
        Label6.TabIndex = 346
        Label6.Text = "Contador de Egresos"
        Label6.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label4
        ' 
        Label4.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label4.Location = New Point(14, 24)
        Label4.Name = "Label4"
        Label4.Size = New Size(182, 25)
        Label4.TabIndex = 345
        Label4.Text = "Nombre del estacionamiento"
        Label4.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' txtname
        ' 
        txtname.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtname.Location = New Point(202, 24)
        txtname.MaxLength = 150
        txtname.Name = "txtname"
        txtname.Size = New Size(185, 25)
        txtname.TabIndex = 344
        txtname.Text = "Estacionamiento Modelo"
        ' 
        ' lblingresos
        ' 
        lblingresos.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblingresos.ForeColor = Color.Maroon
        lblingresos.Location = New Point(199, 332)
        lblingresos.Name = "lblingresos"
        lblingresos.Size = New Size(92, 25)
        lblingresos.TabIndex = 343
        lblingresos.Text = "0"
        lblingresos.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label2
        ' 
        Label2.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(17, 148)
        Label2.Name = "Label2"
        Label2.Size = New Size(179, 26)
        Label2.TabIndex = 342
        Label2.Text = "Impresora"
        Label2.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Button7
        ' 
        Button7.Font = New Font("Segoe UI", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Button7.Location = New Point(526, 147)
        Button7.Name = "Button7"
        Button7.Size = New Size(40, 27)
        Button7.TabIndex = 341
        Button7.Text = "..."
        Button7.UseVisualStyleBackColor = True
        ' 
        ' txtimpresorafact
        ' 
        txtimpresorafact.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtimpresorafact.Location = New Point(202, 148)
        txtimpresorafact.Name = "txtimpresorafact"
        txtimpresorafact.ReadOnly = True
        txtimpresorafact.Size = New Size(318, 25)
        txtimpresorafact.TabIndex = 339
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Image = My.Resources.Resources.help_here
        PictureBox3.Location = New Point(393, 117)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(26, 26)
        PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 338
        PictureBox3.TabStop = False
        ' 
        ' TXp2
        ' 
        TXp2.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TXp2.Location = New Point(202, 223)
        TXp2.MaxLength = 1500
        TXp2.Multiline = True
        TXp2.Name = "TXp2"
        TXp2.Size = New Size(373, 106)
        TXp2.TabIndex = 337
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(14, 223)
        Label1.Name = "Label1"
        Label1.Size = New Size(182, 25)
        Label1.TabIndex = 336
        Label1.Text = "Texto del Ticket"
        Label1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' cmcal1
        ' 
        cmcal1.DropDownStyle = ComboBoxStyle.DropDownList
        cmcal1.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cmcal1.FormattingEnabled = True
        cmcal1.Items.AddRange(New Object() {"1.Mensual", "2.Trimestral", "3.Semanal", "4.Integral"})
        cmcal1.Location = New Point(202, 86)
        cmcal1.Name = "cmcal1"
        cmcal1.Size = New Size(185, 25)
        cmcal1.TabIndex = 138
        ' 
        ' Label23
        ' 
        Label23.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label23.Location = New Point(17, 85)
        Label23.Name = "Label23"
        Label23.Size = New Size(179, 26)
        Label23.TabIndex = 5
        Label23.Text = "Módulo Principal"
        Label23.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' PRT1
        ' 
        PRT1.UseEXDialog = True
        ' 
        ' TxtRif
        ' 
        TxtRif.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TxtRif.Location = New Point(202, 55)
        TxtRif.MaxLength = 150
        TxtRif.Name = "TxtRif"
        TxtRif.Size = New Size(185, 25)
        TxtRif.TabIndex = 348
        TxtRif.Text = "Estacionamiento Modelo"
        ' 
        ' cmbSizePaper
        ' 
        cmbSizePaper.DropDownStyle = ComboBoxStyle.DropDownList
        cmbSizePaper.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cmbSizePaper.FormattingEnabled = True
        cmbSizePaper.Items.AddRange(New Object() {"1.Mensual", "2.Trimestral", "3.Semanal", "4.Integral"})
        cmbSizePaper.Location = New Point(202, 179)
        cmbSizePaper.Name = "cmbSizePaper"
        cmbSizePaper.Size = New Size(185, 25)
        cmbSizePaper.TabIndex = 350
        ' 
        ' Label5
        ' 
        Label5.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label5.Location = New Point(17, 178)
        Label5.Name = "Label5"
        Label5.Size = New Size(179, 26)
        Label5.TabIndex = 349
        Label5.Text = "Tamaño Papel Impresora"
        Label5.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label8
        ' 
        Label8.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label8.Location = New Point(17, 55)
        Label8.Name = "Label8"
        Label8.Size = New Size(182, 25)
        Label8.TabIndex = 351
        Label8.Text = "Registro Fiscal"
        Label8.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Main
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(616, 459)
        Controls.Add(ToolStrip1)
        Controls.Add(gp2)
        Controls.Add(MenuStrip1)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "Main"
        Text = "Control de Estacionamiento"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        ToolStrip1.ResumeLayout(False)
        ToolStrip1.PerformLayout()
        gp2.ResumeLayout(False)
        gp2.PerformLayout()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NuevoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProcesarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents SalirToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents tlcancel As ToolStripButton
    Friend WithEvents tlsave As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents Label3 As Label
    Friend WithEvents txtformattick As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents gp2 As GroupBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents TXp2 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cmcal1 As ComboBox
    Friend WithEvents Label23 As Label
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents Label2 As Label
    Friend WithEvents Button7 As Button
    Friend WithEvents txtimpresorafact As TextBox
    Friend WithEvents PRT1 As PrintDialog
    Friend WithEvents tpl1 As ToolTip
    Friend WithEvents lblingresos As Label
    Friend WithEvents lblegresos As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtname As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents cmbSizePaper As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtRif As TextBox
End Class
