<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRoundBoard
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
        Me.txtStatementA = New System.Windows.Forms.TextBox()
        Me.txtStatementB = New System.Windows.Forms.TextBox()
        Me.txtStatementC = New System.Windows.Forms.TextBox()
        Me.txtStatementD = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RoundTransitionMusicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartTimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutOtakuPerfectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtAnswerA = New System.Windows.Forms.TextBox()
        Me.txtAnswerB = New System.Windows.Forms.TextBox()
        Me.txtAnswerC = New System.Windows.Forms.TextBox()
        Me.txtAnswerD = New System.Windows.Forms.TextBox()
        Me.btnTrue = New System.Windows.Forms.Button()
        Me.btnFalse = New System.Windows.Forms.Button()
        Me.lblSeconds = New System.Windows.Forms.Label()
        Me.lblPlaceholder = New System.Windows.Forms.Label()
        Me.lblTenths = New System.Windows.Forms.Label()
        Me.timTenths = New System.Windows.Forms.Timer(Me.components)
        Me.timSeconds = New System.Windows.Forms.Timer(Me.components)
        Me.btnCountChangeReveal = New System.Windows.Forms.Button()
        Me.btnSubjectChoice4 = New System.Windows.Forms.Button()
        Me.txtSubjectAnswerD = New System.Windows.Forms.TextBox()
        Me.btnSubjectChoice3 = New System.Windows.Forms.Button()
        Me.txtSubjectAnswerC = New System.Windows.Forms.TextBox()
        Me.btnSubjectChoice2 = New System.Windows.Forms.Button()
        Me.txtSubjectAnswerB = New System.Windows.Forms.TextBox()
        Me.btnSubjectChoice1 = New System.Windows.Forms.Button()
        Me.txtSubjectAnswerA = New System.Windows.Forms.TextBox()
        Me.lblCorrect = New System.Windows.Forms.Label()
        Me.timDelay = New System.Windows.Forms.Timer(Me.components)
        Me.lblRound = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtStatementA
        '
        Me.txtStatementA.Location = New System.Drawing.Point(86, 83)
        Me.txtStatementA.Multiline = True
        Me.txtStatementA.Name = "txtStatementA"
        Me.txtStatementA.Size = New System.Drawing.Size(429, 88)
        Me.txtStatementA.TabIndex = 0
        '
        'txtStatementB
        '
        Me.txtStatementB.Location = New System.Drawing.Point(86, 224)
        Me.txtStatementB.Multiline = True
        Me.txtStatementB.Name = "txtStatementB"
        Me.txtStatementB.Size = New System.Drawing.Size(429, 88)
        Me.txtStatementB.TabIndex = 1
        '
        'txtStatementC
        '
        Me.txtStatementC.Location = New System.Drawing.Point(86, 391)
        Me.txtStatementC.Multiline = True
        Me.txtStatementC.Name = "txtStatementC"
        Me.txtStatementC.Size = New System.Drawing.Size(429, 88)
        Me.txtStatementC.TabIndex = 2
        '
        'txtStatementD
        '
        Me.txtStatementD.Location = New System.Drawing.Point(86, 559)
        Me.txtStatementD.Multiline = True
        Me.txtStatementD.Name = "txtStatementD"
        Me.txtStatementD.Size = New System.Drawing.Size(429, 88)
        Me.txtStatementD.TabIndex = 3
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RoundTransitionMusicToolStripMenuItem, Me.StartTimerToolStripMenuItem, Me.HelpToolStripMenuItem})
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
        'StartTimerToolStripMenuItem
        '
        Me.StartTimerToolStripMenuItem.Name = "StartTimerToolStripMenuItem"
        Me.StartTimerToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.StartTimerToolStripMenuItem.Text = "Start Timer"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 46)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "A"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 46)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "B"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 422)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 46)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "C"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(21, 577)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 46)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "D"
        '
        'txtAnswerA
        '
        Me.txtAnswerA.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerA.Location = New System.Drawing.Point(521, 152)
        Me.txtAnswerA.Name = "txtAnswerA"
        Me.txtAnswerA.Size = New System.Drawing.Size(100, 53)
        Me.txtAnswerA.TabIndex = 15
        '
        'txtAnswerB
        '
        Me.txtAnswerB.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerB.Location = New System.Drawing.Point(521, 285)
        Me.txtAnswerB.Name = "txtAnswerB"
        Me.txtAnswerB.Size = New System.Drawing.Size(100, 53)
        Me.txtAnswerB.TabIndex = 16
        '
        'txtAnswerC
        '
        Me.txtAnswerC.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerC.Location = New System.Drawing.Point(521, 459)
        Me.txtAnswerC.Name = "txtAnswerC"
        Me.txtAnswerC.Size = New System.Drawing.Size(100, 53)
        Me.txtAnswerC.TabIndex = 17
        '
        'txtAnswerD
        '
        Me.txtAnswerD.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerD.Location = New System.Drawing.Point(521, 631)
        Me.txtAnswerD.Name = "txtAnswerD"
        Me.txtAnswerD.Size = New System.Drawing.Size(100, 53)
        Me.txtAnswerD.TabIndex = 18
        '
        'btnTrue
        '
        Me.btnTrue.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnTrue.AutoSize = True
        Me.btnTrue.Location = New System.Drawing.Point(697, 179)
        Me.btnTrue.Name = "btnTrue"
        Me.btnTrue.Size = New System.Drawing.Size(128, 23)
        Me.btnTrue.TabIndex = 19
        Me.btnTrue.Text = "True"
        Me.btnTrue.UseVisualStyleBackColor = True
        Me.btnTrue.Visible = False
        '
        'btnFalse
        '
        Me.btnFalse.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnFalse.AutoSize = True
        Me.btnFalse.Location = New System.Drawing.Point(697, 289)
        Me.btnFalse.Name = "btnFalse"
        Me.btnFalse.Size = New System.Drawing.Size(128, 23)
        Me.btnFalse.TabIndex = 20
        Me.btnFalse.Text = "False"
        Me.btnFalse.UseVisualStyleBackColor = True
        Me.btnFalse.Visible = False
        '
        'lblSeconds
        '
        Me.lblSeconds.AutoSize = True
        Me.lblSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeconds.Location = New System.Drawing.Point(713, 488)
        Me.lblSeconds.Name = "lblSeconds"
        Me.lblSeconds.Size = New System.Drawing.Size(78, 55)
        Me.lblSeconds.TabIndex = 21
        Me.lblSeconds.Text = "45"
        '
        'lblPlaceholder
        '
        Me.lblPlaceholder.AutoSize = True
        Me.lblPlaceholder.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaceholder.Location = New System.Drawing.Point(788, 488)
        Me.lblPlaceholder.Name = "lblPlaceholder"
        Me.lblPlaceholder.Size = New System.Drawing.Size(37, 55)
        Me.lblPlaceholder.TabIndex = 22
        Me.lblPlaceholder.Text = "."
        '
        'lblTenths
        '
        Me.lblTenths.AutoSize = True
        Me.lblTenths.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTenths.Location = New System.Drawing.Point(817, 488)
        Me.lblTenths.Name = "lblTenths"
        Me.lblTenths.Size = New System.Drawing.Size(51, 55)
        Me.lblTenths.TabIndex = 23
        Me.lblTenths.Text = "0"
        '
        'timTenths
        '
        '
        'timSeconds
        '
        Me.timSeconds.Interval = 1000
        '
        'btnCountChangeReveal
        '
        Me.btnCountChangeReveal.Location = New System.Drawing.Point(816, 631)
        Me.btnCountChangeReveal.Name = "btnCountChangeReveal"
        Me.btnCountChangeReveal.Size = New System.Drawing.Size(75, 23)
        Me.btnCountChangeReveal.TabIndex = 24
        Me.btnCountChangeReveal.Text = "Count"
        Me.btnCountChangeReveal.UseVisualStyleBackColor = True
        Me.btnCountChangeReveal.Visible = False
        '
        'btnSubjectChoice4
        '
        Me.btnSubjectChoice4.Location = New System.Drawing.Point(654, 631)
        Me.btnSubjectChoice4.Name = "btnSubjectChoice4"
        Me.btnSubjectChoice4.Size = New System.Drawing.Size(117, 53)
        Me.btnSubjectChoice4.TabIndex = 25
        Me.btnSubjectChoice4.Text = "Button2"
        Me.btnSubjectChoice4.UseVisualStyleBackColor = True
        Me.btnSubjectChoice4.Visible = False
        '
        'txtSubjectAnswerD
        '
        Me.txtSubjectAnswerD.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectAnswerD.Location = New System.Drawing.Point(654, 631)
        Me.txtSubjectAnswerD.Name = "txtSubjectAnswerD"
        Me.txtSubjectAnswerD.Size = New System.Drawing.Size(117, 53)
        Me.txtSubjectAnswerD.TabIndex = 26
        Me.txtSubjectAnswerD.Visible = False
        '
        'btnSubjectChoice3
        '
        Me.btnSubjectChoice3.Location = New System.Drawing.Point(654, 459)
        Me.btnSubjectChoice3.Name = "btnSubjectChoice3"
        Me.btnSubjectChoice3.Size = New System.Drawing.Size(117, 53)
        Me.btnSubjectChoice3.TabIndex = 27
        Me.btnSubjectChoice3.Text = "Button2"
        Me.btnSubjectChoice3.UseVisualStyleBackColor = True
        Me.btnSubjectChoice3.Visible = False
        '
        'txtSubjectAnswerC
        '
        Me.txtSubjectAnswerC.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectAnswerC.Location = New System.Drawing.Point(654, 459)
        Me.txtSubjectAnswerC.Name = "txtSubjectAnswerC"
        Me.txtSubjectAnswerC.Size = New System.Drawing.Size(117, 53)
        Me.txtSubjectAnswerC.TabIndex = 28
        Me.txtSubjectAnswerC.Visible = False
        '
        'btnSubjectChoice2
        '
        Me.btnSubjectChoice2.Location = New System.Drawing.Point(654, 285)
        Me.btnSubjectChoice2.Name = "btnSubjectChoice2"
        Me.btnSubjectChoice2.Size = New System.Drawing.Size(117, 53)
        Me.btnSubjectChoice2.TabIndex = 29
        Me.btnSubjectChoice2.Text = "Button2"
        Me.btnSubjectChoice2.UseVisualStyleBackColor = True
        Me.btnSubjectChoice2.Visible = False
        '
        'txtSubjectAnswerB
        '
        Me.txtSubjectAnswerB.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectAnswerB.Location = New System.Drawing.Point(654, 285)
        Me.txtSubjectAnswerB.Name = "txtSubjectAnswerB"
        Me.txtSubjectAnswerB.Size = New System.Drawing.Size(117, 53)
        Me.txtSubjectAnswerB.TabIndex = 30
        Me.txtSubjectAnswerB.Visible = False
        '
        'btnSubjectChoice1
        '
        Me.btnSubjectChoice1.Location = New System.Drawing.Point(654, 152)
        Me.btnSubjectChoice1.Name = "btnSubjectChoice1"
        Me.btnSubjectChoice1.Size = New System.Drawing.Size(117, 53)
        Me.btnSubjectChoice1.TabIndex = 31
        Me.btnSubjectChoice1.Text = "Button2"
        Me.btnSubjectChoice1.UseVisualStyleBackColor = True
        Me.btnSubjectChoice1.Visible = False
        '
        'txtSubjectAnswerA
        '
        Me.txtSubjectAnswerA.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectAnswerA.Location = New System.Drawing.Point(654, 152)
        Me.txtSubjectAnswerA.Name = "txtSubjectAnswerA"
        Me.txtSubjectAnswerA.Size = New System.Drawing.Size(117, 53)
        Me.txtSubjectAnswerA.TabIndex = 32
        Me.txtSubjectAnswerA.Visible = False
        '
        'lblCorrect
        '
        Me.lblCorrect.AutoSize = True
        Me.lblCorrect.BackColor = System.Drawing.Color.Blue
        Me.lblCorrect.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorrect.ForeColor = System.Drawing.Color.White
        Me.lblCorrect.Location = New System.Drawing.Point(776, 384)
        Me.lblCorrect.Name = "lblCorrect"
        Me.lblCorrect.Size = New System.Drawing.Size(43, 46)
        Me.lblCorrect.TabIndex = 33
        Me.lblCorrect.Text = "0"
        Me.lblCorrect.Visible = False
        '
        'timDelay
        '
        '
        'lblRound
        '
        Me.lblRound.AutoSize = True
        Me.lblRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRound.Location = New System.Drawing.Point(69, 24)
        Me.lblRound.Name = "lblRound"
        Me.lblRound.Size = New System.Drawing.Size(138, 46)
        Me.lblRound.TabIndex = 34
        Me.lblRound.Text = "Round"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Blue
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(530, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 31)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Player"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Blue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(662, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 31)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Subjects"
        '
        'frmRoundBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(918, 696)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblRound)
        Me.Controls.Add(Me.lblCorrect)
        Me.Controls.Add(Me.btnCountChangeReveal)
        Me.Controls.Add(Me.lblTenths)
        Me.Controls.Add(Me.lblPlaceholder)
        Me.Controls.Add(Me.lblSeconds)
        Me.Controls.Add(Me.btnFalse)
        Me.Controls.Add(Me.btnTrue)
        Me.Controls.Add(Me.txtAnswerD)
        Me.Controls.Add(Me.txtAnswerC)
        Me.Controls.Add(Me.txtAnswerB)
        Me.Controls.Add(Me.txtAnswerA)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.txtStatementD)
        Me.Controls.Add(Me.txtStatementC)
        Me.Controls.Add(Me.txtStatementB)
        Me.Controls.Add(Me.txtStatementA)
        Me.Controls.Add(Me.btnSubjectChoice4)
        Me.Controls.Add(Me.txtSubjectAnswerD)
        Me.Controls.Add(Me.btnSubjectChoice3)
        Me.Controls.Add(Me.txtSubjectAnswerC)
        Me.Controls.Add(Me.btnSubjectChoice2)
        Me.Controls.Add(Me.txtSubjectAnswerB)
        Me.Controls.Add(Me.btnSubjectChoice1)
        Me.Controls.Add(Me.txtSubjectAnswerA)
        Me.Name = "frmRoundBoard"
        Me.Text = "Round Board"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtStatementA As System.Windows.Forms.TextBox
    Friend WithEvents txtStatementB As System.Windows.Forms.TextBox
    Friend WithEvents txtStatementC As System.Windows.Forms.TextBox
    Friend WithEvents txtStatementD As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoundTransitionMusicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartTimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutOtakuPerfectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAnswerA As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerB As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerC As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerD As System.Windows.Forms.TextBox
    Friend WithEvents btnTrue As System.Windows.Forms.Button
    Friend WithEvents btnFalse As System.Windows.Forms.Button
    Friend WithEvents lblSeconds As System.Windows.Forms.Label
    Friend WithEvents lblPlaceholder As System.Windows.Forms.Label
    Friend WithEvents lblTenths As System.Windows.Forms.Label
    Friend WithEvents timTenths As System.Windows.Forms.Timer
    Friend WithEvents timSeconds As System.Windows.Forms.Timer
    Friend WithEvents btnCountChangeReveal As System.Windows.Forms.Button
    Friend WithEvents btnSubjectChoice4 As System.Windows.Forms.Button
    Friend WithEvents txtSubjectAnswerD As System.Windows.Forms.TextBox
    Friend WithEvents btnSubjectChoice3 As System.Windows.Forms.Button
    Friend WithEvents txtSubjectAnswerC As System.Windows.Forms.TextBox
    Friend WithEvents btnSubjectChoice2 As System.Windows.Forms.Button
    Friend WithEvents txtSubjectAnswerB As System.Windows.Forms.TextBox
    Friend WithEvents btnSubjectChoice1 As System.Windows.Forms.Button
    Friend WithEvents txtSubjectAnswerA As System.Windows.Forms.TextBox
    Friend WithEvents lblCorrect As System.Windows.Forms.Label
    Friend WithEvents timDelay As System.Windows.Forms.Timer
    Friend WithEvents lblRound As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
