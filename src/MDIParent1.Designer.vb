<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.CloseMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.Gold
        Me.MenuStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseMenu, Me.FacebookMenu, Me.GoogleMenu, Me.HelpMenu})
        Me.MenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip.Location = New System.Drawing.Point(0, 477)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1000, 23)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'CloseMenu
        '
        Me.CloseMenu.Name = "CloseMenu"
        Me.CloseMenu.Size = New System.Drawing.Size(48, 19)
        Me.CloseMenu.Text = "&Close"
        '
        'FacebookMenu
        '
        Me.FacebookMenu.Name = "FacebookMenu"
        Me.FacebookMenu.Size = New System.Drawing.Size(112, 19)
        Me.FacebookMenu.Text = "&FaceBook Card ID"
        '
        'GoogleMenu
        '
        Me.GoogleMenu.Name = "GoogleMenu"
        Me.GoogleMenu.Size = New System.Drawing.Size(100, 19)
        Me.GoogleMenu.Text = "&GooGle Card ID"
        '
        'HelpMenu
        '
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(44, 19)
        Me.HelpMenu.Text = "&Help"
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 500)
        Me.Controls.Add(Me.MenuStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent1"
        Me.Text = "MY New Id"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FacebookMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoogleMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseMenu As System.Windows.Forms.ToolStripMenuItem

End Class
