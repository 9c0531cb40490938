<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrClientes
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
        Me.lblTarjeta = New System.Windows.Forms.Label()
        Me.txtTarjeta = New System.Windows.Forms.TextBox()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.lblDe = New System.Windows.Forms.Label()
        Me.dtpDe = New System.Windows.Forms.DateTimePicker()
        Me.lblA = New System.Windows.Forms.Label()
        Me.dtpA = New System.Windows.Forms.DateTimePicker()
        Me.dgvClientes = New System.Windows.Forms.DataGridView()
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblZona, Me.cboZona, Me.lblTarjeta, Me.txtTarjeta, Me.lblNombre, Me.txtNombre, Me.lblDe, Me.dtpDe, Me.lblA, Me.dtpA})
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
        'lblTarjeta
        '
        Me.lblTarjeta.Location = New System.Drawing.Point(225, 10)
        Me.lblTarjeta.Name = "lblTarjeta"
        Me.lblTarjeta.Size = New System.Drawing.Size(55, 20)
        Me.lblTarjeta.Text = "Tarjeta"
        '
        'txtTarjeta
        '
        Me.txtTarjeta.Location = New System.Drawing.Point(280, 7)
        Me.txtTarjeta.Name = "txtTarjeta"
        Me.txtTarjeta.Size = New System.Drawing.Size(110, 21)
        Me.txtTarjeta.TabIndex = 1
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
        Me.txtNombre.Size = New System.Drawing.Size(150, 21)
        Me.txtNombre.TabIndex = 2
        '
        'lblDe
        '
        Me.lblDe.Location = New System.Drawing.Point(225, 40)
        Me.lblDe.Name = "lblDe"
        Me.lblDe.Size = New System.Drawing.Size(55, 20)
        Me.lblDe.Text = "Alta de"
        '
        'dtpDe
        '
        Me.dtpDe.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDe.ShowCheckBox = True
        Me.dtpDe.Checked = False
        Me.dtpDe.Location = New System.Drawing.Point(280, 37)
        Me.dtpDe.Name = "dtpDe"
        Me.dtpDe.Size = New System.Drawing.Size(115, 21)
        Me.dtpDe.TabIndex = 3
        '
        'lblA
        '
        Me.lblA.Location = New System.Drawing.Point(405, 40)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(15, 20)
        Me.lblA.Text = "A"
        '
        'dtpA
        '
        Me.dtpA.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpA.Location = New System.Drawing.Point(420, 37)
        Me.dtpA.Name = "dtpA"
        Me.dtpA.Size = New System.Drawing.Size(115, 21)
        Me.dtpA.TabIndex = 4
        '
        'dgvClientes
        '
        Me.dgvClientes.AllowUserToAddRows = False
        Me.dgvClientes.AllowUserToDeleteRows = False
        Me.dgvClientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvClientes.MultiSelect = False
        Me.dgvClientes.Name = "dgvClientes"
        Me.dgvClientes.ReadOnly = True
        Me.dgvClientes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvClientes.TabIndex = 5
        '
        'usrClientes
        '
        Me.Controls.Add(Me.dgvClientes)
        Me.Controls.Add(Me.pnlFiltros)
        Me.Name = "usrClientes"
        Me.Size = New System.Drawing.Size(700, 500)

    End Sub
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents lblZona As System.Windows.Forms.Label
    Friend WithEvents cboZona As System.Windows.Forms.ComboBox
    Friend WithEvents lblTarjeta As System.Windows.Forms.Label
    Friend WithEvents txtTarjeta As System.Windows.Forms.TextBox
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents lblDe As System.Windows.Forms.Label
    Friend WithEvents dtpDe As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents dtpA As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvClientes As System.Windows.Forms.DataGridView
End Class
