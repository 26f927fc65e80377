<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDBedit
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtDB = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtDB
        '
        Me.txtDB.Location = New System.Drawing.Point(12, 12)
        Me.txtDB.Multiline = True
        Me.txtDB.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDB.Size = New System.Drawing.Size(477, 226)
        Me.txtDB.TabIndex = 0
        Me.txtDB.WordWrap = False
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(414, 244)
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Speichern"
        '
        'frmDBedit
        '
        Me.ClientSize = New System.Drawing.Size(501, 279)
        Me.Controls.Add(Me.txtDB)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DB Editor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDB As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
