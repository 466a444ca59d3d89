<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LatentHeat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LatentHeat))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.CalculateButton = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AnsLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DensityUnitLabel = New System.Windows.Forms.Label()
        Me.DensityTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EnthalpyUnitLabel = New System.Windows.Forms.Label()
        Me.EnthalpyTextBox = New System.Windows.Forms.TextBox()
        Me.EnthalpyLabel = New System.Windows.Forms.Label()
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
        Me.GroupBox1.Controls.Add(Me.BackButton)
        Me.GroupBox1.Controls.Add(Me.ClearButton)
        Me.GroupBox1.Controls.Add(Me.CalculateButton)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.LinkLabel2)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.AnsLabel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DensityUnitLabel)
        Me.GroupBox1.Controls.Add(Me.DensityTextBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.EnthalpyUnitLabel)
        Me.GroupBox1.Controls.Add(Me.EnthalpyTextBox)
        Me.GroupBox1.Controls.Add(Me.EnthalpyLabel)
        Me.GroupBox1.Controls.Add(Me.FRComboBox)
        Me.GroupBox1.Controls.Add(Me.FRTextBox)
        Me.GroupBox1.Controls.Add(Me.FRLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 412)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Latent Heat Method"
        '
        'BackButton
        '
        Me.BackButton.BackgroundImage = CType(resources.GetObject("BackButton.BackgroundImage"), System.Drawing.Image)
        Me.BackButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BackButton.Location = New System.Drawing.Point(310, 120)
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
        Me.ClearButton.Location = New System.Drawing.Point(310, 63)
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
        Me.PictureBox1.Location = New System.Drawing.Point(253, 340)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(133, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(6, 354)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel2.TabIndex = 28
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.garretor.example"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 367)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel1.TabIndex = 27
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.garretor-software.example"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 393)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(318, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "(c) 2007-2020- Syribex Brinerel - GarreTor Engineering Software"
        '
        'AnsLabel
        '
        Me.AnsLabel.BackColor = System.Drawing.Color.Blue
        Me.AnsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnsLabel.ForeColor = System.Drawing.Color.White
        Me.AnsLabel.Location = New System.Drawing.Point(85, 174)
        Me.AnsLabel.Name = "AnsLabel"
        Me.AnsLabel.Size = New System.Drawing.Size(307, 150)
        Me.AnsLabel.TabIndex = 10
        Me.AnsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 174)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 150)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Heat Duty"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DensityUnitLabel
        '
        Me.DensityUnitLabel.AutoSize = True
        Me.DensityUnitLabel.Location = New System.Drawing.Point(161, 105)
        Me.DensityUnitLabel.Name = "DensityUnitLabel"
        Me.DensityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.DensityUnitLabel.TabIndex = 8
        Me.DensityUnitLabel.Text = "-"
        '
        'DensityTextBox
        '
        Me.DensityTextBox.Location = New System.Drawing.Point(74, 98)
        Me.DensityTextBox.Name = "DensityTextBox"
        Me.DensityTextBox.Size = New System.Drawing.Size(72, 20)
        Me.DensityTextBox.TabIndex = 7
        Me.DensityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Density"
        '
        'EnthalpyUnitLabel
        '
        Me.EnthalpyUnitLabel.AutoSize = True
        Me.EnthalpyUnitLabel.Location = New System.Drawing.Point(162, 73)
        Me.EnthalpyUnitLabel.Name = "EnthalpyUnitLabel"
        Me.EnthalpyUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.EnthalpyUnitLabel.TabIndex = 5
        Me.EnthalpyUnitLabel.Text = "-"
        '
        'EnthalpyTextBox
        '
        Me.EnthalpyTextBox.Location = New System.Drawing.Point(74, 66)
        Me.EnthalpyTextBox.Name = "EnthalpyTextBox"
        Me.EnthalpyTextBox.Size = New System.Drawing.Size(72, 20)
        Me.EnthalpyTextBox.TabIndex = 4
        Me.EnthalpyTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EnthalpyLabel
        '
        Me.EnthalpyLabel.AutoSize = True
        Me.EnthalpyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnthalpyLabel.Location = New System.Drawing.Point(6, 67)
        Me.EnthalpyLabel.Name = "EnthalpyLabel"
        Me.EnthalpyLabel.Size = New System.Drawing.Size(54, 15)
        Me.EnthalpyLabel.TabIndex = 3
        Me.EnthalpyLabel.Text = "Enthalpy"
        '
        'FRComboBox
        '
        Me.FRComboBox.FormattingEnabled = True
        Me.FRComboBox.Location = New System.Drawing.Point(152, 29)
        Me.FRComboBox.Name = "FRComboBox"
        Me.FRComboBox.Size = New System.Drawing.Size(72, 21)
        Me.FRComboBox.TabIndex = 2
        '
        'FRTextBox
        '
        Me.FRTextBox.Location = New System.Drawing.Point(74, 30)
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
        'LatentHeat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(399, 419)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LatentHeat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Heat Duty Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DensityUnitLabel As System.Windows.Forms.Label
    Friend WithEvents DensityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EnthalpyUnitLabel As System.Windows.Forms.Label
    Friend WithEvents EnthalpyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnthalpyLabel As System.Windows.Forms.Label
    Friend WithEvents FRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FRLabel As System.Windows.Forms.Label
    Friend WithEvents AnsLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CalculateButton As System.Windows.Forms.Button

End Class
