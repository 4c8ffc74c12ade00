<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GrbAgregar = New System.Windows.Forms.GroupBox()
        Me.BtnAgrIniciar = New System.Windows.Forms.Button()
        Me.InpAgrCantidad = New System.Windows.Forms.NumericUpDown()
        Me.InpAgrProceso = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GrbFinalizar = New System.Windows.Forms.GroupBox()
        Me.BtnFinFinalizar = New System.Windows.Forms.Button()
        Me.InpFinProceso = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxbTotal = New System.Windows.Forms.RichTextBox()
        Me.TxbIniciados = New System.Windows.Forms.RichTextBox()
        Me.TxbEspera = New System.Windows.Forms.RichTextBox()
        Me.TxbFinalizados = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblTotal = New System.Windows.Forms.Label()
        Me.GrbAgregar.SuspendLayout()
        CType(Me.InpAgrCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrbFinalizar.SuspendLayout()
        Me.SuspendLayout()
        '
        'GrbAgregar
        '
        Me.GrbAgregar.Controls.Add(Me.BtnAgrIniciar)
        Me.GrbAgregar.Controls.Add(Me.InpAgrCantidad)
        Me.GrbAgregar.Controls.Add(Me.InpAgrProceso)
        Me.GrbAgregar.Controls.Add(Me.Label5)
        Me.GrbAgregar.Controls.Add(Me.Label4)
        Me.GrbAgregar.Location = New System.Drawing.Point(16, 16)
        Me.GrbAgregar.Name = "GrbAgregar"
        Me.GrbAgregar.Size = New System.Drawing.Size(192, 122)
        Me.GrbAgregar.TabIndex = 0
        Me.GrbAgregar.TabStop = False
        Me.GrbAgregar.Text = "Agregar"
        '
        'BtnAgrIniciar
        '
        Me.BtnAgrIniciar.Location = New System.Drawing.Point(96, 96)
        Me.BtnAgrIniciar.Name = "BtnAgrIniciar"
        Me.BtnAgrIniciar.Size = New System.Drawing.Size(91, 23)
        Me.BtnAgrIniciar.TabIndex = 14
        Me.BtnAgrIniciar.Text = "Iniciar proceso"
        Me.BtnAgrIniciar.UseVisualStyleBackColor = True
        '
        'InpAgrCantidad
        '
        Me.InpAgrCantidad.Location = New System.Drawing.Point(104, 64)
        Me.InpAgrCantidad.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.InpAgrCantidad.Name = "InpAgrCantidad"
        Me.InpAgrCantidad.Size = New System.Drawing.Size(80, 20)
        Me.InpAgrCantidad.TabIndex = 13
        Me.InpAgrCantidad.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'InpAgrProceso
        '
        Me.InpAgrProceso.FormattingEnabled = True
        Me.InpAgrProceso.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G"})
        Me.InpAgrProceso.Location = New System.Drawing.Point(104, 32)
        Me.InpAgrProceso.Name = "InpAgrProceso"
        Me.InpAgrProceso.Size = New System.Drawing.Size(80, 21)
        Me.InpAgrProceso.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 17)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Cantidad:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 17)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Proceso:"
        '
        'GrbFinalizar
        '
        Me.GrbFinalizar.Controls.Add(Me.BtnFinFinalizar)
        Me.GrbFinalizar.Controls.Add(Me.InpFinProceso)
        Me.GrbFinalizar.Controls.Add(Me.Label6)
        Me.GrbFinalizar.Location = New System.Drawing.Point(216, 16)
        Me.GrbFinalizar.Name = "GrbFinalizar"
        Me.GrbFinalizar.Size = New System.Drawing.Size(192, 122)
        Me.GrbFinalizar.TabIndex = 1
        Me.GrbFinalizar.TabStop = False
        Me.GrbFinalizar.Text = "Finalizar"
        '
        'BtnFinFinalizar
        '
        Me.BtnFinFinalizar.Location = New System.Drawing.Point(88, 96)
        Me.BtnFinFinalizar.Name = "BtnFinFinalizar"
        Me.BtnFinFinalizar.Size = New System.Drawing.Size(99, 23)
        Me.BtnFinFinalizar.TabIndex = 15
        Me.BtnFinFinalizar.Text = "Finalizar proceso"
        Me.BtnFinFinalizar.UseVisualStyleBackColor = True
        '
        'InpFinProceso
        '
        Me.InpFinProceso.FormattingEnabled = True
        Me.InpFinProceso.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G"})
        Me.InpFinProceso.Location = New System.Drawing.Point(104, 32)
        Me.InpFinProceso.Name = "InpFinProceso"
        Me.InpFinProceso.Size = New System.Drawing.Size(80, 21)
        Me.InpFinProceso.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Proceso:"
        '
        'TxbTotal
        '
        Me.TxbTotal.Location = New System.Drawing.Point(424, 8)
        Me.TxbTotal.Name = "TxbTotal"
        Me.TxbTotal.ReadOnly = True
        Me.TxbTotal.Size = New System.Drawing.Size(152, 296)
        Me.TxbTotal.TabIndex = 2
        Me.TxbTotal.Text = ""
        '
        'TxbIniciados
        '
        Me.TxbIniciados.Location = New System.Drawing.Point(32, 176)
        Me.TxbIniciados.Name = "TxbIniciados"
        Me.TxbIniciados.ReadOnly = True
        Me.TxbIniciados.Size = New System.Drawing.Size(88, 142)
        Me.TxbIniciados.TabIndex = 3
        Me.TxbIniciados.Text = ""
        '
        'TxbEspera
        '
        Me.TxbEspera.Location = New System.Drawing.Point(168, 176)
        Me.TxbEspera.Name = "TxbEspera"
        Me.TxbEspera.ReadOnly = True
        Me.TxbEspera.Size = New System.Drawing.Size(88, 142)
        Me.TxbEspera.TabIndex = 4
        Me.TxbEspera.Text = ""
        '
        'TxbFinalizados
        '
        Me.TxbFinalizados.Location = New System.Drawing.Point(304, 176)
        Me.TxbFinalizados.Name = "TxbFinalizados"
        Me.TxbFinalizados.ReadOnly = True
        Me.TxbFinalizados.Size = New System.Drawing.Size(88, 142)
        Me.TxbFinalizados.TabIndex = 5
        Me.TxbFinalizados.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Iniciados"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(168, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 17)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "En espera"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(304, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Finalizados"
        '
        'LblTotal
        '
        Me.LblTotal.AutoSize = True
        Me.LblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotal.Location = New System.Drawing.Point(424, 312)
        Me.LblTotal.Name = "LblTotal"
        Me.LblTotal.Size = New System.Drawing.Size(64, 17)
        Me.LblTotal.TabIndex = 9
        Me.LblTotal.Text = "Total: 0"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 341)
        Me.Controls.Add(Me.LblTotal)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxbFinalizados)
        Me.Controls.Add(Me.TxbEspera)
        Me.Controls.Add(Me.TxbIniciados)
        Me.Controls.Add(Me.TxbTotal)
        Me.Controls.Add(Me.GrbFinalizar)
        Me.Controls.Add(Me.GrbAgregar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Simulación de memoria paginada"
        Me.GrbAgregar.ResumeLayout(False)
        Me.GrbAgregar.PerformLayout()
        CType(Me.InpAgrCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrbFinalizar.ResumeLayout(False)
        Me.GrbFinalizar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GrbAgregar As GroupBox
    Friend WithEvents BtnAgrIniciar As Button
    Friend WithEvents InpAgrCantidad As NumericUpDown
    Friend WithEvents InpAgrProceso As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents GrbFinalizar As GroupBox
    Friend WithEvents BtnFinFinalizar As Button
    Friend WithEvents InpFinProceso As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TxbTotal As RichTextBox
    Friend WithEvents TxbIniciados As RichTextBox
    Friend WithEvents TxbEspera As RichTextBox
    Friend WithEvents TxbFinalizados As RichTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LblTotal As Label
End Class
