<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.BtnCalcular = New System.Windows.Forms.Button()
        Me.TRS1 = New System.Windows.Forms.TextBox()
        Me.StdLong = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MMVel = New System.Windows.Forms.TextBox()
        Me.StdVel = New System.Windows.Forms.TextBox()
        Me.MMLong = New System.Windows.Forms.TextBox()
        Me.TRS2 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'BtnCalcular
        '
        Me.BtnCalcular.BackColor = System.Drawing.Color.Green
        Me.BtnCalcular.Font = New System.Drawing.Font("Segoe Print", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCalcular.Location = New System.Drawing.Point(182, 251)
        Me.BtnCalcular.Name = "BtnCalcular"
        Me.BtnCalcular.Size = New System.Drawing.Size(155, 59)
        Me.BtnCalcular.TabIndex = 0
        Me.BtnCalcular.Text = "Calcular TRS"
        Me.BtnCalcular.UseVisualStyleBackColor = False
        '
        'TRS1
        '
        Me.TRS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TRS1.Font = New System.Drawing.Font("Segoe UI Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRS1.Location = New System.Drawing.Point(668, 35)
        Me.TRS1.Name = "TRS1"
        Me.TRS1.Size = New System.Drawing.Size(100, 40)
        Me.TRS1.TabIndex = 7
        '
        'StdLong
        '
        Me.StdLong.BackColor = System.Drawing.Color.Blue
        Me.StdLong.Font = New System.Drawing.Font("Segoe UI Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StdLong.ForeColor = System.Drawing.Color.Yellow
        Me.StdLong.Location = New System.Drawing.Point(164, 40)
        Me.StdLong.Name = "StdLong"
        Me.StdLong.Size = New System.Drawing.Size(100, 40)
        Me.StdLong.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(327, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 20)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Velocidad"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(178, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 20)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Longitud"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Green
        Me.Label9.Font = New System.Drawing.Font("Segoe Print", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 28)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "ESTÁNDAR"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(698, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 20)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "TRS"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Green
        Me.Label1.Font = New System.Drawing.Font("Segoe Print", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 28)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "MINI-MIDI"
        '
        'MMVel
        '
        Me.MMVel.BackColor = System.Drawing.Color.Blue
        Me.MMVel.Font = New System.Drawing.Font("Segoe UI Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MMVel.ForeColor = System.Drawing.Color.Yellow
        Me.MMVel.Location = New System.Drawing.Point(318, 111)
        Me.MMVel.Name = "MMVel"
        Me.MMVel.Size = New System.Drawing.Size(100, 40)
        Me.MMVel.TabIndex = 39
        '
        'StdVel
        '
        Me.StdVel.BackColor = System.Drawing.Color.Blue
        Me.StdVel.Font = New System.Drawing.Font("Segoe UI Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StdVel.ForeColor = System.Drawing.Color.Yellow
        Me.StdVel.Location = New System.Drawing.Point(318, 40)
        Me.StdVel.Name = "StdVel"
        Me.StdVel.Size = New System.Drawing.Size(100, 40)
        Me.StdVel.TabIndex = 40
        '
        'MMLong
        '
        Me.MMLong.BackColor = System.Drawing.Color.Blue
        Me.MMLong.Font = New System.Drawing.Font("Segoe UI Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MMLong.ForeColor = System.Drawing.Color.Yellow
        Me.MMLong.Location = New System.Drawing.Point(164, 111)
        Me.MMLong.Name = "MMLong"
        Me.MMLong.Size = New System.Drawing.Size(100, 40)
        Me.MMLong.TabIndex = 45
        '
        'TRS2
        '
        Me.TRS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TRS2.Font = New System.Drawing.Font("Segoe UI Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRS2.Location = New System.Drawing.Point(668, 106)
        Me.TRS2.Name = "TRS2"
        Me.TRS2.Size = New System.Drawing.Size(100, 40)
        Me.TRS2.TabIndex = 54
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(812, 533)
        Me.Controls.Add(Me.TRS2)
        Me.Controls.Add(Me.MMLong)
        Me.Controls.Add(Me.StdVel)
        Me.Controls.Add(Me.MMVel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.StdLong)
        Me.Controls.Add(Me.TRS1)
        Me.Controls.Add(Me.BtnCalcular)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "EasyTRS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnCalcular As Button
    Friend WithEvents TRS1 As TextBox
    Friend WithEvents StdLong As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents MMVel As TextBox
    Friend WithEvents StdVel As TextBox
    Friend WithEvents MMLong As TextBox
    Friend WithEvents TRS2 As TextBox
End Class
