<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrExistenciaMinima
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
        Me.lblProducto = New System.Windows.Forms.Label()
        Me.cboProducto = New System.Windows.Forms.ComboBox()
        Me.chkMinimo = New System.Windows.Forms.CheckBox()
        Me.cmdConsultar = New System.Windows.Forms.Button()
        Me.dgvExistencias = New System.Windows.Forms.DataGridView()
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblZona, Me.cboZona, Me.lblAlmacen, Me.cboAlmacen, Me.lblProducto, Me.cboProducto, Me.chkMinimo, Me.cmdConsultar})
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
        Me.cboAlmacen.Size = New System.Drawing.Size(220, 21)
        Me.cboAlmacen.TabIndex = 1
        '
        'lblProducto
        '
        Me.lblProducto.Location = New System.Drawing.Point(10, 40)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(55, 20)
        Me.lblProducto.Text = "Producto"
        '
        'cboProducto
        '
        Me.cboProducto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProducto.Location = New System.Drawing.Point(65, 37)
        Me.cboProducto.Name = "cboProducto"
        Me.cboProducto.Size = New System.Drawing.Size(200, 21)
        Me.cboProducto.TabIndex = 2
        '
        'chkMinimo
        '
        Me.chkMinimo.Location = New System.Drawing.Point(275, 37)
        Me.chkMinimo.Name = "chkMinimo"
        Me.chkMinimo.Size = New System.Drawing.Size(130, 20)
        Me.chkMinimo.TabIndex = 3
        Me.chkMinimo.Text = "Bajo minimo"
        '
        'cmdConsultar
        '
        Me.cmdConsultar.Location = New System.Drawing.Point(410, 35)
        Me.cmdConsultar.Name = "cmdConsultar"
        Me.cmdConsultar.Size = New System.Drawing.Size(90, 25)
        Me.cmdConsultar.TabIndex = 4
        Me.cmdConsultar.Text = "Consultar"
        '
        'dgvExistencias
        '
        Me.dgvExistencias.AllowUserToAddRows = False
        Me.dgvExistencias.AllowUserToDeleteRows = False
        Me.dgvExistencias.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvExistencias.MultiSelect = False
        Me.dgvExistencias.Name = "dgvExistencias"
        Me.dgvExistencias.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvExistencias.TabIndex = 5
        '
        'usrExistenciaMinima
        '
        Me.Controls.Add(Me.dgvExistencias)
        Me.Controls.Add(Me.pnlFiltros)
        Me.Name = "usrExistenciaMinima"
        Me.Size = New System.Drawing.Size(700, 500)

    End Sub
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents lblZona As System.Windows.Forms.Label
    Friend WithEvents cboZona As System.Windows.Forms.ComboBox
    Friend WithEvents lblAlmacen As System.Windows.Forms.Label
    Friend WithEvents cboAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents cboProducto As System.Windows.Forms.ComboBox
    Friend WithEvents chkMinimo As System.Windows.Forms.CheckBox
    Friend WithEvents cmdConsultar As System.Windows.Forms.Button
    Friend WithEvents dgvExistencias As System.Windows.Forms.DataGridView
End Class
