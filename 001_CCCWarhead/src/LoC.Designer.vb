<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoC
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoC))
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.MediumToHigh = New System.Windows.Forms.RadioButton
        Me.Information = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.UltraHigh = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.High = New System.Windows.Forms.RadioButton
        Me.PcType = New System.Windows.Forms.GroupBox
        Me.Medium = New System.Windows.Forms.RadioButton
        Me.LowToMedium = New System.Windows.Forms.RadioButton
        Me.Low = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picbox1 = New System.Windows.Forms.PictureBox
        Me.pnlButtons.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PcType.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picbox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlButtons
        '
        Me.pnlButtons.BackColor = System.Drawing.SystemColors.Control
        Me.pnlButtons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlButtons.Controls.Add(Me.Label4)
        Me.pnlButtons.Controls.Add(Me.btnPrevious)
        Me.pnlButtons.Controls.Add(Me.btnNext)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Location = New System.Drawing.Point(-3, 379)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(658, 79)
        Me.pnlButtons.TabIndex = 23
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Enabled = False
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(19, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Version 3.0"
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(383, 24)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(75, 23)
        Me.btnPrevious.TabIndex = 2
        Me.btnPrevious.Text = "Previous"
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Location = New System.Drawing.Point(464, 24)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(558, 24)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'MediumToHigh
        '
        Me.MediumToHigh.AutoSize = True
        Me.MediumToHigh.Location = New System.Drawing.Point(6, 88)
        Me.MediumToHigh.Name = "MediumToHigh"
        Me.MediumToHigh.Size = New System.Drawing.Size(162, 17)
        Me.MediumToHigh.TabIndex = 3
        Me.MediumToHigh.TabStop = True
        Me.MediumToHigh.Text = "[LVL-4] Very High/Enthusiast"
        Me.MediumToHigh.UseVisualStyleBackColor = True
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 25)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Level of Config"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(189, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(374, 26)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "The setup will install the configuration files based on your type of computer. " & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Be sure to select the correct type, if you want +30 frames per second in-game." & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Information)
        Me.GroupBox1.Location = New System.Drawing.Point(391, 156)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(247, 163)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Recommended system requirements"
        '
        'UltraHigh
        '
        Me.UltraHigh.AutoSize = True
        Me.UltraHigh.Location = New System.Drawing.Point(6, 134)
        Me.UltraHigh.Name = "UltraHigh"
        Me.UltraHigh.Size = New System.Drawing.Size(169, 17)
        Me.UltraHigh.TabIndex = 5
        Me.UltraHigh.TabStop = True
        Me.UltraHigh.Text = "Maxed out Screen Shot config"
        Me.UltraHigh.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Please select your desired level of config."
        '
        'High
        '
        Me.High.AutoSize = True
        Me.High.Location = New System.Drawing.Point(6, 111)
        Me.High.Name = "High"
        Me.High.Size = New System.Drawing.Size(168, 17)
        Me.High.TabIndex = 4
        Me.High.TabStop = True
        Me.High.Text = "[LVL-4+] Very High/Enthusiast"
        Me.High.UseVisualStyleBackColor = True
        '
        'PcType
        '
        Me.PcType.Controls.Add(Me.UltraHigh)
        Me.PcType.Controls.Add(Me.High)
        Me.PcType.Controls.Add(Me.MediumToHigh)
        Me.PcType.Controls.Add(Me.Medium)
        Me.PcType.Controls.Add(Me.LowToMedium)
        Me.PcType.Controls.Add(Me.Low)
        Me.PcType.Location = New System.Drawing.Point(186, 156)
        Me.PcType.Name = "PcType"
        Me.PcType.Size = New System.Drawing.Size(199, 163)
        Me.PcType.TabIndex = 25
        Me.PcType.TabStop = False
        Me.PcType.Text = "Type of PC"
        '
        'Medium
        '
        Me.Medium.AutoSize = True
        Me.Medium.Location = New System.Drawing.Point(6, 65)
        Me.Medium.Name = "Medium"
        Me.Medium.Size = New System.Drawing.Size(118, 17)
        Me.Medium.TabIndex = 2
        Me.Medium.TabStop = True
        Me.Medium.Text = "[LVL-3] High-Gamer"
        Me.Medium.UseVisualStyleBackColor = True
        '
        'LowToMedium
        '
        Me.LowToMedium.AutoSize = True
        Me.LowToMedium.Location = New System.Drawing.Point(6, 42)
        Me.LowToMedium.Name = "LowToMedium"
        Me.LowToMedium.Size = New System.Drawing.Size(156, 17)
        Me.LowToMedium.TabIndex = 1
        Me.LowToMedium.TabStop = True
        Me.LowToMedium.Text = "[LVL-2] Medium-Mainstream"
        Me.LowToMedium.UseVisualStyleBackColor = True
        '
        'Low
        '
        Me.Low.AutoSize = True
        Me.Low.Location = New System.Drawing.Point(6, 19)
        Me.Low.Name = "Low"
        Me.Low.Size = New System.Drawing.Size(125, 17)
        Me.Low.TabIndex = 0
        Me.Low.TabStop = True
        Me.Low.Text = "[LVL-1] Low-Medium "
        Me.Low.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(-3, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(658, 66)
        Me.Panel1.TabIndex = 24
        '
        'picbox1
        '
        Me.picbox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picbox1.Location = New System.Drawing.Point(-3, 64)
        Me.picbox1.Name = "picbox1"
        Me.picbox1.Size = New System.Drawing.Size(183, 318)
        Me.picbox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picbox1.TabIndex = 21
        Me.picbox1.TabStop = False
        '
        'LoC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 454)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PcType)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.picbox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "LoC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CCC Warhead Installer"
        Me.pnlButtons.ResumeLayout(False)
        Me.pnlButtons.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PcType.ResumeLayout(False)
        Me.PcType.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picbox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents MediumToHigh As System.Windows.Forms.RadioButton
    Friend WithEvents Information As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraHigh As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents High As System.Windows.Forms.RadioButton
    Friend WithEvents PcType As System.Windows.Forms.GroupBox
    Friend WithEvents Medium As System.Windows.Forms.RadioButton
    Friend WithEvents LowToMedium As System.Windows.Forms.RadioButton
    Friend WithEvents Low As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents picbox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
