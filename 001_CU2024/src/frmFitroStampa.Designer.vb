<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFitroStampa
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non eseguire la modifica nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.optOrdineCognome = New System.Windows.Forms.RadioButton()
        Me.optOrdineCF = New System.Windows.Forms.RadioButton()
        Me.optOrdineCI = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbRaggruppamento = New DevExpress.XtraScheduler.UI.ResourcesComboBoxControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbRaggruppamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmbRaggruppamento)
        Me.GroupControl1.Controls.Add(Me.Label20)
        Me.GroupControl1.Controls.Add(Me.optOrdineCI)
        Me.GroupControl1.Controls.Add(Me.optOrdineCognome)
        Me.GroupControl1.Controls.Add(Me.optOrdineCF)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(362, 140)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Ordinamento stampa"
        '
        'optOrdineCognome
        '
        Me.optOrdineCognome.AutoSize = True
        Me.optOrdineCognome.Location = New System.Drawing.Point(15, 49)
        Me.optOrdineCognome.Name = "optOrdineCognome"
        Me.optOrdineCognome.Size = New System.Drawing.Size(146, 17)
        Me.optOrdineCognome.TabIndex = 7
        Me.optOrdineCognome.Text = "Cognome/Denominazione"
        Me.optOrdineCognome.UseVisualStyleBackColor = True
        '
        'optOrdineCF
        '
        Me.optOrdineCF.AutoSize = True
        Me.optOrdineCF.Checked = True
        Me.optOrdineCF.Location = New System.Drawing.Point(15, 26)
        Me.optOrdineCF.Name = "optOrdineCF"
        Me.optOrdineCF.Size = New System.Drawing.Size(92, 17)
        Me.optOrdineCF.TabIndex = 7
        Me.optOrdineCF.TabStop = True
        Me.optOrdineCF.Text = "Codice Fiscale"
        Me.optOrdineCF.UseVisualStyleBackColor = True
        '
        'optOrdineCI
        '
        Me.optOrdineCI.AutoSize = True
        Me.optOrdineCI.Location = New System.Drawing.Point(15, 72)
        Me.optOrdineCI.Name = "optOrdineCI"
        Me.optOrdineCI.Size = New System.Drawing.Size(108, 17)
        Me.optOrdineCI.TabIndex = 7
        Me.optOrdineCI.Text = "Raggruppamento"
        Me.optOrdineCI.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(153, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Raggruppamento da stampare"
        '
        'cmbRaggruppamento
        '
        Me.cmbRaggruppamento.Enabled = False
        Me.cmbRaggruppamento.Location = New System.Drawing.Point(15, 108)
        Me.cmbRaggruppamento.Name = "cmbRaggruppamento"
        Me.cmbRaggruppamento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRaggruppamento.Size = New System.Drawing.Size(340, 20)
        Me.cmbRaggruppamento.TabIndex = 29
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(228, 159)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annulla"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.Control
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'frmFitroStampa
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(386, 195)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = My.Resources.Resources.CU2024
        Me.Name = "frmFitroStampa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stampa certificazione unica 2024 (modello ordinario)"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cmbRaggruppamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents optOrdineCI As System.Windows.Forms.RadioButton
    Friend WithEvents optOrdineCognome As System.Windows.Forms.RadioButton
    Friend WithEvents optOrdineCF As System.Windows.Forms.RadioButton
    Friend WithEvents cmbRaggruppamento As DevExpress.XtraScheduler.UI.ResourcesComboBoxControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
