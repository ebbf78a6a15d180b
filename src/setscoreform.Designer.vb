<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class setscoreform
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
        Me.setfirst = New System.Windows.Forms.NumericUpDown()
        Me.setsecond = New System.Windows.Forms.NumericUpDown()
        Me.setthird = New System.Windows.Forms.NumericUpDown()
        Me.setcom = New System.Windows.Forms.NumericUpDown()
        Me.sethigh = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.setenter = New System.Windows.Forms.NumericUpDown()
        CType(Me.setfirst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setsecond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setthird, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setcom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sethigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setenter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'setfirst
        '
        Me.setfirst.Location = New System.Drawing.Point(139, 12)
        Me.setfirst.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.setfirst.Name = "setfirst"
        Me.setfirst.Size = New System.Drawing.Size(53, 20)
        Me.setfirst.TabIndex = 0
        '
        'setsecond
        '
        Me.setsecond.Location = New System.Drawing.Point(139, 57)
        Me.setsecond.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.setsecond.Name = "setsecond"
        Me.setsecond.Size = New System.Drawing.Size(53, 20)
        Me.setsecond.TabIndex = 1
        '
        'setthird
        '
        Me.setthird.Location = New System.Drawing.Point(139, 111)
        Me.setthird.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.setthird.Name = "setthird"
        Me.setthird.Size = New System.Drawing.Size(53, 20)
        Me.setthird.TabIndex = 2
        '
        'setcom
        '
        Me.setcom.Location = New System.Drawing.Point(139, 220)
        Me.setcom.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.setcom.Name = "setcom"
        Me.setcom.Size = New System.Drawing.Size(53, 20)
        Me.setcom.TabIndex = 3
        '
        'sethigh
        '
        Me.sethigh.Location = New System.Drawing.Point(139, 164)
        Me.sethigh.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.sethigh.Name = "sethigh"
        Me.sethigh.Size = New System.Drawing.Size(53, 20)
        Me.sethigh.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "First"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Second"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Third"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 220)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Commended"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Highly Commended"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(81, 316)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 31)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 273)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Enter"
        '
        'setenter
        '
        Me.setenter.Location = New System.Drawing.Point(139, 273)
        Me.setenter.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.setenter.Name = "setenter"
        Me.setenter.Size = New System.Drawing.Size(53, 20)
        Me.setenter.TabIndex = 11
        '
        'setscoreform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(212, 359)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.setenter)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sethigh)
        Me.Controls.Add(Me.setcom)
        Me.Controls.Add(Me.setthird)
        Me.Controls.Add(Me.setsecond)
        Me.Controls.Add(Me.setfirst)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "setscoreform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Set Scores"
        CType(Me.setfirst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setsecond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setthird, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setcom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sethigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setenter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents setfirst As NumericUpDown
    Friend WithEvents setsecond As NumericUpDown
    Friend WithEvents setthird As NumericUpDown
    Friend WithEvents setcom As NumericUpDown
    Friend WithEvents sethigh As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents setenter As NumericUpDown
End Class
