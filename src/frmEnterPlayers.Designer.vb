<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnterPlayers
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadGameDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtPlayer1 = New System.Windows.Forms.TextBox()
        Me.txtPlayer2 = New System.Windows.Forms.TextBox()
        Me.txtPlayer3 = New System.Windows.Forms.TextBox()
        Me.txtPlayer4 = New System.Windows.Forms.TextBox()
        Me.txtPlayer5 = New System.Windows.Forms.TextBox()
        Me.txtPlayer6 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AboutOtakuPerfectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(787, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameToolStripMenuItem, Me.LoadGameDataToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewGameToolStripMenuItem
        '
        Me.NewGameToolStripMenuItem.Enabled = False
        Me.NewGameToolStripMenuItem.Name = "NewGameToolStripMenuItem"
        Me.NewGameToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.NewGameToolStripMenuItem.Text = "New Game"
        '
        'LoadGameDataToolStripMenuItem
        '
        Me.LoadGameDataToolStripMenuItem.Enabled = False
        Me.LoadGameDataToolStripMenuItem.Name = "LoadGameDataToolStripMenuItem"
        Me.LoadGameDataToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.LoadGameDataToolStripMenuItem.Text = "Load Game Data"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutOtakuPerfectionToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'txtPlayer1
        '
        Me.txtPlayer1.Location = New System.Drawing.Point(115, 55)
        Me.txtPlayer1.Name = "txtPlayer1"
        Me.txtPlayer1.Size = New System.Drawing.Size(321, 20)
        Me.txtPlayer1.TabIndex = 5
        '
        'txtPlayer2
        '
        Me.txtPlayer2.Location = New System.Drawing.Point(115, 115)
        Me.txtPlayer2.Name = "txtPlayer2"
        Me.txtPlayer2.Size = New System.Drawing.Size(321, 20)
        Me.txtPlayer2.TabIndex = 6
        '
        'txtPlayer3
        '
        Me.txtPlayer3.Location = New System.Drawing.Point(115, 177)
        Me.txtPlayer3.Name = "txtPlayer3"
        Me.txtPlayer3.Size = New System.Drawing.Size(321, 20)
        Me.txtPlayer3.TabIndex = 7
        '
        'txtPlayer4
        '
        Me.txtPlayer4.Location = New System.Drawing.Point(115, 250)
        Me.txtPlayer4.Name = "txtPlayer4"
        Me.txtPlayer4.Size = New System.Drawing.Size(321, 20)
        Me.txtPlayer4.TabIndex = 8
        '
        'txtPlayer5
        '
        Me.txtPlayer5.Location = New System.Drawing.Point(115, 335)
        Me.txtPlayer5.Name = "txtPlayer5"
        Me.txtPlayer5.Size = New System.Drawing.Size(321, 20)
        Me.txtPlayer5.TabIndex = 9
        '
        'txtPlayer6
        '
        Me.txtPlayer6.Location = New System.Drawing.Point(115, 407)
        Me.txtPlayer6.Name = "txtPlayer6"
        Me.txtPlayer6.Size = New System.Drawing.Size(321, 20)
        Me.txtPlayer6.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(580, 145)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Opening Theme"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AboutOtakuPerfectionToolStripMenuItem
        '
        Me.AboutOtakuPerfectionToolStripMenuItem.Name = "AboutOtakuPerfectionToolStripMenuItem"
        Me.AboutOtakuPerfectionToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.AboutOtakuPerfectionToolStripMenuItem.Text = "About Otaku Perfection"
        '
        'frmEnterPlayers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 452)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtPlayer6)
        Me.Controls.Add(Me.txtPlayer5)
        Me.Controls.Add(Me.txtPlayer4)
        Me.Controls.Add(Me.txtPlayer3)
        Me.Controls.Add(Me.txtPlayer2)
        Me.Controls.Add(Me.txtPlayer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "frmEnterPlayers"
        Me.Text = "frmEnterPlayers"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadGameDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtPlayer1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPlayer6 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AboutOtakuPerfectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
