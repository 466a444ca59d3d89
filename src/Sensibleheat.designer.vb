<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sensibleheat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sensibleheat))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Temp2UnitLabel = New System.Windows.Forms.Label()
        Me.Temp2TextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TempInUnitLabel = New System.Windows.Forms.Label()
        Me.TempInTextBox = New System.Windows.Forms.TextBox()
        Me.TempINLabel = New System.Windows.Forms.Label()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.CalculateButton = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AnsLabel2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DensityUnitLabel = New System.Windows.Forms.Label()
        Me.DensityTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SHCUnitLabel = New System.Windows.Forms.Label()
        Me.SHCTextBox = New System.Windows.Forms.TextBox()
        Me.SHCLabel = New System.Windows.Forms.Label()
        Me.FRComboBox = New System.Windows.Forms.ComboBox()
        Me.FRTextBox = New System.Windows.Forms.TextBox()
        Me.FRLabel = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.Temp2UnitLabel)
        Me.GroupBox1.Controls.Add(Me.Temp2TextBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TempInUnitLabel)
        Me.GroupBox1.Controls.Add(Me.TempInTextBox)
        Me.GroupBox1.Controls.Add(Me.TempINLabel)
        Me.GroupBox1.Controls.Add(Me.BackButton)
        Me.GroupBox1.Controls.Add(Me.ClearButton)
        Me.GroupBox1.Controls.Add(Me.CalculateButton)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.LinkLabel2)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.AnsLabel2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DensityUnitLabel)
        Me.GroupBox1.Controls.Add(Me.DensityTextBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.SHCUnitLabel)
        Me.GroupBox1.Controls.Add(Me.SHCTextBox)
        Me.GroupBox1.Controls.Add(Me.SHCLabel)
        Me.GroupBox1.Controls.Add(Me.FRComboBox)
        Me.GroupBox1.Controls.Add(Me.FRTextBox)
        Me.GroupBox1.Controls.Add(Me.FRLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 421)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sensible Heat Method"
        '
        'Temp2UnitLabel
        '
        Me.Temp2UnitLabel.AutoSize = True
        Me.Temp2UnitLabel.Location = New System.Drawing.Point(222, 116)
        Me.Temp2UnitLabel.Name = "Temp2UnitLabel"
        Me.Temp2UnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.Temp2UnitLabel.TabIndex = 38
        Me.Temp2UnitLabel.Text = "-"
        '
        'Temp2TextBox
        '
        Me.Temp2TextBox.Location = New System.Drawing.Point(140, 109)
        Me.Temp2TextBox.Name = "Temp2TextBox"
        Me.Temp2TextBox.Size = New System.Drawing.Size(72, 20)
        Me.Temp2TextBox.TabIndex = 37
        Me.Temp2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 15)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Temperature Out"
        '
        'TempInUnitLabel
        '
        Me.TempInUnitLabel.AutoSize = True
        Me.TempInUnitLabel.Location = New System.Drawing.Point(222, 90)
        Me.TempInUnitLabel.Name = "TempInUnitLabel"
        Me.TempInUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.TempInUnitLabel.TabIndex = 35
        Me.TempInUnitLabel.Text = "-"
        '
        'TempInTextBox
        '
        Me.TempInTextBox.Location = New System.Drawing.Point(140, 83)
        Me.TempInTextBox.Name = "TempInTextBox"
        Me.TempInTextBox.Size = New System.Drawing.Size(72, 20)
        Me.TempInTextBox.TabIndex = 34
        Me.TempInTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TempINLabel
        '
        Me.TempINLabel.AutoSize = True
        Me.TempINLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempINLabel.Location = New System.Drawing.Point(8, 88)
        Me.TempINLabel.Name = "TempINLabel"
        Me.TempINLabel.Size = New System.Drawing.Size(91, 15)
        Me.TempINLabel.TabIndex = 33
        Me.TempINLabel.Text = "Temperature In"
        '
        'BackButton
        '
        Me.BackButton.BackgroundImage = CType(resources.GetObject("BackButton.BackgroundImage"), System.Drawing.Image)
        Me.BackButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BackButton.Location = New System.Drawing.Point(310, 122)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(76, 51)
        Me.BackButton.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.BackButton, "Back")
        Me.BackButton.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.BackgroundImage = CType(resources.GetObject("ClearButton.BackgroundImage"), System.Drawing.Image)
        Me.ClearButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClearButton.Location = New System.Drawing.Point(310, 65)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(76, 51)
        Me.ClearButton.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.ClearButton, "Clear")
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'CalculateButton
        '
        Me.CalculateButton.BackgroundImage = CType(resources.GetObject("CalculateButton.BackgroundImage"), System.Drawing.Image)
        Me.CalculateButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CalculateButton.Location = New System.Drawing.Point(310, 8)
        Me.CalculateButton.Name = "CalculateButton"
        Me.CalculateButton.Size = New System.Drawing.Size(76, 51)
        Me.CalculateButton.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.CalculateButton, "Calculate")
        Me.CalculateButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(253, 348)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(133, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(6, 373)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel2.TabIndex = 28
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.sample-software-net.example"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 386)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel1.TabIndex = 27
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.sample-software.example"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 402)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(315, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "(c) 2007-2020 Sample Author - Sample Software"
        '
        'AnsLabel2
        '
        Me.AnsLabel2.BackColor = System.Drawing.Color.Blue
        Me.AnsLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnsLabel2.ForeColor = System.Drawing.Color.White
        Me.AnsLabel2.Location = New System.Drawing.Point(79, 182)
        Me.AnsLabel2.Name = "AnsLabel2"
        Me.AnsLabel2.Size = New System.Drawing.Size(313, 148)
        Me.AnsLabel2.TabIndex = 10
        Me.AnsLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(-2, 182)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 148)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Heat Duty"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DensityUnitLabel
        '
        Me.DensityUnitLabel.AutoSize = True
        Me.DensityUnitLabel.Enabled = False
        Me.DensityUnitLabel.Location = New System.Drawing.Point(222, 138)
        Me.DensityUnitLabel.Name = "DensityUnitLabel"
        Me.DensityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.DensityUnitLabel.TabIndex = 8
        Me.DensityUnitLabel.Text = "-"
        '
        'DensityTextBox
        '
        Me.DensityTextBox.Enabled = False
        Me.DensityTextBox.Location = New System.Drawing.Point(140, 135)
        Me.DensityTextBox.Name = "DensityTextBox"
        Me.DensityTextBox.Size = New System.Drawing.Size(72, 20)
        Me.DensityTextBox.TabIndex = 7
        Me.DensityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Density"
        '
        'SHCUnitLabel
        '
        Me.SHCUnitLabel.AutoSize = True
        Me.SHCUnitLabel.Location = New System.Drawing.Point(222, 64)
        Me.SHCUnitLabel.Name = "SHCUnitLabel"
        Me.SHCUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.SHCUnitLabel.TabIndex = 5
        Me.SHCUnitLabel.Text = "-"
        '
        'SHCTextBox
        '
        Me.SHCTextBox.Location = New System.Drawing.Point(140, 57)
        Me.SHCTextBox.Name = "SHCTextBox"
        Me.SHCTextBox.Size = New System.Drawing.Size(72, 20)
        Me.SHCTextBox.TabIndex = 4
        Me.SHCTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SHCLabel
        '
        Me.SHCLabel.AutoSize = True
        Me.SHCLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SHCLabel.Location = New System.Drawing.Point(6, 62)
        Me.SHCLabel.Name = "SHCLabel"
        Me.SHCLabel.Size = New System.Drawing.Size(128, 15)
        Me.SHCLabel.TabIndex = 3
        Me.SHCLabel.Text = "Specific Heat Capacity"
        '
        'FRComboBox
        '
        Me.FRComboBox.FormattingEnabled = True
        Me.FRComboBox.Location = New System.Drawing.Point(218, 31)
        Me.FRComboBox.Name = "FRComboBox"
        Me.FRComboBox.Size = New System.Drawing.Size(72, 21)
        Me.FRComboBox.TabIndex = 2
        '
        'FRTextBox
        '
        Me.FRTextBox.Location = New System.Drawing.Point(140, 31)
        Me.FRTextBox.Name = "FRTextBox"
        Me.FRTextBox.Size = New System.Drawing.Size(72, 20)
        Me.FRTextBox.TabIndex = 1
        Me.FRTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FRLabel
        '
        Me.FRLabel.AutoSize = True
        Me.FRLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FRLabel.Location = New System.Drawing.Point(6, 30)
        Me.FRLabel.Name = "FRLabel"
        Me.FRLabel.Size = New System.Drawing.Size(62, 15)
        Me.FRLabel.TabIndex = 0
        Me.FRLabel.Text = "Flow Rate"
        '
        'Sensibleheat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(403, 436)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Sensibleheat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Heat Duty Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents CalculateButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AnsLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DensityUnitLabel As System.Windows.Forms.Label
    Friend WithEvents DensityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SHCUnitLabel As System.Windows.Forms.Label
    Friend WithEvents SHCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SHCLabel As System.Windows.Forms.Label
    Friend WithEvents FRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FRLabel As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TempInUnitLabel As System.Windows.Forms.Label
    Friend WithEvents TempInTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TempINLabel As System.Windows.Forms.Label
    Friend WithEvents Temp2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents Temp2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
