<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUtility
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdVerificaFile = New System.Windows.Forms.Button()
        Me.cmdEsci = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblSystemSerialNumbers = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.cmd100 = New System.Windows.Forms.Button()
        Me.cmd125 = New System.Windows.Forms.Button()
        Me.lbldpiSize = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdVerificaFile
        '
        Me.cmdVerificaFile.Location = New System.Drawing.Point(42, 81)
        Me.cmdVerificaFile.Name = "cmdVerificaFile"
        Me.cmdVerificaFile.Size = New System.Drawing.Size(75, 42)
        Me.cmdVerificaFile.TabIndex = 0
        Me.cmdVerificaFile.Text = "Controlla file"
        Me.cmdVerificaFile.UseVisualStyleBackColor = True
        '
        'cmdEsci
        '
        Me.cmdEsci.Location = New System.Drawing.Point(161, 81)
        Me.cmdEsci.Name = "cmdEsci"
        Me.cmdEsci.Size = New System.Drawing.Size(75, 42)
        Me.cmdEsci.TabIndex = 1
        Me.cmdEsci.Text = "Esci da utility"
        Me.cmdEsci.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(161, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "System SN"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblSystemSerialNumbers
        '
        Me.lblSystemSerialNumbers.AutoSize = True
        Me.lblSystemSerialNumbers.Location = New System.Drawing.Point(159, 155)
        Me.lblSystemSerialNumbers.Name = "lblSystemSerialNumbers"
        Me.lblSystemSerialNumbers.Size = New System.Drawing.Size(10, 13)
        Me.lblSystemSerialNumbers.TabIndex = 3
        Me.lblSystemSerialNumbers.Text = "-"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(42, 130)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 39)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Status Attivazione"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'cmd100
        '
        Me.cmd100.Location = New System.Drawing.Point(42, 223)
        Me.cmd100.Name = "cmd100"
        Me.cmd100.Size = New System.Drawing.Size(79, 27)
        Me.cmd100.TabIndex = 5
        Me.cmd100.Text = "100%"
        Me.cmd100.UseVisualStyleBackColor = True
        '
        'cmd125
        '
        Me.cmd125.Location = New System.Drawing.Point(158, 223)
        Me.cmd125.Name = "cmd125"
        Me.cmd125.Size = New System.Drawing.Size(79, 27)
        Me.cmd125.TabIndex = 6
        Me.cmd125.Text = "125%"
        Me.cmd125.UseVisualStyleBackColor = True
        '
        'lbldpiSize
        '
        Me.lbldpiSize.AutoSize = True
        Me.lbldpiSize.Location = New System.Drawing.Point(127, 230)
        Me.lbldpiSize.Name = "lbldpiSize"
        Me.lbldpiSize.Size = New System.Drawing.Size(0, 13)
        Me.lbldpiSize.TabIndex = 7
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 182)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(266, 76)
        Me.LinkLabel1.TabIndex = 9
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Controlla impostazione DPI del tuo computer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e " & _
    "premi il tasto corrispondente per allineare."
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.ScalettaDalbeZa.My.Resources.Resources.logo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(42, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(202, 73)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'frmUtility
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.lbldpiSize)
        Me.Controls.Add(Me.cmd125)
        Me.Controls.Add(Me.cmd100)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.lblSystemSerialNumbers)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmdEsci)
        Me.Controls.Add(Me.cmdVerificaFile)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "frmUtility"
        Me.Text = "Scaletta Utility"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdVerificaFile As System.Windows.Forms.Button
    Friend WithEvents cmdEsci As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblSystemSerialNumbers As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents cmd100 As System.Windows.Forms.Button
    Friend WithEvents cmd125 As System.Windows.Forms.Button
    Friend WithEvents lbldpiSize As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
