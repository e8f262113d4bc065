<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContestentsPart1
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartRandomGeneratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveToGameBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutOtakuPerfectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblPlayer1 = New System.Windows.Forms.Label()
        Me.lblPlayer2 = New System.Windows.Forms.Label()
        Me.lblPlayer3 = New System.Windows.Forms.Label()
        Me.lblPlayer4 = New System.Windows.Forms.Label()
        Me.btnNextPlayer = New System.Windows.Forms.Button()
        Me.lblSelectedPlayer = New System.Windows.Forms.Label()
        Me.timRandomClock = New System.Windows.Forms.Timer(Me.components)
        Me.opnGameFile = New System.Windows.Forms.OpenFileDialog()
        Me.opnFinalRoundFile = New System.Windows.Forms.OpenFileDialog()
        Me.opnFinalRoundQuestions = New System.Windows.Forms.OpenFileDialog()
        Me.opnFinalRoundAnswers = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.GameMenuToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(829, 24)
        Me.MenuStrip1.TabIndex = 9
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
        'GameMenuToolStripMenuItem
        '
        Me.GameMenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartRandomGeneratorToolStripMenuItem, Me.MoveToGameBoardToolStripMenuItem})
        Me.GameMenuToolStripMenuItem.Name = "GameMenuToolStripMenuItem"
        Me.GameMenuToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.GameMenuToolStripMenuItem.Text = "Game Menu"
        Me.GameMenuToolStripMenuItem.Visible = False
        '
        'StartRandomGeneratorToolStripMenuItem
        '
        Me.StartRandomGeneratorToolStripMenuItem.Name = "StartRandomGeneratorToolStripMenuItem"
        Me.StartRandomGeneratorToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.StartRandomGeneratorToolStripMenuItem.Text = "Start Random Generator"
        '
        'MoveToGameBoardToolStripMenuItem
        '
        Me.MoveToGameBoardToolStripMenuItem.Name = "MoveToGameBoardToolStripMenuItem"
        Me.MoveToGameBoardToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MoveToGameBoardToolStripMenuItem.Text = "Move to Game Board"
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
        'lblPlayer1
        '
        Me.lblPlayer1.AutoSize = True
        Me.lblPlayer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer1.Location = New System.Drawing.Point(33, 365)
        Me.lblPlayer1.Name = "lblPlayer1"
        Me.lblPlayer1.Size = New System.Drawing.Size(139, 46)
        Me.lblPlayer1.TabIndex = 10
        Me.lblPlayer1.Text = "Label1"
        '
        'lblPlayer2
        '
        Me.lblPlayer2.AutoSize = True
        Me.lblPlayer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer2.Location = New System.Drawing.Point(226, 365)
        Me.lblPlayer2.Name = "lblPlayer2"
        Me.lblPlayer2.Size = New System.Drawing.Size(139, 46)
        Me.lblPlayer2.TabIndex = 11
        Me.lblPlayer2.Text = "Label2"
        '
        'lblPlayer3
        '
        Me.lblPlayer3.AutoSize = True
        Me.lblPlayer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer3.Location = New System.Drawing.Point(428, 365)
        Me.lblPlayer3.Name = "lblPlayer3"
        Me.lblPlayer3.Size = New System.Drawing.Size(139, 46)
        Me.lblPlayer3.TabIndex = 12
        Me.lblPlayer3.Text = "Label3"
        '
        'lblPlayer4
        '
        Me.lblPlayer4.AutoSize = True
        Me.lblPlayer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer4.Location = New System.Drawing.Point(635, 365)
        Me.lblPlayer4.Name = "lblPlayer4"
        Me.lblPlayer4.Size = New System.Drawing.Size(139, 46)
        Me.lblPlayer4.TabIndex = 13
        Me.lblPlayer4.Text = "Label4"
        '
        'btnNextPlayer
        '
        Me.btnNextPlayer.Location = New System.Drawing.Point(643, 452)
        Me.btnNextPlayer.Name = "btnNextPlayer"
        Me.btnNextPlayer.Size = New System.Drawing.Size(149, 23)
        Me.btnNextPlayer.TabIndex = 14
        Me.btnNextPlayer.Text = "Next Player"
        Me.btnNextPlayer.UseVisualStyleBackColor = True
        '
        'lblSelectedPlayer
        '
        Me.lblSelectedPlayer.AutoSize = True
        Me.lblSelectedPlayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedPlayer.Location = New System.Drawing.Point(335, 65)
        Me.lblSelectedPlayer.Name = "lblSelectedPlayer"
        Me.lblSelectedPlayer.Size = New System.Drawing.Size(139, 46)
        Me.lblSelectedPlayer.TabIndex = 15
        Me.lblSelectedPlayer.Text = "Label1"
        '
        'timRandomClock
        '
        '
        'opnGameFile
        '
        Me.opnGameFile.FileName = "opnGameFile"
        '
        'opnFinalRoundFile
        '
        Me.opnFinalRoundFile.FileName = "OpenFileDialog1"
        '
        'opnFinalRoundQuestions
        '
        Me.opnFinalRoundQuestions.FileName = "OpenFileDialog1"
        '
        'opnFinalRoundAnswers
        '
        Me.opnFinalRoundAnswers.FileName = "OpenFileDialog1"
        '
        'frmContestentsPart1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 501)
        Me.Controls.Add(Me.lblSelectedPlayer)
        Me.Controls.Add(Me.btnNextPlayer)
        Me.Controls.Add(Me.lblPlayer4)
        Me.Controls.Add(Me.lblPlayer3)
        Me.Controls.Add(Me.lblPlayer2)
        Me.Controls.Add(Me.lblPlayer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "frmContestentsPart1"
        Me.Text = "Contestent A Block"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutOtakuPerfectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblPlayer1 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer2 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer3 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer4 As System.Windows.Forms.Label
    Friend WithEvents GameMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartRandomGeneratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveToGameBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnNextPlayer As System.Windows.Forms.Button
    Friend WithEvents lblSelectedPlayer As System.Windows.Forms.Label
    Friend WithEvents timRandomClock As System.Windows.Forms.Timer
    Friend WithEvents opnGameFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents opnFinalRoundFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents opnFinalRoundQuestions As System.Windows.Forms.OpenFileDialog
    Friend WithEvents opnFinalRoundAnswers As System.Windows.Forms.OpenFileDialog
End Class
