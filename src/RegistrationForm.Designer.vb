<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistrationForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegistrationForm))
        Me.askkeybutton = New System.Windows.Forms.Button()
        Me.askfor = New System.Windows.Forms.TextBox()
        Me.MessageDisplayed = New System.Windows.Forms.Label()
        Me.txpcname = New System.Windows.Forms.Label()
        Me.txMACAddress = New System.Windows.Forms.Label()
        Me.txProduct = New System.Windows.Forms.Label()
        Me.txRagSoc = New System.Windows.Forms.Label()
        Me.trybutton = New System.Windows.Forms.Button()
        Me.exitapp = New System.Windows.Forms.Button()
        Me.registerbutton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'askkeybutton
        '
        Me.askkeybutton.Location = New System.Drawing.Point(168, 413)
        Me.askkeybutton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.askkeybutton.Name = "askkeybutton"
        Me.askkeybutton.Size = New System.Drawing.Size(544, 86)
        Me.askkeybutton.TabIndex = 3
        Me.askkeybutton.Text = "ottieni codice di attivazione via WEB"
        Me.askkeybutton.UseVisualStyleBackColor = True
        '
        'askfor
        '
        Me.askfor.Location = New System.Drawing.Point(168, 194)
        Me.askfor.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.askfor.Name = "askfor"
        Me.askfor.Size = New System.Drawing.Size(1148, 38)
        Me.askfor.TabIndex = 4
        '
        'MessageDisplayed
        '
        Me.MessageDisplayed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageDisplayed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MessageDisplayed.Location = New System.Drawing.Point(173, 33)
        Me.MessageDisplayed.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.MessageDisplayed.Name = "MessageDisplayed"
        Me.MessageDisplayed.Size = New System.Drawing.Size(1143, 95)
        Me.MessageDisplayed.TabIndex = 5
        Me.MessageDisplayed.Text = "Label1"
        '
        'txpcname
        '
        Me.txpcname.Location = New System.Drawing.Point(32, 532)
        Me.txpcname.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.txpcname.Name = "txpcname"
        Me.txpcname.Size = New System.Drawing.Size(339, 81)
        Me.txpcname.TabIndex = 6
        Me.txpcname.Text = "txpcname"
        Me.txpcname.Visible = False
        '
        'txMACAddress
        '
        Me.txMACAddress.Location = New System.Drawing.Point(469, 532)
        Me.txMACAddress.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.txMACAddress.Name = "txMACAddress"
        Me.txMACAddress.Size = New System.Drawing.Size(339, 81)
        Me.txMACAddress.TabIndex = 7
        Me.txMACAddress.Text = "txMACAddress"
        Me.txMACAddress.Visible = False
        '
        'txProduct
        '
        Me.txProduct.Location = New System.Drawing.Point(824, 532)
        Me.txProduct.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.txProduct.Name = "txProduct"
        Me.txProduct.Size = New System.Drawing.Size(339, 81)
        Me.txProduct.TabIndex = 8
        Me.txProduct.Text = "WELTENIA-OBRIDEX"
        Me.txProduct.Visible = False
        '
        'txRagSoc
        '
        Me.txRagSoc.Location = New System.Drawing.Point(1179, 532)
        Me.txRagSoc.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.txRagSoc.Name = "txRagSoc"
        Me.txRagSoc.Size = New System.Drawing.Size(339, 81)
        Me.txRagSoc.TabIndex = 9
        Me.txRagSoc.Text = "txRagSoc"
        Me.txRagSoc.Visible = False
        '
        'trybutton
        '
        Me.trybutton.Location = New System.Drawing.Point(168, 281)
        Me.trybutton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.trybutton.Name = "trybutton"
        Me.trybutton.Size = New System.Drawing.Size(544, 86)
        Me.trybutton.TabIndex = 10
        Me.trybutton.Text = "Prova il software"
        Me.trybutton.UseVisualStyleBackColor = True
        '
        'exitapp
        '
        Me.exitapp.Location = New System.Drawing.Point(767, 281)
        Me.exitapp.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.exitapp.Name = "exitapp"
        Me.exitapp.Size = New System.Drawing.Size(549, 86)
        Me.exitapp.TabIndex = 11
        Me.exitapp.Text = "Esci"
        Me.exitapp.UseVisualStyleBackColor = True
        '
        'registerbutton
        '
        Me.registerbutton.Location = New System.Drawing.Point(764, 413)
        Me.registerbutton.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.registerbutton.Name = "registerbutton"
        Me.registerbutton.Size = New System.Drawing.Size(549, 86)
        Me.registerbutton.TabIndex = 12
        Me.registerbutton.Text = "Registra"
        Me.registerbutton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(173, 155)
        Me.Label1.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1143, 32)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "CODICE IDENTIFICATIVO UTENTE da inserire nella pagina web per ricevere la passwor" & _
            "d"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1116, 573)
        Me.Button1.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 31)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'RegistrationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(1489, 634)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.registerbutton)
        Me.Controls.Add(Me.exitapp)
        Me.Controls.Add(Me.trybutton)
        Me.Controls.Add(Me.txRagSoc)
        Me.Controls.Add(Me.txProduct)
        Me.Controls.Add(Me.txMACAddress)
        Me.Controls.Add(Me.txpcname)
        Me.Controls.Add(Me.MessageDisplayed)
        Me.Controls.Add(Me.askfor)
        Me.Controls.Add(Me.askkeybutton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegistrationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GE.CO. Registrazione"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents askkeybutton As System.Windows.Forms.Button
    Friend WithEvents askfor As System.Windows.Forms.TextBox
    Friend WithEvents MessageDisplayed As System.Windows.Forms.Label
    Friend WithEvents txpcname As System.Windows.Forms.Label
    Friend WithEvents txMACAddress As System.Windows.Forms.Label
    Friend WithEvents txProduct As System.Windows.Forms.Label
    Friend WithEvents txRagSoc As System.Windows.Forms.Label
    Friend WithEvents trybutton As System.Windows.Forms.Button
    Friend WithEvents exitapp As System.Windows.Forms.Button
    Friend WithEvents registerbutton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
