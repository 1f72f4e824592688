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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtFecha = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.btnActualizarPrecio = New System.Windows.Forms.Button()
        Me.btnAgregarArticulo = New System.Windows.Forms.Button()
        Me.Text13 = New System.Windows.Forms.TextBox()
        Me.Text15 = New System.Windows.Forms.TextBox()
        Me.Text10 = New System.Windows.Forms.TextBox()
        Me.Text11 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.text12 = New System.Windows.Forms.TextBox()
        Me.text17 = New System.Windows.Forms.TextBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblNeto = New System.Windows.Forms.Label()
        Me.lblIva = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.btnRemito = New System.Windows.Forms.Button()
        Me.btnAgregarCliente = New System.Windows.Forms.Button()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.txtPresupuesto = New System.Windows.Forms.TextBox()
        Me.btnBuscaRem = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnConvertDolar = New System.Windows.Forms.Button()
        Me.btnWWW = New System.Windows.Forms.Button()
        Me.btnActuDolar = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtDolar = New System.Windows.Forms.TextBox()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnActualizar = New System.Windows.Forms.Button()
        Me.lblTipoComp = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtDesc = New System.Windows.Forms.TextBox()
        Me.lblTotalCDesc = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFecha
        '
        Me.txtFecha.Location = New System.Drawing.Point(12, 12)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Size = New System.Drawing.Size(100, 20)
        Me.txtFecha.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(118, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(324, 158)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(87, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Label6"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(193, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Label5"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(112, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(218, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Label1"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(112, 77)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 7
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(218, 77)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 8
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(6, 106)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 9
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(112, 106)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 10
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(218, 106)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 11
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(6, 132)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(448, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 23)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Label8"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.TextBox15)
        Me.GroupBox2.Controls.Add(Me.TextBox14)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.TextBox13)
        Me.GroupBox2.Location = New System.Drawing.Point(554, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(324, 158)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Button2"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(87, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(193, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Label10"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 23)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Label11"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(112, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 23)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Label12"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(218, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 23)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Label13"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 77)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 23)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Label14"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(112, 77)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 7
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(218, 77)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 8
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(6, 106)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 9
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(112, 106)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 10
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(218, 106)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 11
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(6, 132)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 12
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(884, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 176)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 23)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Label15"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(118, 176)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton2.TabIndex = 6
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(228, 176)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton1.TabIndex = 7
        Me.RadioButton1.Text = "RadioButton1"
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(338, 176)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 8
        Me.btnCancelar.Text = "Cancelar"
        '
        'DataGridView3
        '
        Me.DataGridView3.Location = New System.Drawing.Point(419, 176)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView3.TabIndex = 9
        '
        'btnCerrar
        '
        Me.btnCerrar.Location = New System.Drawing.Point(665, 176)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(75, 23)
        Me.btnCerrar.TabIndex = 10
        Me.btnCerrar.Text = "Cerrar"
        '
        'DataGridView2
        '
        Me.DataGridView2.Location = New System.Drawing.Point(746, 176)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView2.TabIndex = 11
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(12, 332)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 12
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(118, 332)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 13
        '
        'btnActualizarPrecio
        '
        Me.btnActualizarPrecio.Location = New System.Drawing.Point(224, 332)
        Me.btnActualizarPrecio.Name = "btnActualizarPrecio"
        Me.btnActualizarPrecio.Size = New System.Drawing.Size(135, 23)
        Me.btnActualizarPrecio.TabIndex = 14
        Me.btnActualizarPrecio.Text = "Actualizar Precio"
        '
        'btnAgregarArticulo
        '
        Me.btnAgregarArticulo.Location = New System.Drawing.Point(365, 332)
        Me.btnAgregarArticulo.Name = "btnAgregarArticulo"
        Me.btnAgregarArticulo.Size = New System.Drawing.Size(128, 23)
        Me.btnAgregarArticulo.TabIndex = 15
        Me.btnAgregarArticulo.Text = "Agregar Articulo"
        '
        'Text13
        '
        Me.Text13.Location = New System.Drawing.Point(499, 332)
        Me.Text13.Name = "Text13"
        Me.Text13.Size = New System.Drawing.Size(100, 20)
        Me.Text13.TabIndex = 16
        '
        'Text15
        '
        Me.Text15.Location = New System.Drawing.Point(605, 332)
        Me.Text15.Name = "Text15"
        Me.Text15.Size = New System.Drawing.Size(100, 20)
        Me.Text15.TabIndex = 17
        '
        'Text10
        '
        Me.Text10.Location = New System.Drawing.Point(711, 332)
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(100, 20)
        Me.Text10.TabIndex = 18
        '
        'Text11
        '
        Me.Text11.Location = New System.Drawing.Point(817, 332)
        Me.Text11.Name = "Text11"
        Me.Text11.Size = New System.Drawing.Size(100, 20)
        Me.Text11.TabIndex = 19
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 361)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 23)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Label16"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(118, 361)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 23)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Label17"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(224, 361)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 22
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(330, 361)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 23)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "Label19"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(436, 361)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 24
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(542, 361)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 23)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Label18"
        '
        'DataGridView1
        '
        Me.DataGridView1.Location = New System.Drawing.Point(648, 361)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView1.TabIndex = 26
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(894, 361)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 23)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Label20"
        '
        'text12
        '
        Me.text12.Location = New System.Drawing.Point(12, 517)
        Me.text12.Name = "text12"
        Me.text12.Size = New System.Drawing.Size(100, 20)
        Me.text12.TabIndex = 28
        '
        'text17
        '
        Me.text17.Location = New System.Drawing.Point(118, 517)
        Me.text17.Name = "text17"
        Me.text17.Size = New System.Drawing.Size(100, 20)
        Me.text17.TabIndex = 29
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(224, 517)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(100, 23)
        Me.lblTotal.TabIndex = 30
        Me.lblTotal.Text = "Total"
        '
        'lblNeto
        '
        Me.lblNeto.Location = New System.Drawing.Point(330, 517)
        Me.lblNeto.Name = "lblNeto"
        Me.lblNeto.Size = New System.Drawing.Size(100, 23)
        Me.lblNeto.TabIndex = 31
        Me.lblNeto.Text = "Neto"
        '
        'lblIva
        '
        Me.lblIva.Location = New System.Drawing.Point(436, 517)
        Me.lblIva.Name = "lblIva"
        Me.lblIva.Size = New System.Drawing.Size(100, 23)
        Me.lblIva.TabIndex = 32
        Me.lblIva.Text = "Iva"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(542, 517)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 23)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "Label24"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(648, 517)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 23)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "Label21"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(754, 517)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 35
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(860, 517)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 36
        '
        'btnRemito
        '
        Me.btnRemito.Location = New System.Drawing.Point(12, 546)
        Me.btnRemito.Name = "btnRemito"
        Me.btnRemito.Size = New System.Drawing.Size(75, 23)
        Me.btnRemito.TabIndex = 37
        Me.btnRemito.Text = "Remito"
        '
        'btnAgregarCliente
        '
        Me.btnAgregarCliente.Location = New System.Drawing.Point(93, 546)
        Me.btnAgregarCliente.Name = "btnAgregarCliente"
        Me.btnAgregarCliente.Size = New System.Drawing.Size(121, 23)
        Me.btnAgregarCliente.TabIndex = 38
        Me.btnAgregarCliente.Text = "Agregar Cliente"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(220, 546)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 39
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(326, 546)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 40
        '
        'btnImprimir
        '
        Me.btnImprimir.Location = New System.Drawing.Point(432, 546)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(75, 23)
        Me.btnImprimir.TabIndex = 41
        Me.btnImprimir.Text = "Imprimir"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(513, 546)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(100, 20)
        Me.TextBox22.TabIndex = 42
        '
        'txtPresupuesto
        '
        Me.txtPresupuesto.Location = New System.Drawing.Point(619, 546)
        Me.txtPresupuesto.Name = "txtPresupuesto"
        Me.txtPresupuesto.Size = New System.Drawing.Size(100, 20)
        Me.txtPresupuesto.TabIndex = 43
        '
        'btnBuscaRem
        '
        Me.btnBuscaRem.Location = New System.Drawing.Point(725, 546)
        Me.btnBuscaRem.Name = "btnBuscaRem"
        Me.btnBuscaRem.Size = New System.Drawing.Size(79, 23)
        Me.btnBuscaRem.TabIndex = 44
        Me.btnBuscaRem.Text = "Busca Rem"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(810, 546)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 23)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "Label31"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(12, 575)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 23)
        Me.Label25.TabIndex = 46
        Me.Label25.Text = "Label25"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnConvertDolar)
        Me.GroupBox3.Controls.Add(Me.btnWWW)
        Me.GroupBox3.Controls.Add(Me.btnActuDolar)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.txtDolar)
        Me.GroupBox3.Location = New System.Drawing.Point(118, 575)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(292, 77)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'btnConvertDolar
        '
        Me.btnConvertDolar.Location = New System.Drawing.Point(6, 19)
        Me.btnConvertDolar.Name = "btnConvertDolar"
        Me.btnConvertDolar.Size = New System.Drawing.Size(107, 23)
        Me.btnConvertDolar.TabIndex = 0
        Me.btnConvertDolar.Text = "Convert Dolar"
        '
        'btnWWW
        '
        Me.btnWWW.Location = New System.Drawing.Point(119, 19)
        Me.btnWWW.Name = "btnWWW"
        Me.btnWWW.Size = New System.Drawing.Size(75, 23)
        Me.btnWWW.TabIndex = 1
        Me.btnWWW.Text = "WWW"
        '
        'btnActuDolar
        '
        Me.btnActuDolar.Location = New System.Drawing.Point(200, 19)
        Me.btnActuDolar.Name = "btnActuDolar"
        Me.btnActuDolar.Size = New System.Drawing.Size(86, 23)
        Me.btnActuDolar.TabIndex = 2
        Me.btnActuDolar.Text = "Actu Dolar"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(6, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 23)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Label26"
        '
        'txtDolar
        '
        Me.txtDolar.Location = New System.Drawing.Point(112, 48)
        Me.txtDolar.Name = "txtDolar"
        Me.txtDolar.Size = New System.Drawing.Size(100, 20)
        Me.txtDolar.TabIndex = 4
        '
        'DataGridView4
        '
        Me.DataGridView4.Location = New System.Drawing.Point(416, 575)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView4.TabIndex = 48
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(662, 575)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 49
        Me.Button3.Text = "Button3"
        '
        'btnActualizar
        '
        Me.btnActualizar.Location = New System.Drawing.Point(743, 575)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(86, 23)
        Me.btnActualizar.TabIndex = 50
        Me.btnActualizar.Text = "Actualizar"
        '
        'lblTipoComp
        '
        Me.lblTipoComp.Location = New System.Drawing.Point(835, 575)
        Me.lblTipoComp.Name = "lblTipoComp"
        Me.lblTipoComp.Size = New System.Drawing.Size(100, 23)
        Me.lblTipoComp.TabIndex = 51
        Me.lblTipoComp.Text = "Tipo Comp"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 731)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "Button4"
        '
        'txtDesc
        '
        Me.txtDesc.Location = New System.Drawing.Point(93, 731)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(100, 20)
        Me.txtDesc.TabIndex = 53
        '
        'lblTotalCDesc
        '
        Me.lblTotalCDesc.Location = New System.Drawing.Point(199, 731)
        Me.lblTotalCDesc.Name = "lblTotalCDesc"
        Me.lblTotalCDesc.Size = New System.Drawing.Size(100, 23)
        Me.lblTotalCDesc.TabIndex = 54
        Me.lblTotalCDesc.Text = "Total CDesc"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(305, 731)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "Label7"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(411, 731)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 23)
        Me.Label22.TabIndex = 56
        Me.Label22.Text = "Label22"
        '
        'Presupuestos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1017, 766)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblTotalCDesc)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.lblTipoComp)
        Me.Controls.Add(Me.btnActualizar)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.btnBuscaRem)
        Me.Controls.Add(Me.txtPresupuesto)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.btnAgregarCliente)
        Me.Controls.Add(Me.btnRemito)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lblIva)
        Me.Controls.Add(Me.lblNeto)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.text17)
        Me.Controls.Add(Me.text12)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Text11)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Text15)
        Me.Controls.Add(Me.Text13)
        Me.Controls.Add(Me.btnAgregarArticulo)
        Me.Controls.Add(Me.btnActualizarPrecio)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtFecha)
        Me.Name = "Presupuestos"
        Me.Text = "Presupuestos"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Friend WithEvents lets the Handles clauses of the event procedures bind to these controls.
    ''' Assigning another control to one of these fields moves its handlers to the new control.
    ''' </summary>
    Friend WithEvents txtFecha As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GroupBox1, GroupBox2 and GroupBox3 hold their children in their own Controls collections, so
    ''' those children's Location values are offsets inside the group box, and moving or hiding a
    ''' group box carries all its children with it.
    ''' </summary>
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
    ''' <summary>
    ''' Each grid went through BeginInit and EndInit in InitializeComponent, so its designer
    ''' properties were applied as one batch before it was laid out.
    ''' </summary>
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
    ''' <summary>
    ''' DataGridView1 is the only grid that gets data in this file: Load binds it to a DataTable
    ''' read from the articulos table, while DataGridView2, DataGridView3 and DataGridView4 get no
    ''' DataSource here.
    ''' </summary>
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
    ''' <summary>
    ''' Creating these connection objects only stores their connection strings; no database file is
    ''' touched until Open is called, and in this file only conexart is opened, in Load. As form
    ''' fields they live as long as the form instance.
    ''' </summary>
    Dim conexpre As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\Presupuestos.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>;")
    Dim conexhis As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\Historial.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>")
    Dim conexcaj As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\CajaDiaria.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>")
    Dim conexcli As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\Clientes.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>")
    Dim conexopc As New OleDbConnection("Provider=Microsoft.JET.OLEDB.4.0;Data Source=\\servidor.example\AA.NET\Bases\Opcion.mdb;Jet OLEDB:Database Password=<DB_PASSWORD>")
    'variables para calcular el iva
    Dim cantidad As Double 'Variable donde se cargan los datos de la planilla para Cantidad
    ''' <summary>
    ''' As form-level fields these keep their last value between events, so a calculation that reads
    ''' one before assigning it sees the value left by the previous calculation, or zero on a newly
    ''' created form.
    ''' </summary>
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

    ''' <summary>
    ''' Load runs once per form instance, after New has built the controls and before the form is
    ''' first shown, so the date and the article grid are already filled when the window appears.
    ''' </summary>
    Private Sub Presupuestos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ToShortDateString formats with the current culture's short date pattern, so the text
        ' differs between machines with different regional settings, and any code that parses
        ' txtFecha back must use that same culture.
        txtFecha.Text = Today.ToShortDateString()

        ' Open sits before the Try, so if the share or file cannot be opened the exception leaves
        ' Load here, the Finally is never entered and DataGridView1 stays unbound.
        conexart.Open()

        ' A new DataTable is created on each Load, so every new form instance reads the table
        ' afresh instead of reusing rows from an earlier one.
        Dim tabla As New DataTable
        ' SELECT * copies every row and column of articulos, so the grid's automatically generated
        ' columns follow the table's schema; a column added in the database appears in the grid
        ' without code changes.
        Dim adaptador As New OleDbDataAdapter("SELECT * FROM articulos", conexart)

        Try
            ' Because the connection is already open, Fill leaves it open when it returns, which
            ' is why the Finally closes it; given a closed connection, Fill would open and close
            ' it by itself.
            adaptador.Fill(tabla)
        Finally
            ' Closing in Finally releases the articles file whether Fill succeeds or throws, so
            ' the form does not keep that database open while it sits on screen.
            conexart.Close()
        End Try

        ' The DataTable holds its own in-memory copy of the rows, so the grid keeps showing them
        ' after the connection is closed; edits made in the grid change only this table unless
        ' other code writes them back.
        DataGridView1.DataSource = tabla
    End Sub

    ''' <summary>
    ''' Clicking btnWWW only calls Show on navegadorWeb; this handler passes it no data from the
    ''' form, such as the dollar value in txtDolar.
    ''' </summary>
    Private Sub btnWWW_Click(sender As Object, e As EventArgs) Handles btnWWW.Click
        navegadorWeb.Show()
    End Sub

End Class
