<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScaletta1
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
        Me.cmdOrdineArrivo = New System.Windows.Forms.Button()
        Me.cmdSchermoEsterno = New System.Windows.Forms.Button()
        Me.cmdUtility = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lvScaletta
        '
        Me.lvScaletta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvScaletta.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colCantante, Me.colCanzone})
        Me.lvScaletta.FullRowSelect = True
        Me.lvScaletta.Location = New System.Drawing.Point(12, 12)
        Me.lvScaletta.Name = "lvScaletta"
        Me.lvScaletta.Size = New System.Drawing.Size(460, 330)
        Me.lvScaletta.TabIndex = 0
        Me.lvScaletta.View = System.Windows.Forms.View.Details
        '
        'colCantante
        '
        Me.colCantante.Text = "Cantante"
        Me.colCantante.Width = 200
        '
        'colCanzone
        '
        Me.colCanzone.Text = "Canzone"
        Me.colCanzone.Width = 250
        '
        'cmdOrdineArrivo
        '
        Me.cmdOrdineArrivo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOrdineArrivo.Location = New System.Drawing.Point(12, 350)
        Me.cmdOrdineArrivo.Name = "cmdOrdineArrivo"
        Me.cmdOrdineArrivo.Size = New System.Drawing.Size(100, 35)
        Me.cmdOrdineArrivo.TabIndex = 1
        Me.cmdOrdineArrivo.Text = "Ordine arrivo"
        Me.cmdOrdineArrivo.UseVisualStyleBackColor = True
        '
        'cmdSchermoEsterno
        '
        Me.cmdSchermoEsterno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSchermoEsterno.Location = New System.Drawing.Point(118, 350)
        Me.cmdSchermoEsterno.Name = "cmdSchermoEsterno"
        Me.cmdSchermoEsterno.Size = New System.Drawing.Size(100, 35)
        Me.cmdSchermoEsterno.TabIndex = 2
        Me.cmdSchermoEsterno.Text = "Schermo esterno"
        Me.cmdSchermoEsterno.UseVisualStyleBackColor = True
        '
        'cmdUtility
        '
        Me.cmdUtility.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUtility.Location = New System.Drawing.Point(372, 350)
        Me.cmdUtility.Name = "cmdUtility"
        Me.cmdUtility.Size = New System.Drawing.Size(100, 35)
        Me.cmdUtility.TabIndex = 3
        Me.cmdUtility.Text = "Utility"
        Me.cmdUtility.UseVisualStyleBackColor = True
        '
        'frmScaletta1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 397)
        Me.Controls.Add(Me.cmdUtility)
        Me.Controls.Add(Me.cmdSchermoEsterno)
        Me.Controls.Add(Me.cmdOrdineArrivo)
        Me.Controls.Add(Me.lvScaletta)
        Me.Name = "frmScaletta1"
        Me.Text = "Scaletta karaoke"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvScaletta As System.Windows.Forms.ListView
    Friend WithEvents colCantante As System.Windows.Forms.ColumnHeader
    Friend WithEvents colCanzone As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdOrdineArrivo As System.Windows.Forms.Button
    Friend WithEvents cmdSchermoEsterno As System.Windows.Forms.Button
    Friend WithEvents cmdUtility As System.Windows.Forms.Button
End Class
