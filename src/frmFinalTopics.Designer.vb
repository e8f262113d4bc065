<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinalTopics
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
        Me.RoundTransitionMusicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutOtakuPerfectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblFinalLabel = New System.Windows.Forms.Label()
        Me.lblFinal1 = New System.Windows.Forms.Label()
        Me.lblFinal2 = New System.Windows.Forms.Label()
        Me.lblFinal3 = New System.Windows.Forms.Label()
        Me.lblFinal4 = New System.Windows.Forms.Label()
        Me.lblFinal5 = New System.Windows.Forms.Label()
        Me.lblFinal6 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RoundTransitionMusicToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(918, 24)
        Me.MenuStrip1.TabIndex = 10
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
        'RoundTransitionMusicToolStripMenuItem
        '
        Me.RoundTransitionMusicToolStripMenuItem.Name = "RoundTransitionMusicToolStripMenuItem"
        Me.RoundTransitionMusicToolStripMenuItem.Size = New System.Drawing.Size(145, 20)
        Me.RoundTransitionMusicToolStripMenuItem.Text = "Round Transition Music"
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
        'lblFinalLabel
        '
        Me.lblFinalLabel.AutoSize = True
        Me.lblFinalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalLabel.Location = New System.Drawing.Point(336, 66)
        Me.lblFinalLabel.Name = "lblFinalLabel"
        Me.lblFinalLabel.Size = New System.Drawing.Size(185, 46)
        Me.lblFinalLabel.TabIndex = 11
        Me.lblFinalLabel.Text = "The Final"
        '
        'lblFinal1
        '
        Me.lblFinal1.AutoSize = True
        Me.lblFinal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinal1.Location = New System.Drawing.Point(356, 131)
        Me.lblFinal1.Name = "lblFinal1"
        Me.lblFinal1.Size = New System.Drawing.Size(139, 46)
        Me.lblFinal1.TabIndex = 12
        Me.lblFinal1.Text = "Label1"
        '
        'lblFinal2
        '
        Me.lblFinal2.AutoSize = True
        Me.lblFinal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinal2.Location = New System.Drawing.Point(356, 209)
        Me.lblFinal2.Name = "lblFinal2"
        Me.lblFinal2.Size = New System.Drawing.Size(139, 46)
        Me.lblFinal2.TabIndex = 13
        Me.lblFinal2.Text = "Label2"
        '
        'lblFinal3
        '
        Me.lblFinal3.AutoSize = True
        Me.lblFinal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinal3.Location = New System.Drawing.Point(356, 292)
        Me.lblFinal3.Name = "lblFinal3"
        Me.lblFinal3.Size = New System.Drawing.Size(139, 46)
        Me.lblFinal3.TabIndex = 14
        Me.lblFinal3.Text = "Label3"
        '
        'lblFinal4
        '
        Me.lblFinal4.AutoSize = True
        Me.lblFinal4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinal4.Location = New System.Drawing.Point(356, 378)
        Me.lblFinal4.Name = "lblFinal4"
        Me.lblFinal4.Size = New System.Drawing.Size(139, 46)
        Me.lblFinal4.TabIndex = 15
        Me.lblFinal4.Text = "Label4"
        '
        'lblFinal5
        '
        Me.lblFinal5.AutoSize = True
        Me.lblFinal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinal5.Location = New System.Drawing.Point(356, 454)
        Me.lblFinal5.Name = "lblFinal5"
        Me.lblFinal5.Size = New System.Drawing.Size(139, 46)
        Me.lblFinal5.TabIndex = 16
        Me.lblFinal5.Text = "Label5"
        '
        'lblFinal6
        '
        Me.lblFinal6.AutoSize = True
        Me.lblFinal6.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinal6.Location = New System.Drawing.Point(356, 538)
        Me.lblFinal6.Name = "lblFinal6"
        Me.lblFinal6.Size = New System.Drawing.Size(139, 46)
        Me.lblFinal6.TabIndex = 17
        Me.lblFinal6.Text = "Label6"
        '
        'frmFinalTopics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(918, 696)
        Me.Controls.Add(Me.lblFinal6)
        Me.Controls.Add(Me.lblFinal5)
        Me.Controls.Add(Me.lblFinal4)
        Me.Controls.Add(Me.lblFinal3)
        Me.Controls.Add(Me.lblFinal2)
        Me.Controls.Add(Me.lblFinal1)
        Me.Controls.Add(Me.lblFinalLabel)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "frmFinalTopics"
        Me.Text = "frmfinalTopics"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoundTransitionMusicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutOtakuPerfectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblFinalLabel As System.Windows.Forms.Label
    Friend WithEvents lblFinal1 As System.Windows.Forms.Label
    Friend WithEvents lblFinal2 As System.Windows.Forms.Label
    Friend WithEvents lblFinal3 As System.Windows.Forms.Label
    Friend WithEvents lblFinal4 As System.Windows.Forms.Label
    Friend WithEvents lblFinal5 As System.Windows.Forms.Label
    Friend WithEvents lblFinal6 As System.Windows.Forms.Label

End Class
