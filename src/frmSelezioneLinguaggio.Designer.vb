Partial Class frmSelezioneLinguaggio
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelezioneLinguaggio))
        Me.lblLingua = New System.Windows.Forms.Label()
        Me.rbEnglish = New System.Windows.Forms.RadioButton()
        Me.rbItaliano = New System.Windows.Forms.RadioButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblLingua
        '
        resources.ApplyResources(Me.lblLingua, "lblLingua")
        Me.lblLingua.Name = "lblLingua"
        '
        'rbEnglish
        '
        resources.ApplyResources(Me.rbEnglish, "rbEnglish")
        Me.rbEnglish.Name = "rbEnglish"
        Me.rbEnglish.TabIndex = 0
        '
        'rbItaliano
        '
        resources.ApplyResources(Me.rbItaliano, "rbItaliano")
        Me.rbItaliano.Name = "rbItaliano"
        Me.rbItaliano.TabIndex = 1
        '
        'btnOK
        '
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 2
        '
        'btnAnnulla
        '
        resources.ApplyResources(Me.btnAnnulla, "btnAnnulla")
        Me.btnAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.TabIndex = 3
        '
        'frmSelezioneLinguaggio
        '
        Me.AcceptButton = Me.btnOK
        resources.ApplyResources(Me, "$this")
        Me.CancelButton = Me.btnAnnulla
        Me.Controls.Add(Me.lblLingua)
        Me.Controls.Add(Me.rbEnglish)
        Me.Controls.Add(Me.rbItaliano)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnAnnulla)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelezioneLinguaggio"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblLingua As System.Windows.Forms.Label
    Friend WithEvents rbEnglish As System.Windows.Forms.RadioButton
    Friend WithEvents rbItaliano As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
End Class
