<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdate
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblUpdate = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblUpdate
        '
        Me.lblUpdate.Location = New System.Drawing.Point(12, 12)
        Me.lblUpdate.Size = New System.Drawing.Size(260, 30)
        Me.lblUpdate.Text = "Eine neuere Version von MyPassSave.NET ist verfügbar."
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(197, 48)
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        '
        'frmUpdate
        '
        Me.ClientSize = New System.Drawing.Size(284, 83)
        Me.Controls.Add(Me.lblUpdate)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblUpdate As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
