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
        Me.TextBox_PublicKey = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_PrivateKey = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_Text = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_Encrypted = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_Decrypted = New System.Windows.Forms.TextBox()
        Me.Button_Decrypt = New System.Windows.Forms.Button()
        Me.Button_Encrypt = New System.Windows.Forms.Button()
        Me.Button_GenerateKeys = New System.Windows.Forms.Button()
        Me.NumericUpDown_KeySize = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckBox_UsePrivateKey = New System.Windows.Forms.CheckBox()
        CType(Me.NumericUpDown_KeySize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox_PublicKey
        '
        Me.TextBox_PublicKey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_PublicKey.Location = New System.Drawing.Point(12, 25)
        Me.TextBox_PublicKey.Name = "TextBox_PublicKey"
        Me.TextBox_PublicKey.Size = New System.Drawing.Size(775, 20)
        Me.TextBox_PublicKey.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "RSA Public Key (XML)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "RSA Private Key (XML)"
        '
        'TextBox_PrivateKey
        '
        Me.TextBox_PrivateKey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_PrivateKey.Location = New System.Drawing.Point(12, 64)
        Me.TextBox_PrivateKey.Name = "TextBox_PrivateKey"
        Me.TextBox_PrivateKey.Size = New System.Drawing.Size(775, 20)
        Me.TextBox_PrivateKey.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Text"
        '
        'TextBox_Text
        '
        Me.TextBox_Text.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Text.Location = New System.Drawing.Point(12, 103)
        Me.TextBox_Text.Multiline = True
        Me.TextBox_Text.Name = "TextBox_Text"
        Me.TextBox_Text.Size = New System.Drawing.Size(775, 103)
        Me.TextBox_Text.TabIndex = 5
        Me.TextBox_Text.Text = "Test"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 209)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Encrypted (Base64)"
        '
        'TextBox_Encrypted
        '
        Me.TextBox_Encrypted.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Encrypted.Location = New System.Drawing.Point(12, 225)
        Me.TextBox_Encrypted.Multiline = True
        Me.TextBox_Encrypted.Name = "TextBox_Encrypted"
        Me.TextBox_Encrypted.Size = New System.Drawing.Size(775, 103)
        Me.TextBox_Encrypted.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 331)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Decrypted"
        '
        'TextBox_Decrypted
        '
        Me.TextBox_Decrypted.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox_Decrypted.Location = New System.Drawing.Point(12, 347)
        Me.TextBox_Decrypted.Multiline = True
        Me.TextBox_Decrypted.Name = "TextBox_Decrypted"
        Me.TextBox_Decrypted.Size = New System.Drawing.Size(775, 103)
        Me.TextBox_Decrypted.TabIndex = 9
        '
        'Button_Decrypt
        '
        Me.Button_Decrypt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Decrypt.Location = New System.Drawing.Point(659, 470)
        Me.Button_Decrypt.Name = "Button_Decrypt"
        Me.Button_Decrypt.Size = New System.Drawing.Size(128, 26)
        Me.Button_Decrypt.TabIndex = 10
        Me.Button_Decrypt.Text = "Decrypt"
        Me.Button_Decrypt.UseVisualStyleBackColor = True
        '
        'Button_Encrypt
        '
        Me.Button_Encrypt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Encrypt.Location = New System.Drawing.Point(525, 470)
        Me.Button_Encrypt.Name = "Button_Encrypt"
        Me.Button_Encrypt.Size = New System.Drawing.Size(128, 26)
        Me.Button_Encrypt.TabIndex = 11
        Me.Button_Encrypt.Text = "Encrypt"
        Me.Button_Encrypt.UseVisualStyleBackColor = True
        '
        'Button_GenerateKeys
        '
        Me.Button_GenerateKeys.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_GenerateKeys.Location = New System.Drawing.Point(391, 470)
        Me.Button_GenerateKeys.Name = "Button_GenerateKeys"
        Me.Button_GenerateKeys.Size = New System.Drawing.Size(128, 26)
        Me.Button_GenerateKeys.TabIndex = 12
        Me.Button_GenerateKeys.Text = "Generate Keys"
        Me.Button_GenerateKeys.UseVisualStyleBackColor = True
        '
        'NumericUpDown_KeySize
        '
        Me.NumericUpDown_KeySize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDown_KeySize.Location = New System.Drawing.Point(69, 476)
        Me.NumericUpDown_KeySize.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.NumericUpDown_KeySize.Minimum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.NumericUpDown_KeySize.Name = "NumericUpDown_KeySize"
        Me.NumericUpDown_KeySize.Size = New System.Drawing.Size(102, 20)
        Me.NumericUpDown_KeySize.TabIndex = 13
        Me.NumericUpDown_KeySize.Value = New Decimal(New Integer() {2048, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 478)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Key Size:"
        '
        'CheckBox_UsePrivateKey
        '
        Me.CheckBox_UsePrivateKey.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_UsePrivateKey.AutoSize = True
        Me.CheckBox_UsePrivateKey.Location = New System.Drawing.Point(240, 476)
        Me.CheckBox_UsePrivateKey.Name = "CheckBox_UsePrivateKey"
        Me.CheckBox_UsePrivateKey.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox_UsePrivateKey.TabIndex = 15
        Me.CheckBox_UsePrivateKey.Text = "En/Decrypt using Private"
        Me.CheckBox_UsePrivateKey.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 508)
        Me.Controls.Add(Me.CheckBox_UsePrivateKey)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NumericUpDown_KeySize)
        Me.Controls.Add(Me.Button_GenerateKeys)
        Me.Controls.Add(Me.Button_Encrypt)
        Me.Controls.Add(Me.Button_Decrypt)
        Me.Controls.Add(Me.TextBox_Decrypted)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_Encrypted)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_Text)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_PrivateKey)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_PublicKey)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.NumericUpDown_KeySize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_PublicKey As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_PrivateKey As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Text As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Encrypted As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Decrypted As System.Windows.Forms.TextBox
    Friend WithEvents Button_Decrypt As System.Windows.Forms.Button
    Friend WithEvents Button_Encrypt As System.Windows.Forms.Button
    Friend WithEvents Button_GenerateKeys As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown_KeySize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_UsePrivateKey As System.Windows.Forms.CheckBox

End Class
