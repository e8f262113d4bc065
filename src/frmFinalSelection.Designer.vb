<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinalSelection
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
        Me.ckbFinal1 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal2 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal3 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal4 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal5 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal6 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal7 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal8 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal9 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal10 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal11 = New System.Windows.Forms.CheckBox()
        Me.ckbFinal12 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'ckbFinal1
        '
        Me.ckbFinal1.AutoSize = True
        Me.ckbFinal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal1.Location = New System.Drawing.Point(56, 30)
        Me.ckbFinal1.Name = "ckbFinal1"
        Me.ckbFinal1.Size = New System.Drawing.Size(246, 50)
        Me.ckbFinal1.TabIndex = 0
        Me.ckbFinal1.Text = "CheckBox1"
        Me.ckbFinal1.UseVisualStyleBackColor = True
        '
        'ckbFinal2
        '
        Me.ckbFinal2.AutoSize = True
        Me.ckbFinal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal2.Location = New System.Drawing.Point(56, 97)
        Me.ckbFinal2.Name = "ckbFinal2"
        Me.ckbFinal2.Size = New System.Drawing.Size(246, 50)
        Me.ckbFinal2.TabIndex = 1
        Me.ckbFinal2.Text = "CheckBox2"
        Me.ckbFinal2.UseVisualStyleBackColor = True
        '
        'ckbFinal3
        '
        Me.ckbFinal3.AutoSize = True
        Me.ckbFinal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal3.Location = New System.Drawing.Point(56, 163)
        Me.ckbFinal3.Name = "ckbFinal3"
        Me.ckbFinal3.Size = New System.Drawing.Size(246, 50)
        Me.ckbFinal3.TabIndex = 2
        Me.ckbFinal3.Text = "CheckBox3"
        Me.ckbFinal3.UseVisualStyleBackColor = True
        '
        'ckbFinal4
        '
        Me.ckbFinal4.AutoSize = True
        Me.ckbFinal4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal4.Location = New System.Drawing.Point(56, 251)
        Me.ckbFinal4.Name = "ckbFinal4"
        Me.ckbFinal4.Size = New System.Drawing.Size(246, 50)
        Me.ckbFinal4.TabIndex = 3
        Me.ckbFinal4.Text = "CheckBox4"
        Me.ckbFinal4.UseVisualStyleBackColor = True
        '
        'ckbFinal5
        '
        Me.ckbFinal5.AutoSize = True
        Me.ckbFinal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal5.Location = New System.Drawing.Point(56, 332)
        Me.ckbFinal5.Name = "ckbFinal5"
        Me.ckbFinal5.Size = New System.Drawing.Size(246, 50)
        Me.ckbFinal5.TabIndex = 4
        Me.ckbFinal5.Text = "CheckBox5"
        Me.ckbFinal5.UseVisualStyleBackColor = True
        '
        'ckbFinal6
        '
        Me.ckbFinal6.AutoSize = True
        Me.ckbFinal6.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal6.Location = New System.Drawing.Point(56, 421)
        Me.ckbFinal6.Name = "ckbFinal6"
        Me.ckbFinal6.Size = New System.Drawing.Size(246, 50)
        Me.ckbFinal6.TabIndex = 5
        Me.ckbFinal6.Text = "CheckBox6"
        Me.ckbFinal6.UseVisualStyleBackColor = True
        '
        'ckbFinal7
        '
        Me.ckbFinal7.AutoSize = True
        Me.ckbFinal7.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal7.Location = New System.Drawing.Point(56, 501)
        Me.ckbFinal7.Name = "ckbFinal7"
        Me.ckbFinal7.Size = New System.Drawing.Size(246, 50)
        Me.ckbFinal7.TabIndex = 6
        Me.ckbFinal7.Text = "CheckBox7"
        Me.ckbFinal7.UseVisualStyleBackColor = True
        '
        'ckbFinal8
        '
        Me.ckbFinal8.AutoSize = True
        Me.ckbFinal8.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal8.Location = New System.Drawing.Point(56, 599)
        Me.ckbFinal8.Name = "ckbFinal8"
        Me.ckbFinal8.Size = New System.Drawing.Size(246, 50)
        Me.ckbFinal8.TabIndex = 7
        Me.ckbFinal8.Text = "CheckBox8"
        Me.ckbFinal8.UseVisualStyleBackColor = True
        '
        'ckbFinal9
        '
        Me.ckbFinal9.AutoSize = True
        Me.ckbFinal9.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal9.Location = New System.Drawing.Point(56, 681)
        Me.ckbFinal9.Name = "ckbFinal9"
        Me.ckbFinal9.Size = New System.Drawing.Size(246, 50)
        Me.ckbFinal9.TabIndex = 8
        Me.ckbFinal9.Text = "CheckBox9"
        Me.ckbFinal9.UseVisualStyleBackColor = True
        '
        'ckbFinal10
        '
        Me.ckbFinal10.AutoSize = True
        Me.ckbFinal10.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal10.Location = New System.Drawing.Point(56, 753)
        Me.ckbFinal10.Name = "ckbFinal10"
        Me.ckbFinal10.Size = New System.Drawing.Size(268, 50)
        Me.ckbFinal10.TabIndex = 9
        Me.ckbFinal10.Text = "CheckBox10"
        Me.ckbFinal10.UseVisualStyleBackColor = True
        '
        'ckbFinal11
        '
        Me.ckbFinal11.AutoSize = True
        Me.ckbFinal11.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal11.Location = New System.Drawing.Point(56, 826)
        Me.ckbFinal11.Name = "ckbFinal11"
        Me.ckbFinal11.Size = New System.Drawing.Size(268, 50)
        Me.ckbFinal11.TabIndex = 10
        Me.ckbFinal11.Text = "CheckBox11"
        Me.ckbFinal11.UseVisualStyleBackColor = True
        '
        'ckbFinal12
        '
        Me.ckbFinal12.AutoSize = True
        Me.ckbFinal12.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckbFinal12.Location = New System.Drawing.Point(56, 899)
        Me.ckbFinal12.Name = "ckbFinal12"
        Me.ckbFinal12.Size = New System.Drawing.Size(268, 50)
        Me.ckbFinal12.TabIndex = 11
        Me.ckbFinal12.Text = "CheckBox12"
        Me.ckbFinal12.UseVisualStyleBackColor = True
        '
        'frmFinalSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(422, 961)
        Me.Controls.Add(Me.ckbFinal12)
        Me.Controls.Add(Me.ckbFinal11)
        Me.Controls.Add(Me.ckbFinal10)
        Me.Controls.Add(Me.ckbFinal9)
        Me.Controls.Add(Me.ckbFinal8)
        Me.Controls.Add(Me.ckbFinal7)
        Me.Controls.Add(Me.ckbFinal6)
        Me.Controls.Add(Me.ckbFinal5)
        Me.Controls.Add(Me.ckbFinal4)
        Me.Controls.Add(Me.ckbFinal3)
        Me.Controls.Add(Me.ckbFinal2)
        Me.Controls.Add(Me.ckbFinal1)
        Me.Name = "frmFinalSelection"
        Me.Text = "frmFinalSelection"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ckbFinal1 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal3 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal4 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal5 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal6 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal7 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal8 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal9 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal10 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal11 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbFinal12 As System.Windows.Forms.CheckBox
End Class
