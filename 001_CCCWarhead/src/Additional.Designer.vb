<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Additional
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Additional))
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ShadowBox = New System.Windows.Forms.GroupBox()
        Me.TypeBox = New System.Windows.Forms.GroupBox()
        Me.AIBox = New System.Windows.Forms.GroupBox()
        Me.grpRS = New System.Windows.Forms.RadioButton()
        Me.grpUS = New System.Windows.Forms.RadioButton()
        Me.InstallAutoexec = New System.Windows.Forms.RadioButton()
        Me.installSystem = New System.Windows.Forms.RadioButton()
        Me.aiNone = New System.Windows.Forms.RadioButton()
        Me.aiDoom = New System.Windows.Forms.RadioButton()
        Me.aiSin = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.picbox1 = New System.Windows.Forms.PictureBox()
        Me.pnlButtons.SuspendLayout()
        Me.ShadowBox.SuspendLayout()
        Me.TypeBox.SuspendLayout()
        Me.AIBox.SuspendLayout()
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 25)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Additional Options"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(280, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Please select your shadows, type of config and AI tweaks."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(189, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(350, 26)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "A shadow algorithm and a type of config are required." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The AI tweaks are optional."
        '
        'ShadowBox
        '
        Me.ShadowBox.Controls.Add(Me.grpUS)
        Me.ShadowBox.Controls.Add(Me.grpRS)
        Me.ShadowBox.Location = New System.Drawing.Point(186, 140)
        Me.ShadowBox.Name = "ShadowBox"
        Me.ShadowBox.Size = New System.Drawing.Size(220, 68)
        Me.ShadowBox.TabIndex = 25
        Me.ShadowBox.TabStop = False
        Me.ShadowBox.Text = "Shadow Algorithm"
        '
        'TypeBox
        '
        Me.TypeBox.Controls.Add(Me.installSystem)
        Me.TypeBox.Controls.Add(Me.InstallAutoexec)
        Me.TypeBox.Location = New System.Drawing.Point(186, 214)
        Me.TypeBox.Name = "TypeBox"
        Me.TypeBox.Size = New System.Drawing.Size(220, 68)
        Me.TypeBox.TabIndex = 26
        Me.TypeBox.TabStop = False
        Me.TypeBox.Text = "Config Type"
        '
        'AIBox
        '
        Me.AIBox.Controls.Add(Me.aiSin)
        Me.AIBox.Controls.Add(Me.aiDoom)
        Me.AIBox.Controls.Add(Me.aiNone)
        Me.AIBox.Location = New System.Drawing.Point(412, 140)
        Me.AIBox.Name = "AIBox"
        Me.AIBox.Size = New System.Drawing.Size(220, 91)
        Me.AIBox.TabIndex = 27
        Me.AIBox.TabStop = False
        Me.AIBox.Text = "AI Tweaks"
        '
        'grpRS
        '
        Me.grpRS.AutoSize = True
        Me.grpRS.Location = New System.Drawing.Point(6, 19)
        Me.grpRS.Name = "grpRS"
        Me.grpRS.Size = New System.Drawing.Size(142, 17)
        Me.grpRS.TabIndex = 0
        Me.grpRS.TabStop = True
        Me.grpRS.Text = "Install Realistic Shadows"
        Me.grpRS.UseVisualStyleBackColor = True
        '
        'grpUS
        '
        Me.grpUS.AutoSize = True
        Me.grpUS.Location = New System.Drawing.Point(6, 42)
        Me.grpUS.Name = "grpUS"
        Me.grpUS.Size = New System.Drawing.Size(155, 17)
        Me.grpUS.TabIndex = 1
        Me.grpUS.TabStop = True
        Me.grpUS.Text = "Install Ultra Sharp Shadows"
        Me.grpUS.UseVisualStyleBackColor = True
        '
        'InstallAutoexec
        '
        Me.InstallAutoexec.AutoSize = True
        Me.InstallAutoexec.Location = New System.Drawing.Point(6, 19)
        Me.InstallAutoexec.Name = "InstallAutoexec"
        Me.InstallAutoexec.Size = New System.Drawing.Size(118, 17)
        Me.InstallAutoexec.TabIndex = 0
        Me.InstallAutoexec.TabStop = True
        Me.InstallAutoexec.Text = "Install Autoexec.cfg"
        Me.InstallAutoexec.UseVisualStyleBackColor = True
        '
        'installSystem
        '
        Me.installSystem.AutoSize = True
        Me.installSystem.Location = New System.Drawing.Point(6, 42)
        Me.installSystem.Name = "installSystem"
        Me.installSystem.Size = New System.Drawing.Size(107, 17)
        Me.installSystem.TabIndex = 1
        Me.installSystem.TabStop = True
        Me.installSystem.Text = "Install System.cfg"
        Me.installSystem.UseVisualStyleBackColor = True
        '
        'aiNone
        '
        Me.aiNone.AutoSize = True
        Me.aiNone.Location = New System.Drawing.Point(6, 19)
        Me.aiNone.Name = "aiNone"
        Me.aiNone.Size = New System.Drawing.Size(97, 17)
        Me.aiNone.TabIndex = 0
        Me.aiNone.TabStop = True
        Me.aiNone.Text = "No AI tweaks"
        Me.aiNone.UseVisualStyleBackColor = True
        '
        'aiDoom
        '
        Me.aiDoom.AutoSize = True
        Me.aiDoom.Location = New System.Drawing.Point(6, 42)
        Me.aiDoom.Name = "aiDoom"
        Me.aiDoom.Size = New System.Drawing.Size(117, 17)
        Me.aiDoom.TabIndex = 1
        Me.aiDoom.TabStop = True
        Me.aiDoom.Text = "Doom's AI tweaks"
        Me.aiDoom.UseVisualStyleBackColor = True
        '
        'aiSin
        '
        Me.aiSin.AutoSize = True
        Me.aiSin.Location = New System.Drawing.Point(6, 65)
        Me.aiSin.Name = "aiSin"
        Me.aiSin.Size = New System.Drawing.Size(110, 17)
        Me.aiSin.TabIndex = 2
        Me.aiSin.TabStop = True
        Me.aiSin.Text = "Sin's AI tweaks"
        Me.aiSin.UseVisualStyleBackColor = True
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
        'Additional
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 454)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ShadowBox)
        Me.Controls.Add(Me.TypeBox)
        Me.Controls.Add(Me.AIBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.picbox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Additional"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CCC Warhead Installer"
        Me.pnlButtons.ResumeLayout(False)
        Me.pnlButtons.PerformLayout()
        Me.ShadowBox.ResumeLayout(False)
        Me.ShadowBox.PerformLayout()
        Me.TypeBox.ResumeLayout(False)
        Me.TypeBox.PerformLayout()
        Me.AIBox.ResumeLayout(False)
        Me.AIBox.PerformLayout()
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ShadowBox As System.Windows.Forms.GroupBox
    Friend WithEvents TypeBox As System.Windows.Forms.GroupBox
    Friend WithEvents AIBox As System.Windows.Forms.GroupBox
    Friend WithEvents grpRS As System.Windows.Forms.RadioButton
    Friend WithEvents grpUS As System.Windows.Forms.RadioButton
    Friend WithEvents InstallAutoexec As System.Windows.Forms.RadioButton
    Friend WithEvents installSystem As System.Windows.Forms.RadioButton
    Friend WithEvents aiNone As System.Windows.Forms.RadioButton
    Friend WithEvents aiDoom As System.Windows.Forms.RadioButton
    Friend WithEvents aiSin As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents picbox1 As System.Windows.Forms.PictureBox
End Class
