<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrNuevaCompra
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
        Me.lblProveedor = New System.Windows.Forms.Label()
        Me.txtProveedor = New System.Windows.Forms.TextBox()
        Me.cmdProveedor = New System.Windows.Forms.Button()
        Me.lblComprobante = New System.Windows.Forms.Label()
        Me.txtComprobante = New System.Windows.Forms.TextBox()
        Me.lblFecha = New System.Windows.Forms.Label()
        Me.dtpComprobante = New System.Windows.Forms.DateTimePicker()
        Me.lblProducto = New System.Windows.Forms.Label()
        Me.cboProducto = New System.Windows.Forms.ComboBox()
        Me.lblCantidad = New System.Windows.Forms.Label()
        Me.nudCantidad = New System.Windows.Forms.NumericUpDown()
        Me.cmdAgregar = New System.Windows.Forms.Button()
        Me.dgvDetalle = New System.Windows.Forms.DataGridView()
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblZona, Me.cboZona, Me.lblAlmacen, Me.cboAlmacen, Me.lblProveedor, Me.txtProveedor, Me.cmdProveedor, Me.lblComprobante, Me.txtComprobante, Me.lblFecha, Me.dtpComprobante, Me.lblProducto, Me.cboProducto, Me.lblCantidad, Me.nudCantidad, Me.cmdAgregar})
        Me.pnlFiltros.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(700, 130)
        '
        'lblZona
        '
        Me.lblZona.Location = New System.Drawing.Point(10, 10)
        Me.lblZona.Name = "lblZona"
        Me.lblZona.Size = New System.Drawing.Size(70, 20)
        Me.lblZona.Text = "Zona"
        '
        'cboZona
        '
        Me.cboZona.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZona.Location = New System.Drawing.Point(80, 7)
        Me.cboZona.Name = "cboZona"
        Me.cboZona.Size = New System.Drawing.Size(150, 21)
        Me.cboZona.TabIndex = 0
        '
        'lblAlmacen
        '
        Me.lblAlmacen.Location = New System.Drawing.Point(245, 10)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(60, 20)
        Me.lblAlmacen.Text = "Almacen"
        '
        'cboAlmacen
        '
        Me.cboAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAlmacen.Location = New System.Drawing.Point(305, 7)
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Size = New System.Drawing.Size(220, 21)
        Me.cboAlmacen.TabIndex = 1
        '
        'lblProveedor
        '
        Me.lblProveedor.Location = New System.Drawing.Point(10, 40)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(70, 20)
        Me.lblProveedor.Text = "Proveedor"
        '
        'txtProveedor
        '
        Me.txtProveedor.ReadOnly = True
        Me.txtProveedor.Location = New System.Drawing.Point(80, 37)
        Me.txtProveedor.Name = "txtProveedor"
        Me.txtProveedor.Size = New System.Drawing.Size(410, 20)
        Me.txtProveedor.TabIndex = 2
        '
        'cmdProveedor
        '
        Me.cmdProveedor.Location = New System.Drawing.Point(495, 35)
        Me.cmdProveedor.Name = "cmdProveedor"
        Me.cmdProveedor.Size = New System.Drawing.Size(30, 25)
        Me.cmdProveedor.TabIndex = 3
        Me.cmdProveedor.Text = "..."
        '
        'lblComprobante
        '
        Me.lblComprobante.Location = New System.Drawing.Point(10, 70)
        Me.lblComprobante.Name = "lblComprobante"
        Me.lblComprobante.Size = New System.Drawing.Size(70, 20)
        Me.lblComprobante.Text = "Documento"
        '
        'txtComprobante
        '
        Me.txtComprobante.Location = New System.Drawing.Point(80, 67)
        Me.txtComprobante.Name = "txtComprobante"
        Me.txtComprobante.Size = New System.Drawing.Size(150, 20)
        Me.txtComprobante.TabIndex = 4
        '
        'lblFecha
        '
        Me.lblFecha.Location = New System.Drawing.Point(245, 70)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(60, 20)
        Me.lblFecha.Text = "Fecha"
        '
        'dtpComprobante
        '
        Me.dtpComprobante.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpComprobante.Location = New System.Drawing.Point(305, 67)
        Me.dtpComprobante.Name = "dtpComprobante"
        Me.dtpComprobante.Size = New System.Drawing.Size(95, 20)
        Me.dtpComprobante.TabIndex = 5
        '
        'lblProducto
        '
        Me.lblProducto.Location = New System.Drawing.Point(10, 100)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(70, 20)
        Me.lblProducto.Text = "Producto"
        '
        'cboProducto
        '
        Me.cboProducto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProducto.Location = New System.Drawing.Point(80, 97)
        Me.cboProducto.Name = "cboProducto"
        Me.cboProducto.Size = New System.Drawing.Size(220, 21)
        Me.cboProducto.TabIndex = 6
        '
        'lblCantidad
        '
        Me.lblCantidad.Location = New System.Drawing.Point(310, 100)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Size = New System.Drawing.Size(55, 20)
        Me.lblCantidad.Text = "Cantidad"
        '
        'nudCantidad
        '
        Me.nudCantidad.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudCantidad.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCantidad.Location = New System.Drawing.Point(365, 97)
        Me.nudCantidad.Name = "nudCantidad"
        Me.nudCantidad.Size = New System.Drawing.Size(70, 21)
        Me.nudCantidad.TabIndex = 7
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Location = New System.Drawing.Point(445, 95)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.cmdAgregar.Size = New System.Drawing.Size(80, 25)
        Me.cmdAgregar.TabIndex = 8
        Me.cmdAgregar.Text = "Agregar"
        '
        'dgvDetalle
        '
        Me.dgvDetalle.AllowUserToAddRows = False
        Me.dgvDetalle.AllowUserToDeleteRows = True
        Me.dgvDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDetalle.MultiSelect = False
        Me.dgvDetalle.Name = "dgvDetalle"
        Me.dgvDetalle.ReadOnly = True
        Me.dgvDetalle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvDetalle.TabIndex = 9
        '
        'usrNuevaCompra
        '
        Me.Controls.Add(Me.dgvDetalle)
        Me.Controls.Add(Me.pnlFiltros)
        Me.Name = "usrNuevaCompra"
        Me.Size = New System.Drawing.Size(700, 500)

    End Sub
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents lblZona As System.Windows.Forms.Label
    Friend WithEvents cboZona As System.Windows.Forms.ComboBox
    Friend WithEvents lblAlmacen As System.Windows.Forms.Label
    Friend WithEvents cboAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents lblProveedor As System.Windows.Forms.Label
    Friend WithEvents txtProveedor As System.Windows.Forms.TextBox
    Friend WithEvents cmdProveedor As System.Windows.Forms.Button
    Friend WithEvents lblComprobante As System.Windows.Forms.Label
    Friend WithEvents txtComprobante As System.Windows.Forms.TextBox
    Friend WithEvents lblFecha As System.Windows.Forms.Label
    Friend WithEvents dtpComprobante As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents cboProducto As System.Windows.Forms.ComboBox
    Friend WithEvents lblCantidad As System.Windows.Forms.Label
    Friend WithEvents nudCantidad As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
    Friend WithEvents dgvDetalle As System.Windows.Forms.DataGridView
End Class
