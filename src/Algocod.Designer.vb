<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Algocod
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Algocod))
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Algoco = New System.Windows.Forms.LinkLabel
        Me.Label1A = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button3.ImageKey = "(none)"
        Me.Button3.Location = New System.Drawing.Point(341, 326)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(96, 28)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "&Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(165, 326)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 28)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "&Sign up!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Algoco
        '
        Me.Algoco.AutoSize = True
        Me.Algoco.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Algoco.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Algoco.LinkColor = System.Drawing.Color.Goldenrod
        Me.Algoco.Location = New System.Drawing.Point(5, 3)
        Me.Algoco.Name = "Algoco"
        Me.Algoco.Size = New System.Drawing.Size(123, 38)
        Me.Algoco.TabIndex = 1
        Me.Algoco.TabStop = True
        Me.Algoco.Text = "Agloco"
        '
        'Label1A
        '
        Me.Label1A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1A.Location = New System.Drawing.Point(9, 56)
        Me.Label1A.Name = "Label1A"
        Me.Label1A.Size = New System.Drawing.Size(459, 257)
        Me.Label1A.TabIndex = 6
        Me.Label1A.Text = resources.GetString("Label1A.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(9, 259)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(415, 26)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Tip: Tell your friends and you get more monthly hours to earn " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for being online."
        '
        'Algocod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(483, 366)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label1A)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Algoco)
        Me.MaximizeBox = False
        Me.Name = "Algocod"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agloco"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Algoco As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1A As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
