<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJackpotResults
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
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowJackpotPrizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoToRoundBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameEndToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutOtakuPerfectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblJackpotPrize = New System.Windows.Forms.Label()
        Me.lblYenHolder = New System.Windows.Forms.Label()
        Me.lblPlaceholder = New System.Windows.Forms.Label()
        Me.lblBase = New System.Windows.Forms.Label()
        Me.lblThousands = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.GameDetailsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(896, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'GameDetailsToolStripMenuItem
        '
        Me.GameDetailsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowJackpotPrizeToolStripMenuItem, Me.GoToRoundBoardToolStripMenuItem, Me.GameEndToolStripMenuItem})
        Me.GameDetailsToolStripMenuItem.Name = "GameDetailsToolStripMenuItem"
        Me.GameDetailsToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.GameDetailsToolStripMenuItem.Text = "Game Details"
        '
        'ShowJackpotPrizeToolStripMenuItem
        '
        Me.ShowJackpotPrizeToolStripMenuItem.Name = "ShowJackpotPrizeToolStripMenuItem"
        Me.ShowJackpotPrizeToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ShowJackpotPrizeToolStripMenuItem.Text = "Show Jackpot Prize"
        '
        'GoToRoundBoardToolStripMenuItem
        '
        Me.GoToRoundBoardToolStripMenuItem.Name = "GoToRoundBoardToolStripMenuItem"
        Me.GoToRoundBoardToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.GoToRoundBoardToolStripMenuItem.Text = "Start Next Game"
        '
        'GameEndToolStripMenuItem
        '
        Me.GameEndToolStripMenuItem.Name = "GameEndToolStripMenuItem"
        Me.GameEndToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.GameEndToolStripMenuItem.Text = "Game End"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutOtakuPerfectionToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutOtakuPerfectionToolStripMenuItem
        '
        Me.AboutOtakuPerfectionToolStripMenuItem.Name = "AboutOtakuPerfectionToolStripMenuItem"
        Me.AboutOtakuPerfectionToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.AboutOtakuPerfectionToolStripMenuItem.Text = "About Otaku Perfection"
        '
        'lblJackpotPrize
        '
        Me.lblJackpotPrize.AutoSize = True
        Me.lblJackpotPrize.Font = New System.Drawing.Font("Microsoft Sans Serif", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJackpotPrize.Location = New System.Drawing.Point(230, 47)
        Me.lblJackpotPrize.Name = "lblJackpotPrize"
        Me.lblJackpotPrize.Size = New System.Drawing.Size(435, 76)
        Me.lblJackpotPrize.TabIndex = 14
        Me.lblJackpotPrize.Text = "Jackpot Prize"
        '
        'lblYenHolder
        '
        Me.lblYenHolder.AutoSize = True
        Me.lblYenHolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYenHolder.Location = New System.Drawing.Point(202, 117)
        Me.lblYenHolder.Name = "lblYenHolder"
        Me.lblYenHolder.Size = New System.Drawing.Size(83, 91)
        Me.lblYenHolder.TabIndex = 12
        Me.lblYenHolder.Text = "¥"
        '
        'lblPlaceholder
        '
        Me.lblPlaceholder.AutoSize = True
        Me.lblPlaceholder.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaceholder.Location = New System.Drawing.Point(476, 123)
        Me.lblPlaceholder.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPlaceholder.Name = "lblPlaceholder"
        Me.lblPlaceholder.Size = New System.Drawing.Size(61, 91)
        Me.lblPlaceholder.TabIndex = 15
        Me.lblPlaceholder.Text = ","
        '
        'lblBase
        '
        Me.lblBase.AutoSize = True
        Me.lblBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBase.Location = New System.Drawing.Point(523, 123)
        Me.lblBase.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblBase.Name = "lblBase"
        Me.lblBase.Size = New System.Drawing.Size(171, 91)
        Me.lblBase.TabIndex = 16
        Me.lblBase.Text = "000"
        '
        'lblThousands
        '
        Me.lblThousands.AutoSize = True
        Me.lblThousands.Font = New System.Drawing.Font("Microsoft Sans Serif", 60.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThousands.Location = New System.Drawing.Point(418, 123)
        Me.lblThousands.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lblThousands.Name = "lblThousands"
        Me.lblThousands.Size = New System.Drawing.Size(83, 91)
        Me.lblThousands.TabIndex = 13
        Me.lblThousands.Text = "5"
        '
        'frmJackpotResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(896, 261)
        Me.Controls.Add(Me.lblJackpotPrize)
        Me.Controls.Add(Me.lblYenHolder)
        Me.Controls.Add(Me.lblPlaceholder)
        Me.Controls.Add(Me.lblBase)
        Me.Controls.Add(Me.lblThousands)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "frmJackpotResults"
        Me.Text = "Jackpot Results"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GameDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowJackpotPrizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToRoundBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutOtakuPerfectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblJackpotPrize As System.Windows.Forms.Label
    Friend WithEvents lblYenHolder As System.Windows.Forms.Label
    Friend WithEvents lblPlaceholder As System.Windows.Forms.Label
    Friend WithEvents lblBase As System.Windows.Forms.Label
    Friend WithEvents lblThousands As System.Windows.Forms.Label
    Friend WithEvents GameEndToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
