''' <summary>
''' Covers the stock review and movement log screens, opened by opc11 and opc12. The checks compare
''' the screens with the service's stock and adjustment counter and with the printed reports. Both
''' properties find their control by name on each access, so they work whichever screen was opened
''' last.
''' </summary>
Public Class InventariosTests
    Inherits Entorno

    Private ReadOnly Property Existencias As usrExistenciaMinima
        Get
            Return Control(Of usrExistenciaMinima)("ReOrden")
        End Get
    End Property

    Private ReadOnly Property Bitacora As usrReporteMovimientos
        Get
            Return Control(Of usrReporteMovimientos)("Movimientos")
        End Get
    End Property

    <Fact>
    Public Sub Revision_AjustaLaDiferenciaContadaImprimeYSeVeEnLaBitacora()
        Abre()
        Clic(Control(Of Button)("opc11"))
        Clic(Existencias.cmdConsultar)
        Assert.Equal({"10", "11"}, Columna(Existencias.dgvExistencias, "NOPRODUCTO"))
        ' REVISION starts at the current stock, 25 and 20. Counting 22 for product 10 gives an
        ' adjustment of 22 - 25 = -3, and only that changed row counts as a product.
        Assert.Equal({"25", "20"}, Columna(Existencias.dgvExistencias, "REVISION"))
        Existencias.dgvExistencias.Rows(0).Cells("REVISION").Value = "22"
        Boton("Revision")
        Assert.Equal("Ajuste 1 registrado: 1 productos de ALMACEN CENTRAL LAGUNA", Mensaje)
        Assert.Equal(22, Servidor.Servicio.Existencia(1, 10))
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptAjustes.txt")
        Assert.Equal(2, Impreso.Length)
        Assert.StartsWith("ALMACEN CENTRAL LAGUNA" & vbTab & "AJUSTE" & vbTab & "TERMO ACERO 500 ML" & vbTab & "-3" & vbTab, Impreso(1))
        ' The grid reloads, so EXISTENCIA shows the adjusted 22, and the log then lists that
        ' single AJUSTE as -3.00.
        Assert.Equal({"22", "20"}, Columna(Existencias.dgvExistencias, "EXISTENCIA"))
        Clic(Control(Of Button)("opc12"))
        Boton("Consultar")
        Assert.Equal({"AJUSTE"}, Columna(Bitacora.dgvMovimientos, "TIPO_MOVIMIENTO"))
        Assert.Equal({"-3.00"}, Columna(Bitacora.dgvMovimientos, "CANTIDAD"))
    End Sub

    <Fact>
    Public Sub ExistenciaMinima_FiltraBajoMinimoYSinDiferenciasNoAjusta()
        Abre()
        Clic(Control(Of Button)("opc11"))
        ' With the minimum filter only product 10 is below its minimum. Unedited counts equal
        ' stock, so Revision finds nothing and the adjustment counter stays at 0.
        Existencias.chkMinimo.Checked = True
        Clic(Existencias.cmdConsultar)
        Assert.Equal({"10"}, Columna(Existencias.dgvExistencias, "NOPRODUCTO"))
        Assert.True(Existencias.dgvExistencias.Columns("EXISTENCIA").ReadOnly)
        Boton("Revision")
        Assert.Equal("No hay diferencias que ajustar", Mensaje)
        Assert.Equal(0, Servidor.Servicio.ultimoajuste())
    End Sub

    <Fact>
    Public Sub SinPermisoDeCompras_NoHayRevision()
        ' Without the Compras permission the bar has no Revision button.
        Abre(TodosLosPermisos.Replace("Compras=True|", ""))
        Clic(Control(Of Button)("opc11"))
        Assert.Empty(Forma.Controls.Find("btnRevision", True))
    End Sub

    <Fact>
    Public Sub Bitacora_PorTipoYProductoYLosCanjesConSusColumnas()
        Abre()
        Clic(Control(Of Button)("opc12"))
        Bitacora.cboAlmacen.SelectedValue = "2"
        Bitacora.dtpDesde.Value = #11/1/2026#
        ' Type 3 in warehouse 2 returns the merma. Type 0 admits any type, here narrowed by
        ' product to the traspaso.
        Bitacora.cboTipo.SelectedValue = "3"
        Boton("Consultar")
        Assert.Equal({"Merma 2 Gorra manchada"}, Columna(Bitacora.dgvMovimientos, "COMENTARIOS"))
        Bitacora.cboTipo.SelectedValue = "0"
        Bitacora.cboProducto.SelectedValue = "10"
        Boton("Consultar")
        Assert.Equal({"TRASPASO"}, Columna(Bitacora.dgvMovimientos, "TIPO_MOVIMIENTO"))
        Bitacora.cboProducto.SelectedValue = "0"
        ' Type 5 lists canjes with card, client, canje and points columns, and the printed row
        ' ends with the same values.
        Bitacora.cboTipo.SelectedValue = "5"
        Boton("Consultar")
        Assert.Equal({"100001"}, Columna(Bitacora.dgvMovimientos, "TARJETA"))
        Assert.Equal({"MARIA LOPEZ GARCIA"}, Columna(Bitacora.dgvMovimientos, "CLIENTE"))
        Assert.Equal({"1"}, Columna(Bitacora.dgvMovimientos, "CANJE"))
        Assert.Equal({"300"}, Columna(Bitacora.dgvMovimientos, "PUNTOS"))
        Boton("Imprimir")
        Dim Impreso() As String = File.ReadAllLines(Reportes & "rptBitacora.txt")
        Assert.Equal(2, Impreso.Length)
        Assert.EndsWith(vbTab & "100001" & vbTab & "MARIA LOPEZ GARCIA" & vbTab & "1" & vbTab & "0" & vbTab & "300", Impreso(1))
    End Sub
End Class
