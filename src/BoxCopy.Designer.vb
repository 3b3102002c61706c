<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BoxCopy
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.Label94 = New System.Windows.Forms.Label
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Black
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Location = New System.Drawing.Point(0, 0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(232, 112)
        Me.Panel31.TabIndex = 76
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Gray
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label94)
        Me.Panel32.Controls.Add(Me.Button65)
        Me.Panel32.Controls.Add(Me.Button66)
        Me.Panel32.Controls.Add(Me.TextBox23)
        Me.Panel32.Controls.Add(Me.Label92)
        Me.Panel32.Location = New System.Drawing.Point(2, 2)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(228, 107)
        Me.Panel32.TabIndex = 14
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(12, 9)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(59, 13)
        Me.Label94.TabIndex = 5
        Me.Label94.Text = "Copy File"
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.White
        Me.Button65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button65.Location = New System.Drawing.Point(162, 75)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(50, 23)
        Me.Button65.TabIndex = 3
        Me.Button65.Text = "Copy"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.White
        Me.Button66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button66.Location = New System.Drawing.Point(106, 75)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(50, 23)
        Me.Button66.TabIndex = 2
        Me.Button66.Text = "Cancel"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'TextBox23
        '
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox23.Location = New System.Drawing.Point(15, 48)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(197, 20)
        Me.TextBox23.TabIndex = 1
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(13, 28)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(141, 13)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "Enter the name for the copy:"
        '
        'BoxCopy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(232, 112)
        Me.Controls.Add(Me.Panel31)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "BoxCopy"
        Me.Text = "BoxCopy"
        Me.TopMost = True
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
End Class
