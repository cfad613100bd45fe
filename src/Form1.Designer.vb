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
        Me.LV_INFO = New System.Windows.Forms.ListBox()
        Me.CMD_RECORRIDO = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BTN_POST = New System.Windows.Forms.RadioButton()
        Me.BTN_IN = New System.Windows.Forms.RadioButton()
        Me.BTN_PRE = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LV_INFO
        '
        Me.LV_INFO.FormattingEnabled = True
        Me.LV_INFO.Location = New System.Drawing.Point(245, 24)
        Me.LV_INFO.Name = "LV_INFO"
        Me.LV_INFO.Size = New System.Drawing.Size(123, 199)
        Me.LV_INFO.TabIndex = 1
        '
        'CMD_RECORRIDO
        '
        Me.CMD_RECORRIDO.Location = New System.Drawing.Point(45, 130)
        Me.CMD_RECORRIDO.Name = "CMD_RECORRIDO"
        Me.CMD_RECORRIDO.Size = New System.Drawing.Size(101, 23)
        Me.CMD_RECORRIDO.TabIndex = 2
        Me.CMD_RECORRIDO.Text = "RECORRIDO"
        Me.CMD_RECORRIDO.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BTN_POST)
        Me.GroupBox1.Controls.Add(Me.BTN_IN)
        Me.GroupBox1.Controls.Add(Me.BTN_PRE)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(183, 100)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "RECORRIDOS"
        '
        'BTN_POST
        '
        Me.BTN_POST.AutoSize = True
        Me.BTN_POST.Location = New System.Drawing.Point(33, 63)
        Me.BTN_POST.Name = "BTN_POST"
        Me.BTN_POST.Size = New System.Drawing.Size(96, 17)
        Me.BTN_POST.TabIndex = 2
        Me.BTN_POST.Text = "POST-ORDEN"
        Me.BTN_POST.UseVisualStyleBackColor = True
        '
        'BTN_IN
        '
        Me.BTN_IN.AutoSize = True
        Me.BTN_IN.Location = New System.Drawing.Point(33, 40)
        Me.BTN_IN.Name = "BTN_IN"
        Me.BTN_IN.Size = New System.Drawing.Size(78, 17)
        Me.BTN_IN.TabIndex = 1
        Me.BTN_IN.Text = "IN-ORDEN"
        Me.BTN_IN.UseVisualStyleBackColor = True
        '
        'BTN_PRE
        '
        Me.BTN_PRE.AutoSize = True
        Me.BTN_PRE.Checked = True
        Me.BTN_PRE.Location = New System.Drawing.Point(33, 19)
        Me.BTN_PRE.Name = "BTN_PRE"
        Me.BTN_PRE.Size = New System.Drawing.Size(89, 17)
        Me.BTN_PRE.TabIndex = 0
        Me.BTN_PRE.TabStop = True
        Me.BTN_PRE.Text = "PRE-ORDEN"
        Me.BTN_PRE.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 251)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CMD_RECORRIDO)
        Me.Controls.Add(Me.LV_INFO)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LV_INFO As ListBox
    Friend WithEvents CMD_RECORRIDO As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents BTN_POST As RadioButton
    Friend WithEvents BTN_IN As RadioButton
    Friend WithEvents BTN_PRE As RadioButton
End Class
