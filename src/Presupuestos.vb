Imports System.Data.OleDb
Imports System.Drawing.Graphics
Imports System.Drawing.Color
Imports System.Drawing.Point
Imports System.Drawing.Printing.StandardPrintController
Imports Microsoft.Reporting.WinForms.ReportDataSource
Imports Microsoft.Reporting.WinForms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Presupuestos
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets the Handles clauses of the event procedures bind to these controls.
    ''' Assigning another control to one of these fields moves its handlers to the new control.
    ''' </summary>
    Friend WithEvents txtFecha As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents btnActualizarPrecio As System.Windows.Forms.Button
    Friend WithEvents btnAgregarArticulo As System.Windows.Forms.Button
    Friend WithEvents Text13 As System.Windows.Forms.TextBox
    Friend WithEvents Text15 As System.Windows.Forms.TextBox
    Friend WithEvents Text10 As System.Windows.Forms.TextBox
    Friend WithEvents Text11 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents text12 As System.Windows.Forms.TextBox
    Friend WithEvents text17 As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblNeto As System.Windows.Forms.Label
    Friend WithEvents lblIva As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents btnRemito As System.Windows.Forms.Button
    Friend WithEvents btnAgregarCliente As System.Windows.Forms.Button
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents txtPresupuesto As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscaRem As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnConvertDolar As System.Windows.Forms.Button
    Friend WithEvents btnWWW As System.Windows.Forms.Button
    Friend WithEvents btnActuDolar As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtDolar As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnActualizar As System.Windows.Forms.Button
    Friend WithEvents lblTipoComp As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalCDesc As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

    Dim l As LoginClass
    ''' <summary>
    ''' Each database is a separate Jet file on a network share, so every query fails if the share
    ''' cannot be reached when its connection opens. The Jet 4.0 provider exists only as 32-bit, so
    ''' the process must run as x86.
    ''' </summary>
    Dim conexart As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\Articulos.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>")
    Dim conexpre As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\Presupuestos.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>;")
    Dim conexhis As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\Historial.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>")
    Dim conexcaj As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\CajaDiaria.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>")
    Dim conexcli As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\Clientes.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>")
    Dim conexopc As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\Opcion.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>")
    'variables para calcular el iva
    Dim cantidad As Double 'Variable donde se cargan los datos de la planilla para Cantidad
    Dim unitarioconiva As Double 'Precio unitario obtenido en la planilla con iva incluido
    Dim precioconiva As Double 'Precio obtenido en la planilla con iva incluido
    Dim iva As Double 'Caja de Iva. Los controles desactivados no pasan los datos. Para pasarlos manualmente hay que habilitarlo temporalmente
    Dim unitariosiniva As Double 'Precio unitario sin iva incluido
    Dim preciosiniva As Double 'Precio sin iva incluido
    Dim ivaunitario As Double 'Iva unitario
    ''' <summary>
    ''' These totals are Double fields of the form instance, so they start at zero for each new form
    ''' and keep growing until reset. Double sums of money carry binary rounding, so round before
    ''' showing, printing or comparing them.
    ''' </summary>
    Dim totalconiva As Double 'Totalizador con iva incluido
    Dim totalsiniva As Double 'Totalizador sin iva incluido
    Dim ivatotal As Double 'Totalizador de iva
    Dim itc As Double 'Totalizador de articulos por ticket
    Dim itcart As Double 'Totalizador de articulos por ticket

    Dim itctotal As Double 'Totalizador de articulos mas descuento

    ''' <summary>
    ''' The figures are kept apart by VAT rate so each rate's net and tax can be shown on its own; a
    ''' line must be added to the accumulators of its own rate only.
    ''' </summary>
    Dim iva10 As Double 'Totalizador de IVA 10% del punto e ventas
    Dim iva10tot As Double 'Totalizador de IVA 10% del punto de ventas
    Dim neto10 As Double 'Totalizador de NETO 10% del punto de ventas
    Dim iva21 As Double 'Totalizador de IVA 21% del punto de ventas
    Dim iva21tot As Double 'Totalizador de IVA 21% del punto de ventas
    Dim neto21 As Double 'Totalizador de NETO 21% del punto de ventas

    ''' <summary>
    ''' InitializeComponent creates the controls declared above; any code that reads them must run
    ''' after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Form release its handle and child controls even if disposing the
        ' components throws.
        Try
            ' components stays Nothing when the designer added no non-visual components, so it is
            ' checked before use.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
