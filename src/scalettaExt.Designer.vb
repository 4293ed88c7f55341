<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class scalettaExt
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
        Me.lvScaletta = New System.Windows.Forms.ListView()
        Me.colCantante = New System.Windows.Forms.ColumnHeader()
        Me.colCanzone = New System.Windows.Forms.ColumnHeader()
        Me.cmdReload = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lvScaletta
        '
        Me.lvScaletta.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colCantante, Me.colCanzone})
        Me.lvScaletta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvScaletta.Name = "lvScaletta"
        Me.lvScaletta.TabIndex = 0
        Me.lvScaletta.View = System.Windows.Forms.View.Details
        '
        'colCantante
        '
        Me.colCantante.Text = "Cantante"
        Me.colCantante.Width = 380
        '
        'colCanzone
        '
        Me.colCanzone.Text = "Canzone"
        Me.colCanzone.Width = 380
        '
        'cmdReload
        '
        Me.cmdReload.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdReload.Name = "cmdReload"
        Me.cmdReload.Size = New System.Drawing.Size(784, 30)
        Me.cmdReload.TabIndex = 1
        Me.cmdReload.Text = "Ricarica"
        Me.cmdReload.UseVisualStyleBackColor = True
        '
        'scalettaExt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.lvScaletta)
        Me.Controls.Add(Me.cmdReload)
        Me.Name = "scalettaExt"
        Me.Text = "Scaletta karaoke - schermo esterno"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvScaletta As System.Windows.Forms.ListView
    Friend WithEvents colCantante As System.Windows.Forms.ColumnHeader
    Friend WithEvents colCanzone As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdReload As System.Windows.Forms.Button
End Class
