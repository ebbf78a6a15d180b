<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class announceform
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
        Me.Clublabel = New System.Windows.Forms.Label()
        Me.complabel = New System.Windows.Forms.Label()
        Me.roundlabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Clublabel
        '
        Me.Clublabel.AutoSize = True
        Me.Clublabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clublabel.ForeColor = System.Drawing.Color.White
        Me.Clublabel.Location = New System.Drawing.Point(21, 23)
        Me.Clublabel.Name = "Clublabel"
        Me.Clublabel.Size = New System.Drawing.Size(95, 42)
        Me.Clublabel.TabIndex = 0
        Me.Clublabel.Text = "Club"
        '
        'complabel
        '
        Me.complabel.AutoSize = True
        Me.complabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.complabel.ForeColor = System.Drawing.Color.White
        Me.complabel.Location = New System.Drawing.Point(21, 77)
        Me.complabel.Name = "complabel"
        Me.complabel.Size = New System.Drawing.Size(216, 42)
        Me.complabel.TabIndex = 1
        Me.complabel.Text = "Competition"
        '
        'roundlabel
        '
        Me.roundlabel.AutoSize = True
        Me.roundlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.roundlabel.ForeColor = System.Drawing.Color.White
        Me.roundlabel.Location = New System.Drawing.Point(31, 137)
        Me.roundlabel.Name = "roundlabel"
        Me.roundlabel.Size = New System.Drawing.Size(129, 42)
        Me.roundlabel.TabIndex = 2
        Me.roundlabel.Text = "Round"
        '
        'announceform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MidnightBlue
        Me.ClientSize = New System.Drawing.Size(1240, 216)
        Me.ControlBox = False
        Me.Controls.Add(Me.roundlabel)
        Me.Controls.Add(Me.complabel)
        Me.Controls.Add(Me.Clublabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "announceform"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form2"
        Me.TransparencyKey = System.Drawing.Color.MidnightBlue
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Clublabel As Label
    Friend WithEvents complabel As Label
    Friend WithEvents roundlabel As Label
End Class
