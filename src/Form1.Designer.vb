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
        Me.components = New System.ComponentModel.Container()
        Me.RELOJ = New System.Windows.Forms.Label()
        Me.HDESPACHO1 = New System.Windows.Forms.GroupBox()
        Me.TXTRESTA = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LBTIEMPOS1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LBACTUAL = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.HDESPACHO1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RELOJ
        '
        Me.RELOJ.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.RELOJ.AutoSize = True
        Me.RELOJ.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.RELOJ.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.RELOJ.Location = New System.Drawing.Point(12, 9)
        Me.RELOJ.Name = "RELOJ"
        Me.RELOJ.Size = New System.Drawing.Size(49, 19)
        Me.RELOJ.TabIndex = 0
        Me.RELOJ.Text = "RELOJ"
        Me.RELOJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HDESPACHO1
        '
        Me.HDESPACHO1.Controls.Add(Me.TXTRESTA)
        Me.HDESPACHO1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.HDESPACHO1.Location = New System.Drawing.Point(12, 46)
        Me.HDESPACHO1.Name = "HDESPACHO1"
        Me.HDESPACHO1.Size = New System.Drawing.Size(140, 78)
        Me.HDESPACHO1.TabIndex = 1
        Me.HDESPACHO1.TabStop = False
        Me.HDESPACHO1.Text = "HORA DE DESPACHO"
        '
        'TXTRESTA
        '
        Me.TXTRESTA.BackColor = System.Drawing.Color.Navy
        Me.TXTRESTA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TXTRESTA.Font = New System.Drawing.Font("Calibri", 32.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.TXTRESTA.ForeColor = System.Drawing.SystemColors.Menu
        Me.TXTRESTA.HideSelection = False
        Me.TXTRESTA.Location = New System.Drawing.Point(6, 16)
        Me.TXTRESTA.Multiline = True
        Me.TXTRESTA.Name = "TXTRESTA"
        Me.TXTRESTA.Size = New System.Drawing.Size(125, 56)
        Me.TXTRESTA.TabIndex = 2
        Me.TXTRESTA.Text = "00:00"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LBTIEMPOS1)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox1.Location = New System.Drawing.Point(173, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(102, 78)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TIEMPO +"
        '
        'LBTIEMPOS1
        '
        Me.LBTIEMPOS1.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.LBTIEMPOS1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LBTIEMPOS1.Font = New System.Drawing.Font("Calibri", 32.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.LBTIEMPOS1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.LBTIEMPOS1.Location = New System.Drawing.Point(7, 16)
        Me.LBTIEMPOS1.Name = "LBTIEMPOS1"
        Me.LBTIEMPOS1.Size = New System.Drawing.Size(89, 53)
        Me.LBTIEMPOS1.TabIndex = 2
        Me.LBTIEMPOS1.Text = "0"
        Me.LBTIEMPOS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(301, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 78)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "INICIAR"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LBACTUAL)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox2.Location = New System.Drawing.Point(12, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(140, 50)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "HORA ACTUAL"
        '
        'LBACTUAL
        '
        Me.LBACTUAL.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.LBACTUAL.AutoSize = True
        Me.LBACTUAL.Font = New System.Drawing.Font("Calibri", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.LBACTUAL.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.LBACTUAL.Location = New System.Drawing.Point(27, 19)
        Me.LBACTUAL.Name = "LBACTUAL"
        Me.LBACTUAL.Size = New System.Drawing.Size(82, 24)
        Me.LBACTUAL.TabIndex = 6
        Me.LBACTUAL.Text = "00:00:00"
        Me.LBACTUAL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(301, 46)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 78)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "DETENER"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(492, 450)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.HDESPACHO1)
        Me.Controls.Add(Me.RELOJ)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.HDESPACHO1.ResumeLayout(False)
        Me.HDESPACHO1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RELOJ As Label
    Friend WithEvents HDESPACHO1 As GroupBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents TXTRESTA As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LBTIEMPOS1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LBACTUAL As Label
    Friend WithEvents Button2 As Button
End Class
