<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonIniciaraingresarlasnotas = New System.Windows.Forms.Button()
        Me.ListBoxResultado = New System.Windows.Forms.ListBox()
        Me.ButtonLimpiarDatos = New System.Windows.Forms.Button()
        Me.ComboBoxCantidaddeClases = New System.Windows.Forms.ComboBox()
        Me.TextBoxElindicedelperiodoes = New System.Windows.Forms.TextBox()
        Me.ButtonCalcularelIndiceGlobal = New System.Windows.Forms.Button()
        Me.ButtonSalir = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(245, 172)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 16)
        Me.Label1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Cantidad de Clases "
        '
        'ButtonIniciaraingresarlasnotas
        '
        Me.ButtonIniciaraingresarlasnotas.BackColor = System.Drawing.Color.Gray
        Me.ButtonIniciaraingresarlasnotas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonIniciaraingresarlasnotas.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonIniciaraingresarlasnotas.FlatAppearance.BorderSize = 0
        Me.ButtonIniciaraingresarlasnotas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.ButtonIniciaraingresarlasnotas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SpringGreen
        Me.ButtonIniciaraingresarlasnotas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonIniciaraingresarlasnotas.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIniciaraingresarlasnotas.ForeColor = System.Drawing.Color.Black
        Me.ButtonIniciaraingresarlasnotas.Location = New System.Drawing.Point(15, 61)
        Me.ButtonIniciaraingresarlasnotas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonIniciaraingresarlasnotas.Name = "ButtonIniciaraingresarlasnotas"
        Me.ButtonIniciaraingresarlasnotas.Size = New System.Drawing.Size(109, 40)
        Me.ButtonIniciaraingresarlasnotas.TabIndex = 8
        Me.ButtonIniciaraingresarlasnotas.Text = "Ingresar la nota"
        Me.ButtonIniciaraingresarlasnotas.UseVisualStyleBackColor = False
        '
        'ListBoxResultado
        '
        Me.ListBoxResultado.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBoxResultado.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBoxResultado.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxResultado.ForeColor = System.Drawing.Color.White
        Me.ListBoxResultado.FormattingEnabled = True
        Me.ListBoxResultado.ItemHeight = 16
        Me.ListBoxResultado.Location = New System.Drawing.Point(130, 29)
        Me.ListBoxResultado.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListBoxResultado.Name = "ListBoxResultado"
        Me.ListBoxResultado.Size = New System.Drawing.Size(200, 96)
        Me.ListBoxResultado.TabIndex = 9
        '
        'ButtonLimpiarDatos
        '
        Me.ButtonLimpiarDatos.BackColor = System.Drawing.Color.Gray
        Me.ButtonLimpiarDatos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonLimpiarDatos.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ButtonLimpiarDatos.FlatAppearance.BorderSize = 0
        Me.ButtonLimpiarDatos.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.ButtonLimpiarDatos.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.ButtonLimpiarDatos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonLimpiarDatos.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLimpiarDatos.Location = New System.Drawing.Point(15, 109)
        Me.ButtonLimpiarDatos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonLimpiarDatos.Name = "ButtonLimpiarDatos"
        Me.ButtonLimpiarDatos.Size = New System.Drawing.Size(109, 41)
        Me.ButtonLimpiarDatos.TabIndex = 10
        Me.ButtonLimpiarDatos.Text = "Limpiar Datos"
        Me.ButtonLimpiarDatos.UseVisualStyleBackColor = False
        '
        'ComboBoxCantidaddeClases
        '
        Me.ComboBoxCantidaddeClases.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxCantidaddeClases.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxCantidaddeClases.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCantidaddeClases.ForeColor = System.Drawing.Color.White
        Me.ComboBoxCantidaddeClases.FormattingEnabled = True
        Me.ComboBoxCantidaddeClases.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBoxCantidaddeClases.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBoxCantidaddeClases.Location = New System.Drawing.Point(12, 29)
        Me.ComboBoxCantidaddeClases.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxCantidaddeClases.Name = "ComboBoxCantidaddeClases"
        Me.ComboBoxCantidaddeClases.Size = New System.Drawing.Size(112, 24)
        Me.ComboBoxCantidaddeClases.TabIndex = 11
        Me.ComboBoxCantidaddeClases.Text = "SELECCIONE"
        '
        'TextBoxElindicedelperiodoes
        '
        Me.TextBoxElindicedelperiodoes.BackColor = System.Drawing.Color.Black
        Me.TextBoxElindicedelperiodoes.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxElindicedelperiodoes.ForeColor = System.Drawing.Color.White
        Me.TextBoxElindicedelperiodoes.Location = New System.Drawing.Point(130, 129)
        Me.TextBoxElindicedelperiodoes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxElindicedelperiodoes.Name = "TextBoxElindicedelperiodoes"
        Me.TextBoxElindicedelperiodoes.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxElindicedelperiodoes.TabIndex = 12
        '
        'ButtonCalcularelIndiceGlobal
        '
        Me.ButtonCalcularelIndiceGlobal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonCalcularelIndiceGlobal.FlatAppearance.BorderSize = 0
        Me.ButtonCalcularelIndiceGlobal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.ButtonCalcularelIndiceGlobal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCalcularelIndiceGlobal.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalcularelIndiceGlobal.Location = New System.Drawing.Point(130, 158)
        Me.ButtonCalcularelIndiceGlobal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonCalcularelIndiceGlobal.Name = "ButtonCalcularelIndiceGlobal"
        Me.ButtonCalcularelIndiceGlobal.Size = New System.Drawing.Size(201, 34)
        Me.ButtonCalcularelIndiceGlobal.TabIndex = 14
        Me.ButtonCalcularelIndiceGlobal.Text = "Calcular el Indice Global"
        Me.ButtonCalcularelIndiceGlobal.UseVisualStyleBackColor = False
        '
        'ButtonSalir
        '
        Me.ButtonSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonSalir.FlatAppearance.BorderSize = 0
        Me.ButtonSalir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.ButtonSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSalir.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSalir.Location = New System.Drawing.Point(15, 158)
        Me.ButtonSalir.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonSalir.Name = "ButtonSalir"
        Me.ButtonSalir.Size = New System.Drawing.Size(59, 34)
        Me.ButtonSalir.TabIndex = 15
        Me.ButtonSalir.Text = "Salir"
        Me.ButtonSalir.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Sitka Small", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(245, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "by DALDAVIA "
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(347, 211)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonSalir)
        Me.Controls.Add(Me.ButtonCalcularelIndiceGlobal)
        Me.Controls.Add(Me.TextBoxElindicedelperiodoes)
        Me.Controls.Add(Me.ComboBoxCantidaddeClases)
        Me.Controls.Add(Me.ButtonLimpiarDatos)
        Me.Controls.Add(Me.ListBoxResultado)
        Me.Controls.Add(Me.ButtonIniciaraingresarlasnotas)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form1"
        Me.Text = "INDICE DE PERIODO"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ButtonIniciaraingresarlasnotas As Button
    Friend WithEvents ListBoxResultado As ListBox
    Friend WithEvents ButtonLimpiarDatos As Button
    Friend WithEvents ComboBoxCantidaddeClases As ComboBox
    Friend WithEvents TextBoxElindicedelperiodoes As TextBox
    Friend WithEvents ButtonCalcularelIndiceGlobal As Button
    Friend WithEvents ButtonSalir As Button
    Friend WithEvents Label2 As Label
End Class
