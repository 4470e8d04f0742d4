<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFechaHora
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DTHora = New System.Windows.Forms.DateTimePicker()
        Me.DTFecha = New System.Windows.Forms.DateTimePicker()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.txtPulsos = New System.Windows.Forms.TextBox()
        Me.txtBanderazo = New System.Windows.Forms.TextBox()
        Me.txtValUni = New System.Windows.Forms.TextBox()
        Me.txtMinima = New System.Windows.Forms.TextBox()
        Me.txtPuertaPuerta = New System.Windows.Forms.TextBox()
        Me.txtAeropuerto = New System.Windows.Forms.TextBox()
        Me.txtNocturnoFestivo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtFestivos = New System.Windows.Forms.TextBox()
        Me.btnSubirTrama = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtUnidad = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtTiempo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDIasSemana = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DTHora)
        Me.GroupBox1.Controls.Add(Me.DTFecha)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(27, 18)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Size = New System.Drawing.Size(896, 107)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fecha y Hora"
        '
        'DTHora
        '
        Me.DTHora.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DTHora.Location = New System.Drawing.Point(525, 41)
        Me.DTHora.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DTHora.Name = "DTHora"
        Me.DTHora.Size = New System.Drawing.Size(339, 38)
        Me.DTHora.TabIndex = 2
        '
        'DTFecha
        '
        Me.DTFecha.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DTFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTFecha.Location = New System.Drawing.Point(9, 41)
        Me.DTFecha.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DTFecha.Name = "DTFecha"
        Me.DTFecha.Size = New System.Drawing.Size(406, 38)
        Me.DTFecha.TabIndex = 1
        '
        'txtPulsos
        '
        Me.txtPulsos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPulsos.Location = New System.Drawing.Point(815, 148)
        Me.txtPulsos.MaxLength = 4
        Me.txtPulsos.Name = "txtPulsos"
        Me.txtPulsos.Size = New System.Drawing.Size(100, 35)
        Me.txtPulsos.TabIndex = 5
        Me.txtPulsos.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "250"
        Me.txtPulsos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBanderazo
        '
        Me.txtBanderazo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBanderazo.Location = New System.Drawing.Point(225, 142)
        Me.txtBanderazo.MaxLength = 3
        Me.txtBanderazo.Name = "txtBanderazo"
        Me.txtBanderazo.Size = New System.Drawing.Size(100, 35)
        Me.txtBanderazo.TabIndex = 3
        Me.txtBanderazo.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "28"
        Me.txtBanderazo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValUni
        '
        Me.txtValUni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValUni.Location = New System.Drawing.Point(225, 204)
        Me.txtValUni.MaxLength = 3
        Me.txtValUni.Name = "txtValUni"
        Me.txtValUni.Size = New System.Drawing.Size(100, 35)
        Me.txtValUni.TabIndex = 7
        Me.txtValUni.Text = "147"
        Me.txtValUni.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMinima
        '
        Me.txtMinima.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinima.Location = New System.Drawing.Point(490, 207)
        Me.txtMinima.MaxLength = 3
        Me.txtMinima.Name = "txtMinima"
        Me.txtMinima.Size = New System.Drawing.Size(100, 35)
        Me.txtMinima.TabIndex = 6
        Me.txtMinima.Text = "50"
        Me.txtMinima.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPuertaPuerta
        '
        Me.txtPuertaPuerta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuertaPuerta.Location = New System.Drawing.Point(327, 331)
        Me.txtPuertaPuerta.MaxLength = 6
        Me.txtPuertaPuerta.Name = "txtPuertaPuerta"
        Me.txtPuertaPuerta.Size = New System.Drawing.Size(100, 35)
        Me.txtPuertaPuerta.TabIndex = 11
        Me.txtPuertaPuerta.Text = "1300"
        Me.txtPuertaPuerta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAeropuerto
        '
        Me.txtAeropuerto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAeropuerto.Location = New System.Drawing.Point(815, 275)
        Me.txtAeropuerto.MaxLength = 6
        Me.txtAeropuerto.Name = "txtAeropuerto"
        Me.txtAeropuerto.Size = New System.Drawing.Size(100, 35)
        Me.txtAeropuerto.TabIndex = 10
        Me.txtAeropuerto.Text = "7400"
        Me.txtAeropuerto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNocturnoFestivo
        '
        Me.txtNocturnoFestivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNocturnoFestivo.Location = New System.Drawing.Point(327, 269)
        Me.txtNocturnoFestivo.MaxLength = 4
        Me.txtNocturnoFestivo.Name = "txtNocturnoFestivo"
        Me.txtNocturnoFestivo.Size = New System.Drawing.Size(100, 35)
        Me.txtNocturnoFestivo.TabIndex = 9
        Me.txtNocturnoFestivo.Text = "3500"
        Me.txtNocturnoFestivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 148)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 29)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Banderazo :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(640, 151)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 29)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Pulsos :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 29)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Valor Unidad :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 331)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 29)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Puerta a puerta :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(485, 275)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 29)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Aeropuerto :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(341, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 29)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Mínima :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(32, 269)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(207, 29)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Nocturno Festivo :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtFestivos)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(36, 404)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(475, 156)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Trama de festivos"
        '
        'txtFestivos
        '
        Me.txtFestivos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFestivos.Location = New System.Drawing.Point(24, 39)
        Me.txtFestivos.Multiline = True
        Me.txtFestivos.Name = "txtFestivos"
        Me.txtFestivos.Size = New System.Drawing.Size(430, 102)
        Me.txtFestivos.TabIndex = 13
        Me.txtFestivos.Text = "01010601240317041804010502062306300607081808131003111711081225120000000000000000"
        '
        'btnSubirTrama
        '
        Me.btnSubirTrama.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSubirTrama.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSubirTrama.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSubirTrama.Location = New System.Drawing.Point(570, 461)
        Me.btnSubirTrama.Name = "btnSubirTrama"
        Me.btnSubirTrama.Size = New System.Drawing.Size(353, 68)
        Me.btnSubirTrama.TabIndex = 14
        Me.btnSubirTrama.Text = "Subir Trama"
        Me.btnSubirTrama.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(341, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 29)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Unidad :"
        '
        'txtUnidad
        '
        Me.txtUnidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnidad.Location = New System.Drawing.Point(490, 145)
        Me.txtUnidad.MaxLength = 1
        Me.txtUnidad.Name = "txtUnidad"
        Me.txtUnidad.Size = New System.Drawing.Size(100, 35)
        Me.txtUnidad.TabIndex = 4
        Me.txtUnidad.Text = "1"
        Me.txtUnidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(641, 210)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 29)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Tiempo"
        '
        'txtTiempo
        '
        Me.txtTiempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTiempo.Location = New System.Drawing.Point(815, 210)
        Me.txtTiempo.MaxLength = 2
        Me.txtTiempo.Name = "txtTiempo"
        Me.txtTiempo.Size = New System.Drawing.Size(100, 35)
        Me.txtTiempo.TabIndex = 8
        Me.txtTiempo.Text = "23"
        Me.txtTiempo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(485, 337)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 29)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Dias Semana :"
        '
        'txtDIasSemana
        '
        Me.txtDIasSemana.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDIasSemana.Location = New System.Drawing.Point(816, 337)
        Me.txtDIasSemana.MaxLength = 2
        Me.txtDIasSemana.Name = "txtDIasSemana"
        Me.txtDIasSemana.Size = New System.Drawing.Size(100, 35)
        Me.txtDIasSemana.TabIndex = 12
        Me.txtDIasSemana.Text = "5"
        Me.txtDIasSemana.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmFechaHora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(961, 574)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtDIasSemana)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtTiempo)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtUnidad)
        Me.Controls.Add(Me.btnSubirTrama)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNocturnoFestivo)
        Me.Controls.Add(Me.txtAeropuerto)
        Me.Controls.Add(Me.txtPuertaPuerta)
        Me.Controls.Add(Me.txtMinima)
        Me.Controls.Add(Me.txtValUni)
        Me.Controls.Add(Me.txtBanderazo)
        Me.Controls.Add(Me.txtPulsos)
        Me.Controls.Add(Me.GroupBox1)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmFechaHora"
        Me.Text = "Fecha Hora"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DTHora As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents txtPulsos As System.Windows.Forms.TextBox
    Friend WithEvents txtBanderazo As System.Windows.Forms.TextBox
    Friend WithEvents txtValUni As System.Windows.Forms.TextBox
    Friend WithEvents txtMinima As System.Windows.Forms.TextBox
    Friend WithEvents txtPuertaPuerta As System.Windows.Forms.TextBox
    Friend WithEvents txtAeropuerto As System.Windows.Forms.TextBox
    Friend WithEvents txtNocturnoFestivo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFestivos As System.Windows.Forms.TextBox
    Friend WithEvents btnSubirTrama As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtUnidad As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTiempo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtDIasSemana As System.Windows.Forms.TextBox
End Class
