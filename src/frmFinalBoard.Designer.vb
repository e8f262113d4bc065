<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinalBoard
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
        Me.SubjectsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowSubjectsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcceptSubjectOfferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Subject1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Subject2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Subject3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockInAnswersForFinalTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeAnswersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeAnswerA = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeAnswerB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeAnswerC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeAnswerD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeAnswerE = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeAnswerF = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayMusicToStartRevelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RevealAnswersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatementAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatementBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatementCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatementDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatementEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatementFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutOtakuPerfectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblFinalRound = New System.Windows.Forms.Label()
        Me.txtAnswerA = New System.Windows.Forms.TextBox()
        Me.lblPlaceholderA = New System.Windows.Forms.Label()
        Me.txtStatementA = New System.Windows.Forms.TextBox()
        Me.txtAnswerD = New System.Windows.Forms.TextBox()
        Me.txtAnswerC = New System.Windows.Forms.TextBox()
        Me.txtAnswerB = New System.Windows.Forms.TextBox()
        Me.lblPlaceholderD = New System.Windows.Forms.Label()
        Me.lblPlaceholderC = New System.Windows.Forms.Label()
        Me.lblPlaceholderB = New System.Windows.Forms.Label()
        Me.txtStatementD = New System.Windows.Forms.TextBox()
        Me.txtStatementC = New System.Windows.Forms.TextBox()
        Me.txtStatementB = New System.Windows.Forms.TextBox()
        Me.txtAnswerE = New System.Windows.Forms.TextBox()
        Me.lblPlaceholderE = New System.Windows.Forms.Label()
        Me.txtStatementE = New System.Windows.Forms.TextBox()
        Me.txtAnswerF = New System.Windows.Forms.TextBox()
        Me.lblPlaceholderF = New System.Windows.Forms.Label()
        Me.txtStatementF = New System.Windows.Forms.TextBox()
        Me.btnFinal1 = New System.Windows.Forms.Button()
        Me.btnFinal2 = New System.Windows.Forms.Button()
        Me.btnFinal3 = New System.Windows.Forms.Button()
        Me.btnFinal4 = New System.Windows.Forms.Button()
        Me.btnFinal5 = New System.Windows.Forms.Button()
        Me.btnFinal6 = New System.Windows.Forms.Button()
        Me.btnTrue = New System.Windows.Forms.Button()
        Me.btnFalse = New System.Windows.Forms.Button()
        Me.txtSubjectAnswerF = New System.Windows.Forms.TextBox()
        Me.txtSubjectAnswerE = New System.Windows.Forms.TextBox()
        Me.txtSubjectAnswerD = New System.Windows.Forms.TextBox()
        Me.txtSubjectAnswerC = New System.Windows.Forms.TextBox()
        Me.txtSubjectAnswerB = New System.Windows.Forms.TextBox()
        Me.txtSubjectAnswerA = New System.Windows.Forms.TextBox()
        Me.lblPlayer = New System.Windows.Forms.Label()
        Me.lblSubject = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RoundTransitionMusicToolStripMenuItem, Me.SubjectsToolStripMenuItem, Me.ChangeAnswersToolStripMenuItem, Me.PlayMusicToStartRevelToolStripMenuItem, Me.RevealAnswersToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(901, 24)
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
        'RoundTransitionMusicToolStripMenuItem
        '
        Me.RoundTransitionMusicToolStripMenuItem.Name = "RoundTransitionMusicToolStripMenuItem"
        Me.RoundTransitionMusicToolStripMenuItem.Size = New System.Drawing.Size(145, 20)
        Me.RoundTransitionMusicToolStripMenuItem.Text = "Round Transition Music"
        '
        'SubjectsToolStripMenuItem
        '
        Me.SubjectsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowSubjectsToolStripMenuItem, Me.AcceptSubjectOfferToolStripMenuItem, Me.LockInAnswersForFinalTimeToolStripMenuItem})
        Me.SubjectsToolStripMenuItem.Name = "SubjectsToolStripMenuItem"
        Me.SubjectsToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.SubjectsToolStripMenuItem.Text = "Subjects"
        '
        'ShowSubjectsToolStripMenuItem
        '
        Me.ShowSubjectsToolStripMenuItem.Name = "ShowSubjectsToolStripMenuItem"
        Me.ShowSubjectsToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.ShowSubjectsToolStripMenuItem.Text = "Show Subjects"
        '
        'AcceptSubjectOfferToolStripMenuItem
        '
        Me.AcceptSubjectOfferToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Subject1ToolStripMenuItem, Me.Subject2ToolStripMenuItem, Me.Subject3ToolStripMenuItem})
        Me.AcceptSubjectOfferToolStripMenuItem.Name = "AcceptSubjectOfferToolStripMenuItem"
        Me.AcceptSubjectOfferToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.AcceptSubjectOfferToolStripMenuItem.Text = "Accept Subject Offer"
        '
        'Subject1ToolStripMenuItem
        '
        Me.Subject1ToolStripMenuItem.Name = "Subject1ToolStripMenuItem"
        Me.Subject1ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.Subject1ToolStripMenuItem.Text = "Subject 1"
        '
        'Subject2ToolStripMenuItem
        '
        Me.Subject2ToolStripMenuItem.Name = "Subject2ToolStripMenuItem"
        Me.Subject2ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.Subject2ToolStripMenuItem.Text = "Subject 2"
        '
        'Subject3ToolStripMenuItem
        '
        Me.Subject3ToolStripMenuItem.Name = "Subject3ToolStripMenuItem"
        Me.Subject3ToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.Subject3ToolStripMenuItem.Text = "Subject 3"
        '
        'LockInAnswersForFinalTimeToolStripMenuItem
        '
        Me.LockInAnswersForFinalTimeToolStripMenuItem.Name = "LockInAnswersForFinalTimeToolStripMenuItem"
        Me.LockInAnswersForFinalTimeToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.LockInAnswersForFinalTimeToolStripMenuItem.Text = "Lock in Answers for Final Time"
        '
        'ChangeAnswersToolStripMenuItem
        '
        Me.ChangeAnswersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeAnswerA, Me.ChangeAnswerB, Me.ChangeAnswerC, Me.ChangeAnswerD, Me.ChangeAnswerE, Me.ChangeAnswerF})
        Me.ChangeAnswersToolStripMenuItem.Name = "ChangeAnswersToolStripMenuItem"
        Me.ChangeAnswersToolStripMenuItem.Size = New System.Drawing.Size(107, 20)
        Me.ChangeAnswersToolStripMenuItem.Text = "Change Answers"
        Me.ChangeAnswersToolStripMenuItem.Visible = False
        '
        'ChangeAnswerA
        '
        Me.ChangeAnswerA.Name = "ChangeAnswerA"
        Me.ChangeAnswerA.Size = New System.Drawing.Size(152, 22)
        Me.ChangeAnswerA.Text = "Statement A"
        '
        'ChangeAnswerB
        '
        Me.ChangeAnswerB.Name = "ChangeAnswerB"
        Me.ChangeAnswerB.Size = New System.Drawing.Size(152, 22)
        Me.ChangeAnswerB.Text = "Statement B"
        '
        'ChangeAnswerC
        '
        Me.ChangeAnswerC.Name = "ChangeAnswerC"
        Me.ChangeAnswerC.Size = New System.Drawing.Size(152, 22)
        Me.ChangeAnswerC.Text = "Statement C"
        '
        'ChangeAnswerD
        '
        Me.ChangeAnswerD.Name = "ChangeAnswerD"
        Me.ChangeAnswerD.Size = New System.Drawing.Size(152, 22)
        Me.ChangeAnswerD.Text = "Statement D"
        '
        'ChangeAnswerE
        '
        Me.ChangeAnswerE.Name = "ChangeAnswerE"
        Me.ChangeAnswerE.Size = New System.Drawing.Size(152, 22)
        Me.ChangeAnswerE.Text = "Statement E"
        '
        'ChangeAnswerF
        '
        Me.ChangeAnswerF.Name = "ChangeAnswerF"
        Me.ChangeAnswerF.Size = New System.Drawing.Size(152, 22)
        Me.ChangeAnswerF.Text = "Statement F"
        '
        'PlayMusicToStartRevelToolStripMenuItem
        '
        Me.PlayMusicToStartRevelToolStripMenuItem.Name = "PlayMusicToStartRevelToolStripMenuItem"
        Me.PlayMusicToStartRevelToolStripMenuItem.Size = New System.Drawing.Size(148, 20)
        Me.PlayMusicToStartRevelToolStripMenuItem.Text = "Play Music to Start Revel"
        Me.PlayMusicToStartRevelToolStripMenuItem.Visible = False
        '
        'RevealAnswersToolStripMenuItem
        '
        Me.RevealAnswersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatementAToolStripMenuItem, Me.StatementBToolStripMenuItem, Me.StatementCToolStripMenuItem, Me.StatementDToolStripMenuItem, Me.StatementEToolStripMenuItem, Me.StatementFToolStripMenuItem})
        Me.RevealAnswersToolStripMenuItem.Name = "RevealAnswersToolStripMenuItem"
        Me.RevealAnswersToolStripMenuItem.Size = New System.Drawing.Size(100, 20)
        Me.RevealAnswersToolStripMenuItem.Text = "Reveal Answers"
        Me.RevealAnswersToolStripMenuItem.Visible = False
        '
        'StatementAToolStripMenuItem
        '
        Me.StatementAToolStripMenuItem.Name = "StatementAToolStripMenuItem"
        Me.StatementAToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StatementAToolStripMenuItem.Text = "Statement A"
        '
        'StatementBToolStripMenuItem
        '
        Me.StatementBToolStripMenuItem.Name = "StatementBToolStripMenuItem"
        Me.StatementBToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StatementBToolStripMenuItem.Text = "Statement B"
        '
        'StatementCToolStripMenuItem
        '
        Me.StatementCToolStripMenuItem.Name = "StatementCToolStripMenuItem"
        Me.StatementCToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StatementCToolStripMenuItem.Text = "Statement C"
        '
        'StatementDToolStripMenuItem
        '
        Me.StatementDToolStripMenuItem.Name = "StatementDToolStripMenuItem"
        Me.StatementDToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StatementDToolStripMenuItem.Text = "Statement D"
        '
        'StatementEToolStripMenuItem
        '
        Me.StatementEToolStripMenuItem.Name = "StatementEToolStripMenuItem"
        Me.StatementEToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StatementEToolStripMenuItem.Text = "Statement E"
        '
        'StatementFToolStripMenuItem
        '
        Me.StatementFToolStripMenuItem.Name = "StatementFToolStripMenuItem"
        Me.StatementFToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StatementFToolStripMenuItem.Text = "Statement F"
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
        'lblFinalRound
        '
        Me.lblFinalRound.AutoSize = True
        Me.lblFinalRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinalRound.Location = New System.Drawing.Point(61, 44)
        Me.lblFinalRound.Name = "lblFinalRound"
        Me.lblFinalRound.Size = New System.Drawing.Size(106, 46)
        Me.lblFinalRound.TabIndex = 38
        Me.lblFinalRound.Text = "Final"
        '
        'txtAnswerA
        '
        Me.txtAnswerA.BackColor = System.Drawing.Color.Blue
        Me.txtAnswerA.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerA.ForeColor = System.Drawing.Color.White
        Me.txtAnswerA.Location = New System.Drawing.Point(513, 172)
        Me.txtAnswerA.Name = "txtAnswerA"
        Me.txtAnswerA.Size = New System.Drawing.Size(100, 53)
        Me.txtAnswerA.TabIndex = 37
        Me.txtAnswerA.Visible = False
        '
        'lblPlaceholderA
        '
        Me.lblPlaceholderA.AutoSize = True
        Me.lblPlaceholderA.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaceholderA.Location = New System.Drawing.Point(13, 123)
        Me.lblPlaceholderA.Name = "lblPlaceholderA"
        Me.lblPlaceholderA.Size = New System.Drawing.Size(47, 46)
        Me.lblPlaceholderA.TabIndex = 36
        Me.lblPlaceholderA.Text = "A"
        '
        'txtStatementA
        '
        Me.txtStatementA.BackColor = System.Drawing.Color.Blue
        Me.txtStatementA.ForeColor = System.Drawing.Color.White
        Me.txtStatementA.Location = New System.Drawing.Point(78, 103)
        Me.txtStatementA.Multiline = True
        Me.txtStatementA.Name = "txtStatementA"
        Me.txtStatementA.Size = New System.Drawing.Size(429, 88)
        Me.txtStatementA.TabIndex = 35
        '
        'txtAnswerD
        '
        Me.txtAnswerD.BackColor = System.Drawing.Color.Blue
        Me.txtAnswerD.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerD.ForeColor = System.Drawing.Color.White
        Me.txtAnswerD.Location = New System.Drawing.Point(513, 662)
        Me.txtAnswerD.Name = "txtAnswerD"
        Me.txtAnswerD.Size = New System.Drawing.Size(100, 53)
        Me.txtAnswerD.TabIndex = 47
        Me.txtAnswerD.Visible = False
        '
        'txtAnswerC
        '
        Me.txtAnswerC.BackColor = System.Drawing.Color.Blue
        Me.txtAnswerC.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerC.ForeColor = System.Drawing.Color.White
        Me.txtAnswerC.Location = New System.Drawing.Point(513, 490)
        Me.txtAnswerC.Name = "txtAnswerC"
        Me.txtAnswerC.Size = New System.Drawing.Size(100, 53)
        Me.txtAnswerC.TabIndex = 46
        Me.txtAnswerC.Visible = False
        '
        'txtAnswerB
        '
        Me.txtAnswerB.BackColor = System.Drawing.Color.Blue
        Me.txtAnswerB.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerB.ForeColor = System.Drawing.Color.White
        Me.txtAnswerB.Location = New System.Drawing.Point(513, 316)
        Me.txtAnswerB.Name = "txtAnswerB"
        Me.txtAnswerB.Size = New System.Drawing.Size(100, 53)
        Me.txtAnswerB.TabIndex = 45
        Me.txtAnswerB.Visible = False
        '
        'lblPlaceholderD
        '
        Me.lblPlaceholderD.AutoSize = True
        Me.lblPlaceholderD.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaceholderD.Location = New System.Drawing.Point(13, 608)
        Me.lblPlaceholderD.Name = "lblPlaceholderD"
        Me.lblPlaceholderD.Size = New System.Drawing.Size(49, 46)
        Me.lblPlaceholderD.TabIndex = 44
        Me.lblPlaceholderD.Text = "D"
        '
        'lblPlaceholderC
        '
        Me.lblPlaceholderC.AutoSize = True
        Me.lblPlaceholderC.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaceholderC.Location = New System.Drawing.Point(13, 453)
        Me.lblPlaceholderC.Name = "lblPlaceholderC"
        Me.lblPlaceholderC.Size = New System.Drawing.Size(49, 46)
        Me.lblPlaceholderC.TabIndex = 43
        Me.lblPlaceholderC.Text = "C"
        '
        'lblPlaceholderB
        '
        Me.lblPlaceholderB.AutoSize = True
        Me.lblPlaceholderB.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaceholderB.Location = New System.Drawing.Point(13, 281)
        Me.lblPlaceholderB.Name = "lblPlaceholderB"
        Me.lblPlaceholderB.Size = New System.Drawing.Size(47, 46)
        Me.lblPlaceholderB.TabIndex = 42
        Me.lblPlaceholderB.Text = "B"
        '
        'txtStatementD
        '
        Me.txtStatementD.BackColor = System.Drawing.Color.Blue
        Me.txtStatementD.ForeColor = System.Drawing.Color.White
        Me.txtStatementD.Location = New System.Drawing.Point(78, 590)
        Me.txtStatementD.Multiline = True
        Me.txtStatementD.Name = "txtStatementD"
        Me.txtStatementD.Size = New System.Drawing.Size(429, 88)
        Me.txtStatementD.TabIndex = 41
        '
        'txtStatementC
        '
        Me.txtStatementC.BackColor = System.Drawing.Color.Blue
        Me.txtStatementC.ForeColor = System.Drawing.Color.White
        Me.txtStatementC.Location = New System.Drawing.Point(78, 422)
        Me.txtStatementC.Multiline = True
        Me.txtStatementC.Name = "txtStatementC"
        Me.txtStatementC.Size = New System.Drawing.Size(429, 88)
        Me.txtStatementC.TabIndex = 40
        '
        'txtStatementB
        '
        Me.txtStatementB.BackColor = System.Drawing.Color.Blue
        Me.txtStatementB.ForeColor = System.Drawing.Color.White
        Me.txtStatementB.Location = New System.Drawing.Point(78, 255)
        Me.txtStatementB.Multiline = True
        Me.txtStatementB.Name = "txtStatementB"
        Me.txtStatementB.Size = New System.Drawing.Size(429, 88)
        Me.txtStatementB.TabIndex = 39
        '
        'txtAnswerE
        '
        Me.txtAnswerE.BackColor = System.Drawing.Color.Blue
        Me.txtAnswerE.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerE.ForeColor = System.Drawing.Color.White
        Me.txtAnswerE.Location = New System.Drawing.Point(513, 819)
        Me.txtAnswerE.Name = "txtAnswerE"
        Me.txtAnswerE.Size = New System.Drawing.Size(100, 53)
        Me.txtAnswerE.TabIndex = 50
        Me.txtAnswerE.Visible = False
        '
        'lblPlaceholderE
        '
        Me.lblPlaceholderE.AutoSize = True
        Me.lblPlaceholderE.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaceholderE.Location = New System.Drawing.Point(13, 765)
        Me.lblPlaceholderE.Name = "lblPlaceholderE"
        Me.lblPlaceholderE.Size = New System.Drawing.Size(47, 46)
        Me.lblPlaceholderE.TabIndex = 49
        Me.lblPlaceholderE.Text = "E"
        '
        'txtStatementE
        '
        Me.txtStatementE.BackColor = System.Drawing.Color.Blue
        Me.txtStatementE.ForeColor = System.Drawing.Color.White
        Me.txtStatementE.Location = New System.Drawing.Point(78, 747)
        Me.txtStatementE.Multiline = True
        Me.txtStatementE.Name = "txtStatementE"
        Me.txtStatementE.Size = New System.Drawing.Size(429, 88)
        Me.txtStatementE.TabIndex = 48
        '
        'txtAnswerF
        '
        Me.txtAnswerF.BackColor = System.Drawing.Color.Blue
        Me.txtAnswerF.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswerF.ForeColor = System.Drawing.Color.White
        Me.txtAnswerF.Location = New System.Drawing.Point(513, 988)
        Me.txtAnswerF.Name = "txtAnswerF"
        Me.txtAnswerF.Size = New System.Drawing.Size(100, 53)
        Me.txtAnswerF.TabIndex = 53
        Me.txtAnswerF.Visible = False
        '
        'lblPlaceholderF
        '
        Me.lblPlaceholderF.AutoSize = True
        Me.lblPlaceholderF.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlaceholderF.Location = New System.Drawing.Point(13, 934)
        Me.lblPlaceholderF.Name = "lblPlaceholderF"
        Me.lblPlaceholderF.Size = New System.Drawing.Size(44, 46)
        Me.lblPlaceholderF.TabIndex = 52
        Me.lblPlaceholderF.Text = "F"
        '
        'txtStatementF
        '
        Me.txtStatementF.BackColor = System.Drawing.Color.Blue
        Me.txtStatementF.ForeColor = System.Drawing.Color.White
        Me.txtStatementF.Location = New System.Drawing.Point(78, 916)
        Me.txtStatementF.Multiline = True
        Me.txtStatementF.Name = "txtStatementF"
        Me.txtStatementF.Size = New System.Drawing.Size(429, 88)
        Me.txtStatementF.TabIndex = 51
        '
        'btnFinal1
        '
        Me.btnFinal1.Location = New System.Drawing.Point(78, 103)
        Me.btnFinal1.Name = "btnFinal1"
        Me.btnFinal1.Size = New System.Drawing.Size(429, 88)
        Me.btnFinal1.TabIndex = 54
        Me.btnFinal1.Text = "Button1"
        Me.btnFinal1.UseVisualStyleBackColor = True
        '
        'btnFinal2
        '
        Me.btnFinal2.Location = New System.Drawing.Point(78, 255)
        Me.btnFinal2.Name = "btnFinal2"
        Me.btnFinal2.Size = New System.Drawing.Size(429, 88)
        Me.btnFinal2.TabIndex = 55
        Me.btnFinal2.Text = "Button1"
        Me.btnFinal2.UseVisualStyleBackColor = True
        '
        'btnFinal3
        '
        Me.btnFinal3.Location = New System.Drawing.Point(78, 422)
        Me.btnFinal3.Name = "btnFinal3"
        Me.btnFinal3.Size = New System.Drawing.Size(429, 88)
        Me.btnFinal3.TabIndex = 56
        Me.btnFinal3.Text = "Button1"
        Me.btnFinal3.UseVisualStyleBackColor = True
        '
        'btnFinal4
        '
        Me.btnFinal4.Location = New System.Drawing.Point(78, 590)
        Me.btnFinal4.Name = "btnFinal4"
        Me.btnFinal4.Size = New System.Drawing.Size(429, 88)
        Me.btnFinal4.TabIndex = 57
        Me.btnFinal4.Text = "Button1"
        Me.btnFinal4.UseVisualStyleBackColor = True
        '
        'btnFinal5
        '
        Me.btnFinal5.Location = New System.Drawing.Point(78, 747)
        Me.btnFinal5.Name = "btnFinal5"
        Me.btnFinal5.Size = New System.Drawing.Size(429, 88)
        Me.btnFinal5.TabIndex = 58
        Me.btnFinal5.Text = "Button1"
        Me.btnFinal5.UseVisualStyleBackColor = True
        '
        'btnFinal6
        '
        Me.btnFinal6.Location = New System.Drawing.Point(78, 916)
        Me.btnFinal6.Name = "btnFinal6"
        Me.btnFinal6.Size = New System.Drawing.Size(429, 88)
        Me.btnFinal6.TabIndex = 59
        Me.btnFinal6.Text = "Button1"
        Me.btnFinal6.UseVisualStyleBackColor = True
        '
        'btnTrue
        '
        Me.btnTrue.Location = New System.Drawing.Point(781, 168)
        Me.btnTrue.Name = "btnTrue"
        Me.btnTrue.Size = New System.Drawing.Size(75, 23)
        Me.btnTrue.TabIndex = 60
        Me.btnTrue.Text = "True"
        Me.btnTrue.UseVisualStyleBackColor = True
        Me.btnTrue.Visible = False
        '
        'btnFalse
        '
        Me.btnFalse.Location = New System.Drawing.Point(781, 237)
        Me.btnFalse.Name = "btnFalse"
        Me.btnFalse.Size = New System.Drawing.Size(75, 23)
        Me.btnFalse.TabIndex = 61
        Me.btnFalse.Text = "False"
        Me.btnFalse.UseVisualStyleBackColor = True
        Me.btnFalse.Visible = False
        '
        'txtSubjectAnswerF
        '
        Me.txtSubjectAnswerF.BackColor = System.Drawing.Color.Blue
        Me.txtSubjectAnswerF.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectAnswerF.ForeColor = System.Drawing.Color.White
        Me.txtSubjectAnswerF.Location = New System.Drawing.Point(656, 984)
        Me.txtSubjectAnswerF.Name = "txtSubjectAnswerF"
        Me.txtSubjectAnswerF.Size = New System.Drawing.Size(100, 53)
        Me.txtSubjectAnswerF.TabIndex = 67
        Me.txtSubjectAnswerF.Visible = False
        '
        'txtSubjectAnswerE
        '
        Me.txtSubjectAnswerE.BackColor = System.Drawing.Color.Blue
        Me.txtSubjectAnswerE.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectAnswerE.ForeColor = System.Drawing.Color.White
        Me.txtSubjectAnswerE.Location = New System.Drawing.Point(656, 815)
        Me.txtSubjectAnswerE.Name = "txtSubjectAnswerE"
        Me.txtSubjectAnswerE.Size = New System.Drawing.Size(100, 53)
        Me.txtSubjectAnswerE.TabIndex = 66
        Me.txtSubjectAnswerE.Visible = False
        '
        'txtSubjectAnswerD
        '
        Me.txtSubjectAnswerD.BackColor = System.Drawing.Color.Blue
        Me.txtSubjectAnswerD.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectAnswerD.ForeColor = System.Drawing.Color.White
        Me.txtSubjectAnswerD.Location = New System.Drawing.Point(656, 658)
        Me.txtSubjectAnswerD.Name = "txtSubjectAnswerD"
        Me.txtSubjectAnswerD.Size = New System.Drawing.Size(100, 53)
        Me.txtSubjectAnswerD.TabIndex = 65
        Me.txtSubjectAnswerD.Visible = False
        '
        'txtSubjectAnswerC
        '
        Me.txtSubjectAnswerC.BackColor = System.Drawing.Color.Blue
        Me.txtSubjectAnswerC.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectAnswerC.ForeColor = System.Drawing.Color.White
        Me.txtSubjectAnswerC.Location = New System.Drawing.Point(656, 486)
        Me.txtSubjectAnswerC.Name = "txtSubjectAnswerC"
        Me.txtSubjectAnswerC.Size = New System.Drawing.Size(100, 53)
        Me.txtSubjectAnswerC.TabIndex = 64
        Me.txtSubjectAnswerC.Visible = False
        '
        'txtSubjectAnswerB
        '
        Me.txtSubjectAnswerB.BackColor = System.Drawing.Color.Blue
        Me.txtSubjectAnswerB.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectAnswerB.ForeColor = System.Drawing.Color.White
        Me.txtSubjectAnswerB.Location = New System.Drawing.Point(656, 312)
        Me.txtSubjectAnswerB.Name = "txtSubjectAnswerB"
        Me.txtSubjectAnswerB.Size = New System.Drawing.Size(100, 53)
        Me.txtSubjectAnswerB.TabIndex = 63
        Me.txtSubjectAnswerB.Visible = False
        '
        'txtSubjectAnswerA
        '
        Me.txtSubjectAnswerA.BackColor = System.Drawing.Color.Blue
        Me.txtSubjectAnswerA.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjectAnswerA.ForeColor = System.Drawing.Color.White
        Me.txtSubjectAnswerA.Location = New System.Drawing.Point(656, 168)
        Me.txtSubjectAnswerA.Name = "txtSubjectAnswerA"
        Me.txtSubjectAnswerA.Size = New System.Drawing.Size(100, 53)
        Me.txtSubjectAnswerA.TabIndex = 62
        Me.txtSubjectAnswerA.Visible = False
        '
        'lblPlayer
        '
        Me.lblPlayer.AutoSize = True
        Me.lblPlayer.BackColor = System.Drawing.Color.Blue
        Me.lblPlayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer.ForeColor = System.Drawing.Color.White
        Me.lblPlayer.Location = New System.Drawing.Point(522, 59)
        Me.lblPlayer.Name = "lblPlayer"
        Me.lblPlayer.Size = New System.Drawing.Size(91, 31)
        Me.lblPlayer.TabIndex = 68
        Me.lblPlayer.Text = "Player"
        Me.lblPlayer.Visible = False
        '
        'lblSubject
        '
        Me.lblSubject.AutoSize = True
        Me.lblSubject.BackColor = System.Drawing.Color.Blue
        Me.lblSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubject.ForeColor = System.Drawing.Color.White
        Me.lblSubject.Location = New System.Drawing.Point(650, 59)
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Size = New System.Drawing.Size(157, 31)
        Me.lblSubject.TabIndex = 69
        Me.lblSubject.Text = "and Subject"
        Me.lblSubject.Visible = False
        '
        'frmFinalBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(901, 1053)
        Me.Controls.Add(Me.lblSubject)
        Me.Controls.Add(Me.lblPlayer)
        Me.Controls.Add(Me.txtSubjectAnswerF)
        Me.Controls.Add(Me.txtSubjectAnswerE)
        Me.Controls.Add(Me.txtSubjectAnswerD)
        Me.Controls.Add(Me.txtSubjectAnswerC)
        Me.Controls.Add(Me.txtSubjectAnswerB)
        Me.Controls.Add(Me.txtSubjectAnswerA)
        Me.Controls.Add(Me.btnFalse)
        Me.Controls.Add(Me.btnTrue)
        Me.Controls.Add(Me.txtAnswerF)
        Me.Controls.Add(Me.lblPlaceholderF)
        Me.Controls.Add(Me.txtAnswerE)
        Me.Controls.Add(Me.lblPlaceholderE)
        Me.Controls.Add(Me.txtAnswerD)
        Me.Controls.Add(Me.txtAnswerC)
        Me.Controls.Add(Me.txtAnswerB)
        Me.Controls.Add(Me.lblPlaceholderD)
        Me.Controls.Add(Me.lblPlaceholderC)
        Me.Controls.Add(Me.lblPlaceholderB)
        Me.Controls.Add(Me.lblFinalRound)
        Me.Controls.Add(Me.txtAnswerA)
        Me.Controls.Add(Me.lblPlaceholderA)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.btnFinal1)
        Me.Controls.Add(Me.txtStatementA)
        Me.Controls.Add(Me.btnFinal2)
        Me.Controls.Add(Me.btnFinal3)
        Me.Controls.Add(Me.btnFinal4)
        Me.Controls.Add(Me.btnFinal5)
        Me.Controls.Add(Me.btnFinal6)
        Me.Controls.Add(Me.txtStatementF)
        Me.Controls.Add(Me.txtStatementE)
        Me.Controls.Add(Me.txtStatementD)
        Me.Controls.Add(Me.txtStatementC)
        Me.Controls.Add(Me.txtStatementB)
        Me.Name = "frmFinalBoard"
        Me.Text = "frmFinalBoard"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoundTransitionMusicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubjectsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowSubjectsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcceptSubjectOfferToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Subject1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Subject2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Subject3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockInAnswersForFinalTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutOtakuPerfectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevealAnswersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatementAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatementBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatementCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatementDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatementEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatementFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeAnswersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeAnswerA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeAnswerB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeAnswerC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeAnswerD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeAnswerE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeAnswerF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblFinalRound As System.Windows.Forms.Label
    Friend WithEvents txtAnswerA As System.Windows.Forms.TextBox
    Friend WithEvents lblPlaceholderA As System.Windows.Forms.Label
    Friend WithEvents txtStatementA As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerD As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerC As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerB As System.Windows.Forms.TextBox
    Friend WithEvents lblPlaceholderD As System.Windows.Forms.Label
    Friend WithEvents lblPlaceholderC As System.Windows.Forms.Label
    Friend WithEvents lblPlaceholderB As System.Windows.Forms.Label
    Friend WithEvents txtStatementD As System.Windows.Forms.TextBox
    Friend WithEvents txtStatementC As System.Windows.Forms.TextBox
    Friend WithEvents txtStatementB As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerE As System.Windows.Forms.TextBox
    Friend WithEvents lblPlaceholderE As System.Windows.Forms.Label
    Friend WithEvents txtStatementE As System.Windows.Forms.TextBox
    Friend WithEvents txtAnswerF As System.Windows.Forms.TextBox
    Friend WithEvents lblPlaceholderF As System.Windows.Forms.Label
    Friend WithEvents txtStatementF As System.Windows.Forms.TextBox
    Friend WithEvents btnFinal1 As System.Windows.Forms.Button
    Friend WithEvents btnFinal2 As System.Windows.Forms.Button
    Friend WithEvents btnFinal3 As System.Windows.Forms.Button
    Friend WithEvents btnFinal4 As System.Windows.Forms.Button
    Friend WithEvents btnFinal5 As System.Windows.Forms.Button
    Friend WithEvents btnFinal6 As System.Windows.Forms.Button
    Friend WithEvents btnTrue As System.Windows.Forms.Button
    Friend WithEvents btnFalse As System.Windows.Forms.Button
    Friend WithEvents txtSubjectAnswerF As System.Windows.Forms.TextBox
    Friend WithEvents txtSubjectAnswerE As System.Windows.Forms.TextBox
    Friend WithEvents txtSubjectAnswerD As System.Windows.Forms.TextBox
    Friend WithEvents txtSubjectAnswerC As System.Windows.Forms.TextBox
    Friend WithEvents txtSubjectAnswerB As System.Windows.Forms.TextBox
    Friend WithEvents txtSubjectAnswerA As System.Windows.Forms.TextBox
    Friend WithEvents PlayMusicToStartRevelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblPlayer As System.Windows.Forms.Label
    Friend WithEvents lblSubject As System.Windows.Forms.Label
End Class
