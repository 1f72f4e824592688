''' <summary>
''' Drives the program's forms against local MariaDB databases and checks what they show or write.
''' SetUp reloads the articulos catalog with the same two rows before every test, and TearDown
''' closes every open form so no window outlives its test. Leer is the one database helper, used
''' both to seed or clear tables and to read them back. The STA apartment is what Windows Forms
''' controls require.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class FormulariosTests

    Const Articulos As String = "Server=127.0.0.1;Database=articulos;Uid=jet;sslmode=none;"
    Const Sucursal As String = "Server=127.0.0.1;Database=sucursal1;Uid=sucursal1;Pwd=DB_PASSWORD;sslmode=Required;"
    Const Insertar As String = "INSERT INTO articulos (cod_art, descripcion, desprov, stock, costo, costototal) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)"

    Private Shared Function Leer(conexion As String, sql As String, ParamArray valores() As Object) As DataTable
        Dim tabla As New DataTable
        Using cn As New MySqlConnection(conexion), cmd As New MySqlCommand(sql, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            Call New MySqlDataAdapter(cmd).Fill(tabla)
        End Using
        Return tabla
    End Function

    ' Two catalog rows in the Access stand-in: one with a fractional stock and an empty text field.
    <SetUp>
    Public Sub CargarCatalogo()
        Leer(Articulos, "DELETE FROM articulos")
        Leer(Articulos, Insertar, "A1", "MARTILLO", "", 2.5, 100.25, 110.5)
        Leer(Articulos, Insertar, "A2", "CLAVOS", "FERRETERIA SUR", 40, 3, 3.3)
    End Sub

    <TearDown>
    Public Sub CerrarFormularios()
        ' Copies the list first because closing a form removes it from OpenForms, which would
        ' break the enumeration.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    <TestCase(GetType(Presupuestos)), TestCase(GetType(Remitos))>
    Public Sub AbreConCadaControlDeclarado(tipo As Type)
        Dim f = CType(Activator.CreateInstance(tipo), Form)
        f.Show()
        ' Checks only non-public instance properties declared on the form type itself; each
        ' Control-typed one must be set, inside the form and visible, and the property name labels
        ' any failure.
        For Each p In tipo.GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly)
            If GetType(Control).IsAssignableFrom(p.PropertyType) Then
                Dim c = CType(p.GetValue(f), Control)
                Assert.That(c IsNot Nothing AndAlso f.Contains(c) AndAlso c.Visible, p.Name)
            End If
        Next
    End Sub

    <Test>
    Public Sub PresupuestosMuestraLaFechaYElCatalogo()
        Dim f As New Presupuestos
        f.Show()
        Assert.That(f.Controls.Find("txtFecha", True)(0).Text, [Is].EqualTo(Today.ToShortDateString()))
        Dim grilla = CType(f.Controls.Find("DataGridView1", True)(0), DataGridView)
        ' Skips the grid's new-row placeholder, so only the seeded codes remain, expected in the
        ' order A1, A2.
        Dim codigos = grilla.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("cod_art").Value)
        Assert.That(codigos, [Is].EqualTo({"A1", "A2"}))
    End Sub

    <Test>
    Public Sub RemitosMuestraLaFechaEnElTitulo()
        Dim f As New Remitos
        f.Show()
        Assert.That(f.Text, [Is].EqualTo(Today.ToShortDateString()))
    End Sub

    <Test>
    Public Sub BtnWWWAbreLaPaginaDelDolar()
        Dim f As New Presupuestos
        f.Show()
        CType(f.Controls.Find("btnWWW", True)(0), Button).PerformClick()
        Assert.That(Application.OpenForms.OfType(Of navegadorWeb)().Count(), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub MigracionReemplazaElCatalogoDeLaSucursal()
        Leer(Sucursal, "DELETE FROM articulos")
        Leer(Sucursal, Insertar, "VIEJO", "BORRADO", "X", 1, 1, 1)
        Dim f As New Migracion
        f.Show()
        Dim copia = Leer(Sucursal, "SELECT cod_art, descripcion, desprov, stock, costo, costototal FROM articulos ORDER BY cod_art")
        ' The seeded VIEJO row must be gone, and the empty desprov of A1 shows up as nothing
        ' between two pipes.
        Assert.That(copia.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)),
                    [Is].EqualTo({"A1|MARTILLO||2.5|100.25|110.5", "A2|CLAVOS|FERRETERIA SUR|40|3|3.3"}))
    End Sub

    ' An empty Access cell stops the copy: the caller gets False once the message is closed.
    <Test>
    Public Sub MigracionDevuelveFalseSiUnaFilaFalla()
        Leer(Articulos, "UPDATE articulos SET costo = NULL WHERE cod_art = 'A2'")
        Using aviso As New Timer With {.Interval = 100}
            ' Tick runs on the UI thread, so while the call below waits on the AVISO window this
            ' closes it within about 100 ms and lets the call return.
            AddHandler aviso.Tick, Sub() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "AVISO")?.Close()
            aviso.Start()
            Dim espera As New esperePlis1
            espera.Show()
            espera.EliminarDBArticulosSQL()
            Assert.That(espera.AgregarDBArticulosSQL(), [Is].False)
        End Using
    End Sub

End Class
