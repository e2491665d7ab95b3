<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class compila_retributione_oraria_per_ore_presenza_notturna
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ARButton_14 = New System.Windows.Forms.Button()
        Me.A = New System.Windows.Forms.RadioButton()
        Me.A_S = New System.Windows.Forms.RadioButton()
        Me.B = New System.Windows.Forms.RadioButton()
        Me.B_S = New System.Windows.Forms.RadioButton()
        Me.C = New System.Windows.Forms.RadioButton()
        Me.C_S = New System.Windows.Forms.RadioButton()
        Me.V_A = New System.Windows.Forms.Label()
        Me.V_A_S = New System.Windows.Forms.Label()
        Me.V_B = New System.Windows.Forms.Label()
        Me.V_B_S = New System.Windows.Forms.Label()
        Me.V_C = New System.Windows.Forms.Label()
        Me.V_C_S = New System.Windows.Forms.Label()
        Me.V_D_S = New System.Windows.Forms.Label()
        Me.V_D = New System.Windows.Forms.Label()
        Me.D_S = New System.Windows.Forms.RadioButton()
        Me.D = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'ARButton_14
        '
        Me.ARButton_14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ARButton_14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ARButton_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ARButton_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ARButton_14.Location = New System.Drawing.Point(188, 689)
        Me.ARButton_14.Name = "ARButton_14"
        Me.ARButton_14.Size = New System.Drawing.Size(285, 60)
        Me.ARButton_14.TabIndex = 9
        Me.ARButton_14.Text = "conferma"
        Me.ARButton_14.UseVisualStyleBackColor = False
        '
        'A
        '
        Me.A.AutoSize = True
        Me.A.Location = New System.Drawing.Point(330, 75)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(71, 36)
        Me.A.TabIndex = 10
        Me.A.Text = "A"
        Me.A.UseVisualStyleBackColor = True
        '
        'A_S
        '
        Me.A_S.AutoSize = True
        Me.A_S.Location = New System.Drawing.Point(330, 145)
        Me.A_S.Name = "A_S"
        Me.A_S.Size = New System.Drawing.Size(175, 36)
        Me.A_S.TabIndex = 11
        Me.A_S.Text = "A SUPER"
        Me.A_S.UseVisualStyleBackColor = True
        '
        'B
        '
        Me.B.AutoSize = True
        Me.B.Location = New System.Drawing.Point(330, 215)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(71, 36)
        Me.B.TabIndex = 12
        Me.B.Text = "B"
        Me.B.UseVisualStyleBackColor = True
        '
        'B_S
        '
        Me.B_S.AutoSize = True
        Me.B_S.Location = New System.Drawing.Point(330, 293)
        Me.B_S.Name = "B_S"
        Me.B_S.Size = New System.Drawing.Size(175, 36)
        Me.B_S.TabIndex = 13
        Me.B_S.Text = "B SUPER"
        Me.B_S.UseVisualStyleBackColor = True
        '
        'C
        '
        Me.C.AutoSize = True
        Me.C.Location = New System.Drawing.Point(330, 363)
        Me.C.Name = "C"
        Me.C.Size = New System.Drawing.Size(72, 36)
        Me.C.TabIndex = 14
        Me.C.Text = "C"
        Me.C.UseVisualStyleBackColor = True
        '
        'C_S
        '
        Me.C_S.AutoSize = True
        Me.C_S.Checked = True
        Me.C_S.Location = New System.Drawing.Point(330, 425)
        Me.C_S.Name = "C_S"
        Me.C_S.Size = New System.Drawing.Size(176, 36)
        Me.C_S.TabIndex = 15
        Me.C_S.TabStop = True
        Me.C_S.Text = "C SUPER"
        Me.C_S.UseVisualStyleBackColor = True
        '
        'V_A
        '
        Me.V_A.AutoSize = True
        Me.V_A.Location = New System.Drawing.Point(197, 83)
        Me.V_A.Name = "V_A"
        Me.V_A.Size = New System.Drawing.Size(102, 32)
        Me.V_A.TabIndex = 16
        Me.V_A.Text = "Label1"
        '
        'V_A_S
        '
        Me.V_A_S.AutoSize = True
        Me.V_A_S.Location = New System.Drawing.Point(197, 153)
        Me.V_A_S.Name = "V_A_S"
        Me.V_A_S.Size = New System.Drawing.Size(102, 32)
        Me.V_A_S.TabIndex = 17
        Me.V_A_S.Text = "Label2"
        '
        'V_B
        '
        Me.V_B.AutoSize = True
        Me.V_B.Location = New System.Drawing.Point(197, 223)
        Me.V_B.Name = "V_B"
        Me.V_B.Size = New System.Drawing.Size(102, 32)
        Me.V_B.TabIndex = 18
        Me.V_B.Text = "Label3"
        '
        'V_B_S
        '
        Me.V_B_S.AutoSize = True
        Me.V_B_S.Location = New System.Drawing.Point(197, 289)
        Me.V_B_S.Name = "V_B_S"
        Me.V_B_S.Size = New System.Drawing.Size(102, 32)
        Me.V_B_S.TabIndex = 19
        Me.V_B_S.Text = "Label4"
        '
        'V_C
        '
        Me.V_C.AutoSize = True
        Me.V_C.Location = New System.Drawing.Point(197, 359)
        Me.V_C.Name = "V_C"
        Me.V_C.Size = New System.Drawing.Size(102, 32)
        Me.V_C.TabIndex = 20
        Me.V_C.Text = "Label5"
        '
        'V_C_S
        '
        Me.V_C_S.AutoSize = True
        Me.V_C_S.Location = New System.Drawing.Point(197, 433)
        Me.V_C_S.Name = "V_C_S"
        Me.V_C_S.Size = New System.Drawing.Size(102, 32)
        Me.V_C_S.TabIndex = 21
        Me.V_C_S.Text = "Label6"
        '
        'V_D_S
        '
        Me.V_D_S.AutoSize = True
        Me.V_D_S.Location = New System.Drawing.Point(197, 575)
        Me.V_D_S.Name = "V_D_S"
        Me.V_D_S.Size = New System.Drawing.Size(102, 32)
        Me.V_D_S.TabIndex = 25
        Me.V_D_S.Text = "Label6"
        '
        'V_D
        '
        Me.V_D.AutoSize = True
        Me.V_D.Location = New System.Drawing.Point(197, 501)
        Me.V_D.Name = "V_D"
        Me.V_D.Size = New System.Drawing.Size(102, 32)
        Me.V_D.TabIndex = 24
        Me.V_D.Text = "Label5"
        '
        'D_S
        '
        Me.D_S.AutoSize = True
        Me.D_S.Location = New System.Drawing.Point(330, 575)
        Me.D_S.Name = "D_S"
        Me.D_S.Size = New System.Drawing.Size(176, 36)
        Me.D_S.TabIndex = 23
        Me.D_S.Text = "D SUPER"
        Me.D_S.UseVisualStyleBackColor = True
        '
        'D
        '
        Me.D.AutoSize = True
        Me.D.Location = New System.Drawing.Point(330, 505)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(72, 36)
        Me.D.TabIndex = 22
        Me.D.Text = "D"
        Me.D.UseVisualStyleBackColor = True
        '
        'compila_retributione_oraria_per_ore_presenza_notturna
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(691, 793)
        Me.ControlBox = False
        Me.Controls.Add(Me.V_D_S)
        Me.Controls.Add(Me.V_D)
        Me.Controls.Add(Me.D_S)
        Me.Controls.Add(Me.D)
        Me.Controls.Add(Me.V_C_S)
        Me.Controls.Add(Me.V_C)
        Me.Controls.Add(Me.V_B_S)
        Me.Controls.Add(Me.V_B)
        Me.Controls.Add(Me.V_A_S)
        Me.Controls.Add(Me.V_A)
        Me.Controls.Add(Me.C_S)
        Me.Controls.Add(Me.C)
        Me.Controls.Add(Me.B_S)
        Me.Controls.Add(Me.B)
        Me.Controls.Add(Me.A_S)
        Me.Controls.Add(Me.A)
        Me.Controls.Add(Me.ARButton_14)
        Me.Name = "compila_retributione_oraria_per_ore_presenza_notturna"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "retributione oraria per ore presenza notturna"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ARButton_14 As System.Windows.Forms.Button
    Friend WithEvents A As System.Windows.Forms.RadioButton
    Friend WithEvents A_S As System.Windows.Forms.RadioButton
    Friend WithEvents B As System.Windows.Forms.RadioButton
    Friend WithEvents B_S As System.Windows.Forms.RadioButton
    Friend WithEvents C As System.Windows.Forms.RadioButton
    Friend WithEvents C_S As System.Windows.Forms.RadioButton
    Friend WithEvents V_A As System.Windows.Forms.Label
    Friend WithEvents V_A_S As System.Windows.Forms.Label
    Friend WithEvents V_B As System.Windows.Forms.Label
    Friend WithEvents V_B_S As System.Windows.Forms.Label
    Friend WithEvents V_C As System.Windows.Forms.Label
    Friend WithEvents V_C_S As System.Windows.Forms.Label
    Friend WithEvents V_D_S As System.Windows.Forms.Label
    Friend WithEvents V_D As System.Windows.Forms.Label
    Friend WithEvents D_S As System.Windows.Forms.RadioButton
    Friend WithEvents D As System.Windows.Forms.RadioButton
End Class
