Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports QRCoder
Imports System.Net.Mail
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Migracion
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses attach to them, and removing it from a
    ''' control breaks every handler written against that control.
    ''' </summary>
    Friend WithEvents txtFecha As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents txtHermoso As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents btnCancelar As Button
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents btnCerrar As Button
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents btnActualizarPrecio As System.Windows.Forms.Button
    Friend WithEvents btnAgregarArticulo As System.Windows.Forms.Button
    Friend WithEvents Text13 As System.Windows.Forms.TextBox
    Friend WithEvents Text15 As System.Windows.Forms.TextBox
    Friend WithEvents Text10 As System.Windows.Forms.TextBox
    Friend WithEvents Text11 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label20 As Label
    Friend WithEvents text12 As TextBox
    Friend WithEvents text17 As TextBox
    Friend WithEvents lblTotal As Label
    Friend WithEvents lblNeto As Label
    Friend WithEvents lblIva As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents btnRemito As Button
    Friend WithEvents btnAgregarCliente As Button
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents btnImprimir As Button
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents txtRemito As TextBox
    Friend WithEvents btnBuscaRem As Button
    Friend WithEvents Label31 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents btnConvertDolar As Button
    Friend WithEvents btnWWW As Button
    Friend WithEvents btnActuDolar As Button
    Friend WithEvents Label26 As Label
    Friend WithEvents txtDolar As TextBox
    Friend WithEvents DataGridView4 As DataGridView
    Friend WithEvents btnListado As Button
    Friend WithEvents btnAnular As Button
    Friend WithEvents lblTipoComp As Label
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents lblTotalCDesc As Label
    Friend WithEvents txtDesc As TextBox
    Friend WithEvents txtCosto As TextBox
    Friend WithEvents lblCostoTotal As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents txtGancedo As TextBox

    ' Variables para articulos traidos de la base de datos.
    Dim cantidad As Double
    ''' <summary>
    ''' These are form fields, so their values carry over from one event to the next. A running sum
    ''' continues into the next note unless it is set back to zero first. Double arithmetic is
    ''' binary, so money sums can land a fraction of a cent off and need rounding before display or
    ''' storage.
    ''' </summary>
    Dim unitarioconiva, precioconiva, iva, unitariosiniva, preciosiniva As Double
    Dim ivaunitario, totalconiva, totalsiniva, ivatotal As Double
    Dim preciocosto, preciocostototal As Double
    Dim preciocontadounitario As Double
    Dim preciocontadototal As Double
    Dim itc, itcart, itctotal As Double
    ''' <summary>
    ''' At 21%, a net of 100 carries 21 of VAT for a total of 121. At 10.5%, the same net carries
    ''' 10.5 for a total of 110.5.
    ''' </summary>
    Dim iva10, iva10tot, neto10, iva21, iva21tot, neto21 As Double

    ' Variables utilizadas para carga general de articulos
    Dim BaseImp105, Importe105, BaseImp21, Importe21, TotalCliente, TotalRemito As Double
    Dim ArtCDesc, TotalCDesc As Double

End Class
