<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Totalchoiceform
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
        Me.Choosenone = New System.Windows.Forms.RadioButton()
        Me.Choosesame = New System.Windows.Forms.RadioButton()
        Me.Chooseadd = New System.Windows.Forms.RadioButton()
        Me.TotalsBox = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.choosepos = New System.Windows.Forms.RadioButton()
        Me.choosenum = New System.Windows.Forms.RadioButton()
        Me.TotalsBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Choosenone
        '
        Me.Choosenone.AutoSize = True
        Me.Choosenone.Location = New System.Drawing.Point(14, 25)
        Me.Choosenone.Name = "Choosenone"
        Me.Choosenone.Size = New System.Drawing.Size(70, 17)
        Me.Choosenone.TabIndex = 0
        Me.Choosenone.TabStop = True
        Me.Choosenone.Text = "Individual"
        Me.Choosenone.UseVisualStyleBackColor = True
        '
        'Choosesame
        '
        Me.Choosesame.AutoSize = True
        Me.Choosesame.Location = New System.Drawing.Point(14, 48)
        Me.Choosesame.Name = "Choosesame"
        Me.Choosesame.Size = New System.Drawing.Size(57, 17)
        Me.Choosesame.TabIndex = 1
        Me.Choosesame.TabStop = True
        Me.Choosesame.Text = "Panels"
        Me.Choosesame.UseVisualStyleBackColor = True
        '
        'Chooseadd
        '
        Me.Chooseadd.AutoSize = True
        Me.Chooseadd.Location = New System.Drawing.Point(14, 71)
        Me.Chooseadd.Name = "Chooseadd"
        Me.Chooseadd.Size = New System.Drawing.Size(52, 17)
        Me.Chooseadd.TabIndex = 2
        Me.Chooseadd.TabStop = True
        Me.Chooseadd.Text = "Battle"
        Me.Chooseadd.UseVisualStyleBackColor = True
        '
        'TotalsBox
        '
        Me.TotalsBox.Controls.Add(Me.Chooseadd)
        Me.TotalsBox.Controls.Add(Me.Choosesame)
        Me.TotalsBox.Controls.Add(Me.Choosenone)
        Me.TotalsBox.Location = New System.Drawing.Point(31, 4)
        Me.TotalsBox.Name = "TotalsBox"
        Me.TotalsBox.Size = New System.Drawing.Size(152, 104)
        Me.TotalsBox.TabIndex = 3
        Me.TotalsBox.TabStop = False
        Me.TotalsBox.Text = "Choose Scoring Mode"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(63, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.choosenum)
        Me.Panel1.Controls.Add(Me.choosepos)
        Me.Panel1.Location = New System.Drawing.Point(31, 114)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(152, 72)
        Me.Panel1.TabIndex = 5
        '
        'choosepos
        '
        Me.choosepos.AutoSize = True
        Me.choosepos.Location = New System.Drawing.Point(11, 12)
        Me.choosepos.Name = "choosepos"
        Me.choosepos.Size = New System.Drawing.Size(90, 17)
        Me.choosepos.TabIndex = 0
        Me.choosepos.TabStop = True
        Me.choosepos.Text = "1st, 2nd, 3rd.."
        Me.choosepos.UseVisualStyleBackColor = True
        '
        'choosenum
        '
        Me.choosenum.AutoSize = True
        Me.choosenum.Location = New System.Drawing.Point(11, 35)
        Me.choosenum.Name = "choosenum"
        Me.choosenum.Size = New System.Drawing.Size(58, 17)
        Me.choosenum.TabIndex = 1
        Me.choosenum.TabStop = True
        Me.choosenum.Text = "0 to 20"
        Me.choosenum.UseVisualStyleBackColor = True
        '
        'Totalchoiceform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(211, 227)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TotalsBox)
        Me.Name = "Totalchoiceform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scoring Mode"
        Me.TotalsBox.ResumeLayout(False)
        Me.TotalsBox.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Choosenone As RadioButton
    Friend WithEvents Choosesame As RadioButton
    Friend WithEvents Chooseadd As RadioButton
    Friend WithEvents TotalsBox As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents choosenum As RadioButton
    Friend WithEvents choosepos As RadioButton
End Class
