<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.USRadioButton = New System.Windows.Forms.RadioButton()
        Me.SIUnitsRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SHRadioButton = New System.Windows.Forms.RadioButton()
        Me.LHRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.MFRadioButton = New System.Windows.Forms.RadioButton()
        Me.VFRadioButton = New System.Windows.Forms.RadioButton()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.USRadioButton)
        Me.GroupBox1.Controls.Add(Me.SIUnitsRadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 61)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Measurements Units"
        '
        'USRadioButton
        '
        Me.USRadioButton.AutoSize = True
        Me.USRadioButton.Location = New System.Drawing.Point(146, 19)
        Me.USRadioButton.Name = "USRadioButton"
        Me.USRadioButton.Size = New System.Drawing.Size(110, 17)
        Me.USRadioButton.TabIndex = 1
        Me.USRadioButton.TabStop = True
        Me.USRadioButton.Text = "English (US) Units"
        Me.USRadioButton.UseVisualStyleBackColor = True
        '
        'SIUnitsRadioButton
        '
        Me.SIUnitsRadioButton.AutoSize = True
        Me.SIUnitsRadioButton.Location = New System.Drawing.Point(6, 19)
        Me.SIUnitsRadioButton.Name = "SIUnitsRadioButton"
        Me.SIUnitsRadioButton.Size = New System.Drawing.Size(62, 17)
        Me.SIUnitsRadioButton.TabIndex = 0
        Me.SIUnitsRadioButton.TabStop = True
        Me.SIUnitsRadioButton.Text = "SI Units"
        Me.SIUnitsRadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.SHRadioButton)
        Me.GroupBox2.Controls.Add(Me.LHRadioButton)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 79)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(258, 61)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Type of Heat"
        '
        'SHRadioButton
        '
        Me.SHRadioButton.AutoSize = True
        Me.SHRadioButton.Location = New System.Drawing.Point(146, 28)
        Me.SHRadioButton.Name = "SHRadioButton"
        Me.SHRadioButton.Size = New System.Drawing.Size(91, 17)
        Me.SHRadioButton.TabIndex = 2
        Me.SHRadioButton.TabStop = True
        Me.SHRadioButton.Text = "Sensible Heat"
        Me.SHRadioButton.UseVisualStyleBackColor = True
        '
        'LHRadioButton
        '
        Me.LHRadioButton.AutoSize = True
        Me.LHRadioButton.Location = New System.Drawing.Point(6, 28)
        Me.LHRadioButton.Name = "LHRadioButton"
        Me.LHRadioButton.Size = New System.Drawing.Size(81, 17)
        Me.LHRadioButton.TabIndex = 1
        Me.LHRadioButton.TabStop = True
        Me.LHRadioButton.Text = "Latent Heat"
        Me.LHRadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.MFRadioButton)
        Me.GroupBox3.Controls.Add(Me.VFRadioButton)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 146)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(258, 61)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Flow Type"
        '
        'MFRadioButton
        '
        Me.MFRadioButton.AutoSize = True
        Me.MFRadioButton.Location = New System.Drawing.Point(146, 28)
        Me.MFRadioButton.Name = "MFRadioButton"
        Me.MFRadioButton.Size = New System.Drawing.Size(75, 17)
        Me.MFRadioButton.TabIndex = 4
        Me.MFRadioButton.TabStop = True
        Me.MFRadioButton.Text = "Mass Flow"
        Me.MFRadioButton.UseVisualStyleBackColor = True
        '
        'VFRadioButton
        '
        Me.VFRadioButton.AutoSize = True
        Me.VFRadioButton.Location = New System.Drawing.Point(6, 28)
        Me.VFRadioButton.Name = "VFRadioButton"
        Me.VFRadioButton.Size = New System.Drawing.Size(99, 17)
        Me.VFRadioButton.TabIndex = 3
        Me.VFRadioButton.TabStop = True
        Me.VFRadioButton.Text = "Volumetric Flow"
        Me.VFRadioButton.UseVisualStyleBackColor = True
        '
        'NextButton
        '
        Me.NextButton.BackgroundImage = CType(resources.GetObject("NextButton.BackgroundImage"), System.Drawing.Image)
        Me.NextButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.NextButton.Location = New System.Drawing.Point(276, 12)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(76, 51)
        Me.NextButton.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.NextButton, "Next")
        Me.NextButton.UseVisualStyleBackColor = True
        '
        'ExitButton
        '
        Me.ExitButton.BackgroundImage = CType(resources.GetObject("ExitButton.BackgroundImage"), System.Drawing.Image)
        Me.ExitButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ExitButton.Location = New System.Drawing.Point(276, 156)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(76, 51)
        Me.ExitButton.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ExitButton, "Exit Application")
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(219, 213)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(133, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(15, 223)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel2.TabIndex = 24
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.garretor.net"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(15, 236)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel1.TabIndex = 23
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.garretor.com"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(-4, 264)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(315, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "(c) 2007-2020 GalsaRia - GarreTor Engineering Software"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(355, 282)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Heat Duty Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents USRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SIUnitsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SHRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents LHRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MFRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents VFRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
