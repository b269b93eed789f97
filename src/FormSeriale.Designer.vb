<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSeriale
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
        Me.components = New System.ComponentModel.Container()
        Me.LabelPorta = New System.Windows.Forms.Label()
        Me.ComboPorta = New System.Windows.Forms.ComboBox()
        Me.ComboBaud = New System.Windows.Forms.ComboBox()
        Me.LabelBaudRate = New System.Windows.Forms.Label()
        Me.Butt_Back = New System.Windows.Forms.Button()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.SuspendLayout()
        '
        'LabelPorta
        '
        Me.LabelPorta.AutoSize = True
        Me.LabelPorta.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPorta.Location = New System.Drawing.Point(42, 53)
        Me.LabelPorta.Name = "LabelPorta"
        Me.LabelPorta.Size = New System.Drawing.Size(133, 24)
        Me.LabelPorta.TabIndex = 2
        Me.LabelPorta.Text = "PORTA COM"
        Me.LabelPorta.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboPorta
        '
        Me.ComboPorta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPorta.FormattingEnabled = True
        Me.ComboPorta.Location = New System.Drawing.Point(212, 49)
        Me.ComboPorta.Name = "ComboPorta"
        Me.ComboPorta.Size = New System.Drawing.Size(123, 28)
        Me.ComboPorta.TabIndex = 10
        '
        'ComboBaud
        '
        Me.ComboBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBaud.Location = New System.Drawing.Point(212, 143)
        Me.ComboBaud.Name = "ComboBaud"
        Me.ComboBaud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBaud.Size = New System.Drawing.Size(123, 28)
        Me.ComboBaud.TabIndex = 11
        '
        'LabelBaudRate
        '
        Me.LabelBaudRate.AutoSize = True
        Me.LabelBaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBaudRate.Location = New System.Drawing.Point(42, 147)
        Me.LabelBaudRate.Name = "LabelBaudRate"
        Me.LabelBaudRate.Size = New System.Drawing.Size(126, 24)
        Me.LabelBaudRate.TabIndex = 12
        Me.LabelBaudRate.Text = "BAUD RATE"
        Me.LabelBaudRate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Butt_Back
        '
        Me.Butt_Back.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Butt_Back.Location = New System.Drawing.Point(183, 255)
        Me.Butt_Back.Name = "Butt_Back"
        Me.Butt_Back.Size = New System.Drawing.Size(111, 68)
        Me.Butt_Back.TabIndex = 13
        Me.Butt_Back.Text = "Ritorna"
        Me.Butt_Back.UseVisualStyleBackColor = True
        '
        'FormSeriale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 412)
        Me.ControlBox = False
        Me.Controls.Add(Me.Butt_Back)
        Me.Controls.Add(Me.LabelBaudRate)
        Me.Controls.Add(Me.ComboBaud)
        Me.Controls.Add(Me.ComboPorta)
        Me.Controls.Add(Me.LabelPorta)
        Me.Name = "FormSeriale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Connessioni"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelPorta As System.Windows.Forms.Label
    Friend WithEvents ComboPorta As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBaud As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBaudRate As System.Windows.Forms.Label
    Friend WithEvents Butt_Back As System.Windows.Forms.Button
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
End Class
