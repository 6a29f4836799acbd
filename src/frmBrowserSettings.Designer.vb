<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmBrowserSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblHomePage = New System.Windows.Forms.Label()
        Me.tbHomePage = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblHomePage
        '
        Me.lblHomePage.AutoSize = True
        Me.lblHomePage.Location = New System.Drawing.Point(12, 15)
        Me.lblHomePage.Name = "lblHomePage"
        Me.lblHomePage.Text = "Home page"
        '
        'tbHomePage
        '
        Me.tbHomePage.Location = New System.Drawing.Point(100, 12)
        Me.tbHomePage.Name = "tbHomePage"
        Me.tbHomePage.Size = New System.Drawing.Size(360, 21)
        Me.tbHomePage.TabIndex = 0
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(385, 45)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 25)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        '
        'frmBrowserSettings
        '
        Me.AcceptButton = Me.btnSave
        Me.ClientSize = New System.Drawing.Size(474, 82)
        Me.Controls.Add(Me.lblHomePage)
        Me.Controls.Add(Me.tbHomePage)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmBrowserSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblHomePage As System.Windows.Forms.Label
    Friend WithEvents tbHomePage As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button

End Class
