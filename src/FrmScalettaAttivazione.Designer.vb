<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScalettaAttivazione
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
        Me.IDText = New System.Windows.Forms.TextBox()
        Me.VerifyBtn = New System.Windows.Forms.Button()
        Me.usrKey = New System.Windows.Forms.TextBox()
        Me.eMailBox = New System.Windows.Forms.TextBox()
        Me.verified = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.verified2 = New System.Windows.Forms.Label()
        Me.txtKey1 = New System.Windows.Forms.TextBox()
        Me.cmdRichiedi = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdAvvia = New System.Windows.Forms.Button()
        Me.cmdHowTo = New System.Windows.Forms.Button()
        Me.cmdPaypal = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDText
        '
        Me.IDText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDText.ForeColor = System.Drawing.Color.Red
        Me.IDText.Location = New System.Drawing.Point(5, 162)
        Me.IDText.Name = "IDText"
        Me.IDText.ReadOnly = True
        Me.IDText.Size = New System.Drawing.Size(135, 22)
        Me.IDText.TabIndex = 10
        Me.IDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VerifyBtn
        '
        Me.VerifyBtn.Location = New System.Drawing.Point(197, 253)
        Me.VerifyBtn.Name = "VerifyBtn"
        Me.VerifyBtn.Size = New System.Drawing.Size(75, 39)
        Me.VerifyBtn.TabIndex = 5
        Me.VerifyBtn.Text = "Convalida attivazione"
        Me.VerifyBtn.UseVisualStyleBackColor = True
        '
        'usrKey
        '
        Me.usrKey.Location = New System.Drawing.Point(62, 218)
        Me.usrKey.Name = "usrKey"
        Me.usrKey.Size = New System.Drawing.Size(210, 20)
        Me.usrKey.TabIndex = 4
        '
        'eMailBox
        '
        Me.eMailBox.Location = New System.Drawing.Point(62, 188)
        Me.eMailBox.Name = "eMailBox"
        Me.eMailBox.Size = New System.Drawing.Size(210, 20)
        Me.eMailBox.TabIndex = 0
        '
        'verified
        '
        Me.verified.AutoSize = True
        Me.verified.Location = New System.Drawing.Point(9, 120)
        Me.verified.Name = "verified"
        Me.verified.Size = New System.Drawing.Size(0, 13)
        Me.verified.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 218)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "usrKey"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 191)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Your Email"
        '
        'verified2
        '
        Me.verified2.AutoSize = True
        Me.verified2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.verified2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.verified2.Location = New System.Drawing.Point(36, 22)
        Me.verified2.Name = "verified2"
        Me.verified2.Size = New System.Drawing.Size(14, 20)
        Me.verified2.TabIndex = 8
        Me.verified2.Text = "-"
        Me.verified2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtKey1
        '
        Me.txtKey1.Location = New System.Drawing.Point(12, 272)
        Me.txtKey1.Name = "txtKey1"
        Me.txtKey1.Size = New System.Drawing.Size(210, 20)
        Me.txtKey1.TabIndex = 9
        Me.txtKey1.Visible = False
        '
        'cmdRichiedi
        '
        Me.cmdRichiedi.Location = New System.Drawing.Point(90, 253)
        Me.cmdRichiedi.Name = "cmdRichiedi"
        Me.cmdRichiedi.Size = New System.Drawing.Size(101, 39)
        Me.cmdRichiedi.TabIndex = 12
        Me.cmdRichiedi.Text = "Richiedi codice attivazione"
        Me.cmdRichiedi.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(37, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 16)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "STATO ATTIVAZIONE"
        '
        'cmdAvvia
        '
        Me.cmdAvvia.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdAvvia.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAvvia.Location = New System.Drawing.Point(211, 45)
        Me.cmdAvvia.Name = "cmdAvvia"
        Me.cmdAvvia.Size = New System.Drawing.Size(68, 69)
        Me.cmdAvvia.TabIndex = 14
        Me.cmdAvvia.Text = "APRI Scaletta karaoke"
        Me.cmdAvvia.UseVisualStyleBackColor = False
        '
        'cmdHowTo
        '
        Me.cmdHowTo.Location = New System.Drawing.Point(12, 126)
        Me.cmdHowTo.Name = "cmdHowTo"
        Me.cmdHowTo.Size = New System.Drawing.Size(126, 26)
        Me.cmdHowTo.TabIndex = 16
        Me.cmdHowTo.Text = "Istruzioni attivazione"
        Me.cmdHowTo.UseVisualStyleBackColor = True
        '
        'cmdPaypal
        '
        Me.cmdPaypal.BackgroundImage = Global.ScalettaDalbeZa.My.Resources.Resources.paypal
        Me.cmdPaypal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdPaypal.Location = New System.Drawing.Point(144, 122)
        Me.cmdPaypal.Name = "cmdPaypal"
        Me.cmdPaypal.Size = New System.Drawing.Size(135, 64)
        Me.cmdPaypal.TabIndex = 17
        Me.cmdPaypal.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.ScalettaDalbeZa.My.Resources.Resources.logo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(5, 43)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(202, 73)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(19, 237)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "."
        '
        'frmScalettaAttivazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdAvvia)
        Me.Controls.Add(Me.cmdPaypal)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.VerifyBtn)
        Me.Controls.Add(Me.cmdHowTo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdRichiedi)
        Me.Controls.Add(Me.txtKey1)
        Me.Controls.Add(Me.verified2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.verified)
        Me.Controls.Add(Me.eMailBox)
        Me.Controls.Add(Me.usrKey)
        Me.Controls.Add(Me.IDText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmScalettaAttivazione"
        Me.Text = "Scaletta by Marco Bianchi"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IDText As System.Windows.Forms.TextBox
    Friend WithEvents VerifyBtn As System.Windows.Forms.Button
    Friend WithEvents usrKey As System.Windows.Forms.TextBox
    Friend WithEvents eMailBox As System.Windows.Forms.TextBox
    Friend WithEvents verified As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents verified2 As System.Windows.Forms.Label
    Friend WithEvents txtKey1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdRichiedi As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdAvvia As System.Windows.Forms.Button
    Friend WithEvents cmdHowTo As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdPaypal As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
