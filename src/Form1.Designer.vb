<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TouchTestButton = New System.Windows.Forms.Button()
        Me.MouseTestButton = New System.Windows.Forms.Button()
        Me.KeyboardTestButton = New System.Windows.Forms.Button()
        Me.selDevice = New System.Windows.Forms.ComboBox()
        Me.SysName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KeyboardDetailLV = New System.Windows.Forms.ListView()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TouchTestButton)
        Me.GroupBox1.Controls.Add(Me.MouseTestButton)
        Me.GroupBox1.Controls.Add(Me.KeyboardTestButton)
        Me.GroupBox1.Controls.Add(Me.selDevice)
        Me.GroupBox1.Controls.Add(Me.SysName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.KeyboardDetailLV)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(537, 380)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "KeyBoard Details"
        '
        'TouchTestButton
        '
        Me.TouchTestButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchTestButton.Location = New System.Drawing.Point(335, 298)
        Me.TouchTestButton.Name = "TouchTestButton"
        Me.TouchTestButton.Size = New System.Drawing.Size(196, 72)
        Me.TouchTestButton.TabIndex = 7
        Me.TouchTestButton.Text = "Test TouchScreen"
        Me.TouchTestButton.UseVisualStyleBackColor = True
        '
        'MouseTestButton
        '
        Me.MouseTestButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MouseTestButton.Location = New System.Drawing.Point(177, 297)
        Me.MouseTestButton.Name = "MouseTestButton"
        Me.MouseTestButton.Size = New System.Drawing.Size(151, 73)
        Me.MouseTestButton.TabIndex = 6
        Me.MouseTestButton.Text = "Test Mouse"
        Me.MouseTestButton.UseVisualStyleBackColor = True
        '
        'KeyboardTestButton
        '
        Me.KeyboardTestButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardTestButton.Location = New System.Drawing.Point(6, 297)
        Me.KeyboardTestButton.Name = "KeyboardTestButton"
        Me.KeyboardTestButton.Size = New System.Drawing.Size(165, 73)
        Me.KeyboardTestButton.TabIndex = 5
        Me.KeyboardTestButton.Text = "Test KeyBoard"
        Me.KeyboardTestButton.UseVisualStyleBackColor = True
        '
        'selDevice
        '
        Me.selDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.selDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selDevice.FormattingEnabled = True
        Me.selDevice.Location = New System.Drawing.Point(276, 19)
        Me.selDevice.Name = "selDevice"
        Me.selDevice.Size = New System.Drawing.Size(255, 28)
        Me.selDevice.TabIndex = 4
        '
        'SysName
        '
        Me.SysName.AutoSize = True
        Me.SysName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SysName.Location = New System.Drawing.Point(124, 27)
        Me.SysName.Name = "SysName"
        Me.SysName.Size = New System.Drawing.Size(51, 20)
        Me.SysName.TabIndex = 3
        Me.SysName.Text = "xxxxxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "System Name:"
        '
        'KeyboardDetailLV
        '
        Me.KeyboardDetailLV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardDetailLV.HideSelection = False
        Me.KeyboardDetailLV.Location = New System.Drawing.Point(6, 62)
        Me.KeyboardDetailLV.Name = "KeyboardDetailLV"
        Me.KeyboardDetailLV.Size = New System.Drawing.Size(525, 229)
        Me.KeyboardDetailLV.TabIndex = 1
        Me.KeyboardDetailLV.UseCompatibleStateImageBehavior = False
        Me.KeyboardDetailLV.View = System.Windows.Forms.View.List
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 399)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(577, 437)
        Me.MinimumSize = New System.Drawing.Size(577, 437)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Keyboard Tester"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As Windows.Forms.GroupBox
    Friend WithEvents KeyboardDetailLV As Windows.Forms.ListView
    Friend WithEvents SysName As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents selDevice As Windows.Forms.ComboBox
    Friend WithEvents KeyboardTestButton As Windows.Forms.Button
    Friend WithEvents MouseTestButton As Windows.Forms.Button
    Friend WithEvents TouchTestButton As Windows.Forms.Button
End Class
