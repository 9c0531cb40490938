<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrCanjes
    Inherits System.Windows.Forms.UserControl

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlFiltros = New System.Windows.Forms.Panel()
        Me.lblZona = New System.Windows.Forms.Label()
        Me.cboZona = New System.Windows.Forms.ComboBox()
        Me.lblAlmacen = New System.Windows.Forms.Label()
        Me.cboAlmacen = New System.Windows.Forms.ComboBox()
        Me.lblTarjeta = New System.Windows.Forms.Label()
        Me.txtTarjeta = New System.Windows.Forms.TextBox()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.lblDe = New System.Windows.Forms.Label()
        Me.dtpDe = New System.Windows.Forms.DateTimePicker()
        Me.lblA = New System.Windows.Forms.Label()
        Me.dtpA = New System.Windows.Forms.DateTimePicker()
        Me.cmdImprimir = New System.Windows.Forms.Button()
        Me.dgvCanjes = New System.Windows.Forms.DataGridView()
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblZona, Me.cboZona, Me.lblAlmacen, Me.cboAlmacen, Me.lblTarjeta, Me.txtTarjeta, Me.lblNombre, Me.txtNombre, Me.lblDe, Me.dtpDe, Me.lblA, Me.dtpA, Me.cmdImprimir})
        Me.pnlFiltros.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(700, 66)
        '
        'lblZona
        '
        Me.lblZona.Location = New System.Drawing.Point(10, 10)
        Me.lblZona.Name = "lblZona"
        Me.lblZona.Size = New System.Drawing.Size(55, 20)
        Me.lblZona.Text = "Zona"
        '
        'cboZona
        '
        Me.cboZona.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZona.Location = New System.Drawing.Point(65, 7)
        Me.cboZona.Name = "cboZona"
        Me.cboZona.Size = New System.Drawing.Size(150, 21)
        Me.cboZona.TabIndex = 0
        '
        'lblAlmacen
        '
        Me.lblAlmacen.Location = New System.Drawing.Point(225, 10)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(55, 20)
        Me.lblAlmacen.Text = "Almacen"
        '
        'cboAlmacen
        '
        Me.cboAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAlmacen.Location = New System.Drawing.Point(280, 7)
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Size = New System.Drawing.Size(200, 21)
        Me.cboAlmacen.TabIndex = 1
        '
        'lblTarjeta
        '
        Me.lblTarjeta.Location = New System.Drawing.Point(490, 10)
        Me.lblTarjeta.Name = "lblTarjeta"
        Me.lblTarjeta.Size = New System.Drawing.Size(50, 20)
        Me.lblTarjeta.Text = "Tarjeta"
        '
        'txtTarjeta
        '
        Me.txtTarjeta.Location = New System.Drawing.Point(540, 7)
        Me.txtTarjeta.Name = "txtTarjeta"
        Me.txtTarjeta.Size = New System.Drawing.Size(110, 20)
        Me.txtTarjeta.TabIndex = 2
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(10, 40)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(55, 20)
        Me.lblNombre.Text = "Nombre"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(65, 37)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(150, 20)
        Me.txtNombre.TabIndex = 3
        '
        'lblDe
        '
        Me.lblDe.Location = New System.Drawing.Point(225, 40)
        Me.lblDe.Name = "lblDe"
        Me.lblDe.Size = New System.Drawing.Size(55, 20)
        Me.lblDe.Text = "De"
        '
        'dtpDe
        '
        Me.dtpDe.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDe.Location = New System.Drawing.Point(280, 37)
        Me.dtpDe.Name = "dtpDe"
        Me.dtpDe.Size = New System.Drawing.Size(95, 20)
        Me.dtpDe.TabIndex = 4
        '
        'lblA
        '
        Me.lblA.Location = New System.Drawing.Point(385, 40)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(15, 20)
        Me.lblA.Text = "A"
        '
        'dtpA
        '
        Me.dtpA.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpA.Location = New System.Drawing.Point(400, 37)
        Me.dtpA.Name = "dtpA"
        Me.dtpA.Size = New System.Drawing.Size(95, 20)
        Me.dtpA.TabIndex = 5
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Location = New System.Drawing.Point(540, 35)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(110, 25)
        Me.cmdImprimir.TabIndex = 6
        Me.cmdImprimir.Text = "Reimprimir"
        '
        'dgvCanjes
        '
        Me.dgvCanjes.AllowUserToAddRows = False
        Me.dgvCanjes.AllowUserToDeleteRows = False
        Me.dgvCanjes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvCanjes.MultiSelect = False
        Me.dgvCanjes.Name = "dgvCanjes"
        Me.dgvCanjes.ReadOnly = True
        Me.dgvCanjes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCanjes.TabIndex = 7
        '
        'usrCanjes
        '
        Me.Controls.Add(Me.dgvCanjes)
        Me.Controls.Add(Me.pnlFiltros)
        Me.Name = "usrCanjes"
        Me.Size = New System.Drawing.Size(700, 500)

    End Sub
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents lblZona As System.Windows.Forms.Label
    Friend WithEvents cboZona As System.Windows.Forms.ComboBox
    Friend WithEvents lblAlmacen As System.Windows.Forms.Label
    Friend WithEvents cboAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents lblTarjeta As System.Windows.Forms.Label
    Friend WithEvents txtTarjeta As System.Windows.Forms.TextBox
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents lblDe As System.Windows.Forms.Label
    Friend WithEvents dtpDe As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents dtpA As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdImprimir As System.Windows.Forms.Button
    Friend WithEvents dgvCanjes As System.Windows.Forms.DataGridView
End Class
