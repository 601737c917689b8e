<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FinalizarLo
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FinalizarLo))
        Me.InventarioYCódigoPesoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mc1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ModoDeConsultaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiciosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CódigoPesoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TicketNumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CerrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrchangue = New System.Windows.Forms.Timer(Me.components)
        Me.lblproceso = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblultimoingreso = New System.Windows.Forms.Label()
        Me.lblhoy = New System.Windows.Forms.Label()
        Me.lblp1 = New System.Windows.Forms.Label()
        Me.lblreferencia = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.tmrtime = New System.Windows.Forms.Timer(Me.components)
        Me.lbldetalle = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlp1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblname = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtsearch = New System.Windows.Forms.TextBox()
        Me.mc1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.tlp1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'InventarioYCódigoPesoToolStripMenuItem
        '
        Me.InventarioYCódigoPesoToolStripMenuItem.Name = "InventarioYCódigoPesoToolStripMenuItem"
        Me.InventarioYCódigoPesoToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.InventarioYCódigoPesoToolStripMenuItem.Text = "Inventario y Código - Peso"
        '
        'mc1
        '
        Me.mc1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModoDeConsultaToolStripMenuItem, Me.CerrarToolStripMenuItem})
        Me.mc1.Name = "cm1"
        Me.mc1.Size = New System.Drawing.Size(173, 48)
        '
        'ModoDeConsultaToolStripMenuItem
        '
        Me.ModoDeConsultaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InventariosToolStripMenuItem, Me.ServiciosToolStripMenuItem, Me.CódigoPesoToolStripMenuItem, Me.TicketNumToolStripMenuItem, Me.InventarioYCódigoPesoToolStripMenuItem})
        Me.ModoDeConsultaToolStripMenuItem.Name = "ModoDeConsultaToolStripMenuItem"
        Me.ModoDeConsultaToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ModoDeConsultaToolStripMenuItem.Text = "Modo de Consulta"
        '
        'InventariosToolStripMenuItem
        '
        Me.InventariosToolStripMenuItem.Checked = True
        Me.InventariosToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.InventariosToolStripMenuItem.Name = "InventariosToolStripMenuItem"
        Me.InventariosToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.InventariosToolStripMenuItem.Text = "Inventarios"
        '
        'ServiciosToolStripMenuItem
        '
        Me.ServiciosToolStripMenuItem.Name = "ServiciosToolStripMenuItem"
        Me.ServiciosToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ServiciosToolStripMenuItem.Text = "Servicios"
        '
        'CódigoPesoToolStripMenuItem
        '
        Me.CódigoPesoToolStripMenuItem.Name = "CódigoPesoToolStripMenuItem"
        Me.CódigoPesoToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.CódigoPesoToolStripMenuItem.Text = "Código - Peso"
        '
        'TicketNumToolStripMenuItem
        '
        Me.TicketNumToolStripMenuItem.Name = "TicketNumToolStripMenuItem"
        Me.TicketNumToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.TicketNumToolStripMenuItem.Text = "Ticket - Número"
        '
        'CerrarToolStripMenuItem
        '
        Me.CerrarToolStripMenuItem.Name = "CerrarToolStripMenuItem"
        Me.CerrarToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.CerrarToolStripMenuItem.Text = "Cerrar"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'tmrchangue
        '
        Me.tmrchangue.Interval = 10000
        '
        'lblproceso
        '
        Me.lblproceso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblproceso.Font = New System.Drawing.Font("Arial", 60.0!, System.Drawing.FontStyle.Bold)
        Me.lblproceso.ForeColor = System.Drawing.Color.Gold
        Me.lblproceso.Location = New System.Drawing.Point(3, 82)
        Me.lblproceso.Name = "lblproceso"
        Me.lblproceso.Size = New System.Drawing.Size(747, 103)
        Me.lblproceso.TabIndex = 7
        Me.lblproceso.Text = "Ingrese Ticket"
        Me.lblproceso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(367, 28)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Ultimo Número de Ingreso"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblultimoingreso
        '
        Me.lblultimoingreso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblultimoingreso.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblultimoingreso.ForeColor = System.Drawing.Color.White
        Me.lblultimoingreso.Location = New System.Drawing.Point(376, 37)
        Me.lblultimoingreso.Name = "lblultimoingreso"
        Me.lblultimoingreso.Size = New System.Drawing.Size(368, 28)
        Me.lblultimoingreso.TabIndex = 8
        Me.lblultimoingreso.Text = "Label1"
        Me.lblultimoingreso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblhoy
        '
        Me.lblhoy.BackColor = System.Drawing.Color.Transparent
        Me.lblhoy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblhoy.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhoy.ForeColor = System.Drawing.Color.Orange
        Me.lblhoy.Location = New System.Drawing.Point(376, 0)
        Me.lblhoy.Name = "lblhoy"
        Me.lblhoy.Size = New System.Drawing.Size(368, 37)
        Me.lblhoy.TabIndex = 95
        Me.lblhoy.Text = "Label1"
        Me.lblhoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblp1
        '
        Me.lblp1.BackColor = System.Drawing.Color.Transparent
        Me.lblp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblp1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblp1.ForeColor = System.Drawing.Color.White
        Me.lblp1.Location = New System.Drawing.Point(3, 0)
        Me.lblp1.Name = "lblp1"
        Me.lblp1.Size = New System.Drawing.Size(367, 37)
        Me.lblp1.TabIndex = 96
        Me.lblp1.Text = "Hoy es"
        Me.lblp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblreferencia
        '
        Me.lblreferencia.AutoSize = True
        Me.lblreferencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblreferencia.Font = New System.Drawing.Font("Arial", 28.0!, System.Drawing.FontStyle.Bold)
        Me.lblreferencia.ForeColor = System.Drawing.Color.White
        Me.lblreferencia.Location = New System.Drawing.Point(3, 0)
        Me.lblreferencia.Name = "lblreferencia"
        Me.lblreferencia.Size = New System.Drawing.Size(747, 82)
        Me.lblreferencia.TabIndex = 9
        Me.lblreferencia.Text = "Bienvenido(a)"
        Me.lblreferencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblultimoingreso, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblhoy, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblp1, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 188)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 58.13953!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 41.86047!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(747, 65)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'tmrtime
        '
        Me.tmrtime.Enabled = True
        Me.tmrtime.Interval = 1000
        '
        'lbldetalle
        '
        Me.lbldetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbldetalle.Font = New System.Drawing.Font("Arial", 23.0!, System.Drawing.FontStyle.Bold)
        Me.lbldetalle.ForeColor = System.Drawing.Color.Gainsboro
        Me.lbldetalle.Location = New System.Drawing.Point(3, 0)
        Me.lbldetalle.Name = "lbldetalle"
        Me.lbldetalle.Size = New System.Drawing.Size(741, 67)
        Me.lbldetalle.TabIndex = 1
        Me.lbldetalle.Text = "Acerque el ticket al lector"
        Me.lbldetalle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblreferencia, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblproceso, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 71.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(753, 329)
        Me.TableLayoutPanel2.TabIndex = 94
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.19411!))
        Me.TableLayoutPanel5.Controls.Add(Me.lbldetalle, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 259)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 58.13953!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(747, 67)
        Me.TableLayoutPanel5.TabIndex = 10
        '
        'tlp1
        '
        Me.tlp1.ColumnCount = 1
        Me.tlp1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 759.0!))
        Me.tlp1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.tlp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp1.Location = New System.Drawing.Point(3, 3)
        Me.tlp1.Name = "tlp1"
        Me.tlp1.RowCount = 1
        Me.tlp1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp1.Size = New System.Drawing.Size(759, 335)
        Me.tlp1.TabIndex = 99
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.tlp1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, -11)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 341.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(765, 341)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(44, 3)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 3
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 347.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(771, 318)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 777.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.TableLayoutPanel8, 1, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 62)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(859, 324)
        Me.TableLayoutPanel7.TabIndex = 1
        '
        'lblname
        '
        Me.lblname.AutoSize = True
        Me.lblname.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblname.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblname.ForeColor = System.Drawing.Color.Yellow
        Me.lblname.Location = New System.Drawing.Point(3, 0)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(853, 32)
        Me.lblname.TabIndex = 2
        Me.lblname.Text = "Empresa"
        Me.lblname.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 859.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.lblname, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(859, 53)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 800.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Panel4, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel4, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel7, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 3
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(865, 409)
        Me.TableLayoutPanel6.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txtsearch)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(3, 392)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(859, 14)
        Me.Panel4.TabIndex = 6
        '
        'txtsearch
        '
        Me.txtsearch.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtsearch.Location = New System.Drawing.Point(0, 0)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(119, 20)
        Me.txtsearch.TabIndex = 1
        '
        'FinalizarLo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(865, 409)
        Me.Controls.Add(Me.TableLayoutPanel6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FinalizarLo"
        Me.Text = "FinalizarLo"
        Me.mc1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.tlp1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents InventarioYCódigoPesoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mc1 As ContextMenuStrip
    Friend WithEvents ModoDeConsultaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InventariosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ServiciosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CódigoPesoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TicketNumToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CerrarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents tmrchangue As Timer
    Friend WithEvents lblproceso As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblultimoingreso As Label
    Friend WithEvents lblhoy As Label
    Friend WithEvents lblp1 As Label
    Friend WithEvents lblreferencia As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents tmrtime As Timer
    Friend WithEvents lbldetalle As Label
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents tlp1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents lblname As Label
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents txtsearch As TextBox
End Class
