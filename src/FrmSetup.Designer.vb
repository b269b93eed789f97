<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSetup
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
        Me.Butt_Connessioni = New System.Windows.Forms.Button()
        Me.ComboLingua = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Butt_Connessioni
        '
        Me.Butt_Connessioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Butt_Connessioni.Location = New System.Drawing.Point(162, 143)
        Me.Butt_Connessioni.Name = "Butt_Connessioni"
        Me.Butt_Connessioni.Size = New System.Drawing.Size(160, 68)
        Me.Butt_Connessioni.TabIndex = 1
        Me.Butt_Connessioni.Text = "Connessioni"
        Me.Butt_Connessioni.UseVisualStyleBackColor = True
        '
        'ComboLingua
        '
        Me.ComboLingua.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLingua.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLingua.Items.AddRange(New Object() {"Italiano", "English"})
        Me.ComboLingua.Location = New System.Drawing.Point(180, 49)
        Me.ComboLingua.Name = "ComboLingua"
        Me.ComboLingua.Size = New System.Drawing.Size(123, 28)
        Me.ComboLingua.TabIndex = 0
        '
        'FrmSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 262)
        Me.Controls.Add(Me.ComboLingua)
        Me.Controls.Add(Me.Butt_Connessioni)
        Me.Name = "FrmSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurazione"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Butt_Connessioni As System.Windows.Forms.Button
    Friend WithEvents ComboLingua As System.Windows.Forms.ComboBox
End Class
