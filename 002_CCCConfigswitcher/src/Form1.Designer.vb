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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.vdx10 = New System.Windows.Forms.RadioButton()
        Me.vdx9 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.grpUS = New System.Windows.Forms.RadioButton()
        Me.grpRS = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.UltraHigh = New System.Windows.Forms.RadioButton()
        Me.High = New System.Windows.Forms.RadioButton()
        Me.MediumToHigh = New System.Windows.Forms.RadioButton()
        Me.Medium = New System.Windows.Forms.RadioButton()
        Me.LowToMedium = New System.Windows.Forms.RadioButton()
        Me.Low = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.installSystem = New System.Windows.Forms.RadioButton()
        Me.InstallAutoexec = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Information = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.Untitled_1
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(-2, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(488, 100)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.vdx10)
        Me.GroupBox1.Controls.Add(Me.vdx9)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 106)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(120, 68)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DirectX Version"
        '
        'vdx10
        '
        Me.vdx10.AutoSize = True
        Me.vdx10.Location = New System.Drawing.Point(6, 42)
        Me.vdx10.Name = "vdx10"
        Me.vdx10.Size = New System.Drawing.Size(84, 17)
        Me.vdx10.TabIndex = 3
        Me.vdx10.Text = "DirectX 10.0"
        Me.vdx10.UseVisualStyleBackColor = True
        '
        'vdx9
        '
        Me.vdx9.AutoSize = True
        Me.vdx9.Location = New System.Drawing.Point(6, 19)
        Me.vdx9.Name = "vdx9"
        Me.vdx9.Size = New System.Drawing.Size(85, 17)
        Me.vdx9.TabIndex = 2
        Me.vdx9.Text = "DirectX 9.0C"
        Me.vdx9.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.grpUS)
        Me.GroupBox2.Controls.Add(Me.grpRS)
        Me.GroupBox2.Location = New System.Drawing.Point(138, 106)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(174, 68)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Shadow Algorithm"
        '
        'grpUS
        '
        Me.grpUS.AutoSize = True
        Me.grpUS.Location = New System.Drawing.Point(6, 42)
        Me.grpUS.Name = "grpUS"
        Me.grpUS.Size = New System.Drawing.Size(155, 17)
        Me.grpUS.TabIndex = 3
        Me.grpUS.TabStop = True
        Me.grpUS.Text = "Install Ultra Sharp Shadows"
        Me.grpUS.UseVisualStyleBackColor = True
        '
        'grpRS
        '
        Me.grpRS.AutoSize = True
        Me.grpRS.Location = New System.Drawing.Point(6, 19)
        Me.grpRS.Name = "grpRS"
        Me.grpRS.Size = New System.Drawing.Size(142, 17)
        Me.grpRS.TabIndex = 2
        Me.grpRS.Text = "Install Realistic Shadows"
        Me.grpRS.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.UltraHigh)
        Me.GroupBox3.Controls.Add(Me.High)
        Me.GroupBox3.Controls.Add(Me.MediumToHigh)
        Me.GroupBox3.Controls.Add(Me.Medium)
        Me.GroupBox3.Controls.Add(Me.LowToMedium)
        Me.GroupBox3.Controls.Add(Me.Low)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 180)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(197, 163)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Config Level"
        '
        'UltraHigh
        '
        Me.UltraHigh.AutoSize = True
        Me.UltraHigh.Location = New System.Drawing.Point(14, 130)
        Me.UltraHigh.Name = "UltraHigh"
        Me.UltraHigh.Size = New System.Drawing.Size(169, 17)
        Me.UltraHigh.TabIndex = 11
        Me.UltraHigh.TabStop = True
        Me.UltraHigh.Text = "Maxed out Screen Shot config"
        Me.UltraHigh.UseVisualStyleBackColor = True
        '
        'High
        '
        Me.High.AutoSize = True
        Me.High.Location = New System.Drawing.Point(14, 107)
        Me.High.Name = "High"
        Me.High.Size = New System.Drawing.Size(168, 17)
        Me.High.TabIndex = 10
        Me.High.TabStop = True
        Me.High.Text = "[LVL-4+] Very High/Enthusiast"
        Me.High.UseVisualStyleBackColor = True
        '
        'MediumToHigh
        '
        Me.MediumToHigh.AutoSize = True
        Me.MediumToHigh.Location = New System.Drawing.Point(14, 84)
        Me.MediumToHigh.Name = "MediumToHigh"
        Me.MediumToHigh.Size = New System.Drawing.Size(162, 17)
        Me.MediumToHigh.TabIndex = 9
        Me.MediumToHigh.TabStop = True
        Me.MediumToHigh.Text = "[LVL-4] Very High/Enthusiast"
        Me.MediumToHigh.UseVisualStyleBackColor = True
        '
        'Medium
        '
        Me.Medium.AutoSize = True
        Me.Medium.Location = New System.Drawing.Point(14, 61)
        Me.Medium.Name = "Medium"
        Me.Medium.Size = New System.Drawing.Size(118, 17)
        Me.Medium.TabIndex = 8
        Me.Medium.TabStop = True
        Me.Medium.Text = "[LVL-3] High-Gamer"
        Me.Medium.UseVisualStyleBackColor = True
        '
        'LowToMedium
        '
        Me.LowToMedium.AutoSize = True
        Me.LowToMedium.Location = New System.Drawing.Point(14, 38)
        Me.LowToMedium.Name = "LowToMedium"
        Me.LowToMedium.Size = New System.Drawing.Size(156, 17)
        Me.LowToMedium.TabIndex = 7
        Me.LowToMedium.TabStop = True
        Me.LowToMedium.Text = "[LVL-2] Medium-Mainstream"
        Me.LowToMedium.UseVisualStyleBackColor = True
        '
        'Low
        '
        Me.Low.AutoSize = True
        Me.Low.Location = New System.Drawing.Point(14, 15)
        Me.Low.Name = "Low"
        Me.Low.Size = New System.Drawing.Size(125, 17)
        Me.Low.TabIndex = 6
        Me.Low.TabStop = True
        Me.Low.Text = "[LVL-1] Low-Medium "
        Me.Low.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.installSystem)
        Me.GroupBox4.Controls.Add(Me.InstallAutoexec)
        Me.GroupBox4.Location = New System.Drawing.Point(318, 106)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(153, 68)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Config Type"
        '
        'installSystem
        '
        Me.installSystem.AutoSize = True
        Me.installSystem.Location = New System.Drawing.Point(6, 42)
        Me.installSystem.Name = "installSystem"
        Me.installSystem.Size = New System.Drawing.Size(107, 17)
        Me.installSystem.TabIndex = 3
        Me.installSystem.TabStop = True
        Me.installSystem.Text = "Install System.cfg"
        Me.installSystem.UseVisualStyleBackColor = True
        '
        'InstallAutoexec
        '
        Me.InstallAutoexec.AutoSize = True
        Me.InstallAutoexec.Location = New System.Drawing.Point(6, 19)
        Me.InstallAutoexec.Name = "InstallAutoexec"
        Me.InstallAutoexec.Size = New System.Drawing.Size(118, 17)
        Me.InstallAutoexec.TabIndex = 2
        Me.InstallAutoexec.TabStop = True
        Me.InstallAutoexec.Text = "Install Autoexec.cfg"
        Me.InstallAutoexec.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Information)
        Me.GroupBox5.Location = New System.Drawing.Point(215, 180)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(256, 163)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Recommended system requirements"
        '
        'Information
        '
        Me.Information.AutoSize = True
        Me.Information.Location = New System.Drawing.Point(6, 16)
        Me.Information.Name = "Information"
        Me.Information.Size = New System.Drawing.Size(141, 26)
        Me.Information.TabIndex = 0
        Me.Information.Text = "Hover over a config to view " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PC Requirements"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(-16, 349)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(558, 185)
        Me.Panel2.TabIndex = 28
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(378, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Switch!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 403)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CCC Warhead Config Switcher"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Information As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents vdx10 As System.Windows.Forms.RadioButton
    Friend WithEvents vdx9 As System.Windows.Forms.RadioButton
    Friend WithEvents grpUS As System.Windows.Forms.RadioButton
    Friend WithEvents grpRS As System.Windows.Forms.RadioButton
    Friend WithEvents installSystem As System.Windows.Forms.RadioButton
    Friend WithEvents InstallAutoexec As System.Windows.Forms.RadioButton
    Friend WithEvents UltraHigh As System.Windows.Forms.RadioButton
    Friend WithEvents High As System.Windows.Forms.RadioButton
    Friend WithEvents MediumToHigh As System.Windows.Forms.RadioButton
    Friend WithEvents Medium As System.Windows.Forms.RadioButton
    Friend WithEvents LowToMedium As System.Windows.Forms.RadioButton
    Friend WithEvents Low As System.Windows.Forms.RadioButton

End Class
