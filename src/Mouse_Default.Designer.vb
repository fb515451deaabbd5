<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mouse_Default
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mouse_Default))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Rclick = New System.Windows.Forms.Button()
        Me.Lclick = New System.Windows.Forms.Button()
        Me.Scrollbar = New System.Windows.Forms.ProgressBar()
        Me.Sclick = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(13, 329)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(162, 90)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Rclick
        '
        Me.Rclick.Enabled = False
        Me.Rclick.Location = New System.Drawing.Point(335, 329)
        Me.Rclick.Name = "Rclick"
        Me.Rclick.Size = New System.Drawing.Size(162, 90)
        Me.Rclick.TabIndex = 0
        Me.Rclick.Text = "Right Click"
        Me.Rclick.UseVisualStyleBackColor = True
        '
        'Lclick
        '
        Me.Lclick.Enabled = False
        Me.Lclick.Location = New System.Drawing.Point(12, 329)
        Me.Lclick.Name = "Lclick"
        Me.Lclick.Size = New System.Drawing.Size(162, 90)
        Me.Lclick.TabIndex = 0
        Me.Lclick.Text = "Left Click"
        Me.Lclick.UseVisualStyleBackColor = True
        '
        'Scrollbar
        '
        Me.Scrollbar.Location = New System.Drawing.Point(13, 299)
        Me.Scrollbar.Name = "Scrollbar"
        Me.Scrollbar.Size = New System.Drawing.Size(484, 24)
        Me.Scrollbar.TabIndex = 1
        Me.Scrollbar.Value = 1
        '
        'Sclick
        '
        Me.Sclick.Enabled = False
        Me.Sclick.Location = New System.Drawing.Point(182, 330)
        Me.Sclick.Name = "Sclick"
        Me.Sclick.Size = New System.Drawing.Size(147, 89)
        Me.Sclick.TabIndex = 2
        Me.Sclick.Text = "Scrool Click"
        Me.Sclick.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(12, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(485, 280)
        Me.Panel1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1.Location = New System.Drawing.Point(130, 190)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mouse Test Area"
        '
        'Mouse_Default
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(509, 450)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Sclick)
        Me.Controls.Add(Me.Scrollbar)
        Me.Controls.Add(Me.Rclick)
        Me.Controls.Add(Me.Lclick)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(525, 488)
        Me.MinimumSize = New System.Drawing.Size(525, 488)
        Me.Name = "Mouse_Default"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mouse Test"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents Rclick As Button
    Friend WithEvents Lclick As Button
    Friend WithEvents Scrollbar As ProgressBar
    Friend WithEvents Sclick As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
End Class
