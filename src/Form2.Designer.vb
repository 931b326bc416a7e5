<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonIngresarelindice = New System.Windows.Forms.Button()
        Me.ListBoxResultado = New System.Windows.Forms.ListBox()
        Me.ComboBoxCantidaddePeriodos = New System.Windows.Forms.ComboBox()
        Me.TextBoxElindiceglobales = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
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
        Me.Label3.Size = New System.Drawing.Size(130, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Cantidad de Periodos"
        '
        'ButtonIngresarelindice
        '
        Me.ButtonIngresarelindice.BackColor = System.Drawing.Color.Gray
        Me.ButtonIngresarelindice.FlatAppearance.BorderSize = 0
        Me.ButtonIngresarelindice.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.ButtonIngresarelindice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SpringGreen
        Me.ButtonIngresarelindice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonIngresarelindice.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIngresarelindice.ForeColor = System.Drawing.Color.Black
        Me.ButtonIngresarelindice.Location = New System.Drawing.Point(15, 61)
        Me.ButtonIngresarelindice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonIngresarelindice.Name = "ButtonIngresarelindice"
        Me.ButtonIngresarelindice.Size = New System.Drawing.Size(109, 40)
        Me.ButtonIngresarelindice.TabIndex = 2
        Me.ButtonIngresarelindice.Text = "Ingresar el indice"
        Me.ButtonIngresarelindice.UseVisualStyleBackColor = False
        '
        'ListBoxResultado
        '
        Me.ListBoxResultado.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBoxResultado.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBoxResultado.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxResultado.ForeColor = System.Drawing.Color.White
        Me.ListBoxResultado.FormattingEnabled = True
        Me.ListBoxResultado.ItemHeight = 16
        Me.ListBoxResultado.Location = New System.Drawing.Point(145, 29)
        Me.ListBoxResultado.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListBoxResultado.Name = "ListBoxResultado"
        Me.ListBoxResultado.Size = New System.Drawing.Size(200, 96)
        Me.ListBoxResultado.TabIndex = 3
        '
        'ComboBoxCantidaddePeriodos
        '
        Me.ComboBoxCantidaddePeriodos.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxCantidaddePeriodos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxCantidaddePeriodos.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCantidaddePeriodos.ForeColor = System.Drawing.Color.White
        Me.ComboBoxCantidaddePeriodos.FormattingEnabled = True
        Me.ComboBoxCantidaddePeriodos.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBoxCantidaddePeriodos.Location = New System.Drawing.Point(12, 29)
        Me.ComboBoxCantidaddePeriodos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxCantidaddePeriodos.Name = "ComboBoxCantidaddePeriodos"
        Me.ComboBoxCantidaddePeriodos.Size = New System.Drawing.Size(112, 24)
        Me.ComboBoxCantidaddePeriodos.TabIndex = 1
        Me.ComboBoxCantidaddePeriodos.Text = "SELECCIONE"
        '
        'TextBoxElindiceglobales
        '
        Me.TextBoxElindiceglobales.BackColor = System.Drawing.Color.Black
        Me.TextBoxElindiceglobales.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxElindiceglobales.ForeColor = System.Drawing.Color.White
        Me.TextBoxElindiceglobales.Location = New System.Drawing.Point(145, 129)
        Me.TextBoxElindiceglobales.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxElindiceglobales.Name = "TextBoxElindiceglobales"
        Me.TextBoxElindiceglobales.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxElindiceglobales.TabIndex = 4
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(362, 170)
        Me.Controls.Add(Me.TextBoxElindiceglobales)
        Me.Controls.Add(Me.ComboBoxCantidaddePeriodos)
        Me.Controls.Add(Me.ListBoxResultado)
        Me.Controls.Add(Me.ButtonIngresarelindice)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("Sitka Small", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form2"
        Me.Text = "INDICE GLOBAL"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents ButtonIngresarelindice As Button
    Friend WithEvents ListBoxResultado As ListBox
    Friend WithEvents ComboBoxCantidaddePeriodos As ComboBox
    Friend WithEvents TextBoxElindiceglobales As TextBox
End Class
