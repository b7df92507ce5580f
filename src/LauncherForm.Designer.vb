<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LauncherForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LauncherForm))
        PictureBox1 = New PictureBox()
        InstructionLabel = New Label()
        ProviderComboBox = New ComboBox()
        ProviderSettingsButton = New Button()
        LaunchButton = New Button()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Anchor = AnchorStyles.None
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), Image)
        PictureBox1.Location = New Point(25, 25)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(150, 150)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        ' 
        ' InstructionLabel
        ' 
        InstructionLabel.Anchor = AnchorStyles.None
        InstructionLabel.Location = New Point(191, 58)
        InstructionLabel.Name = "InstructionLabel"
        InstructionLabel.Size = New Size(248, 15)
        InstructionLabel.TabIndex = 1
        InstructionLabel.Text = "Choose your preferred provider/service"
        InstructionLabel.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' ProviderComboBox
        ' 
        ProviderComboBox.Anchor = AnchorStyles.None
        ProviderComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        ProviderComboBox.FormattingEnabled = True
        ProviderComboBox.Location = New Point(192, 85)
        ProviderComboBox.Name = "ProviderComboBox"
        ProviderComboBox.Size = New Size(183, 23)
        ProviderComboBox.TabIndex = 2
        ' 
        ' ProviderSettingsButton
        ' 
        ProviderSettingsButton.Anchor = AnchorStyles.None
        ProviderSettingsButton.Location = New Point(381, 85)
        ProviderSettingsButton.Name = "ProviderSettingsButton"
        ProviderSettingsButton.Size = New Size(58, 23)
        ProviderSettingsButton.TabIndex = 3
        ProviderSettingsButton.Text = "Settings"
        ProviderSettingsButton.UseVisualStyleBackColor = True
        ' 
        ' LaunchButton
        ' 
        LaunchButton.Anchor = AnchorStyles.None
        LaunchButton.Location = New Point(278, 119)
        LaunchButton.Name = "LaunchButton"
        LaunchButton.Size = New Size(75, 23)
        LaunchButton.TabIndex = 4
        LaunchButton.Text = "Launch"
        LaunchButton.UseVisualStyleBackColor = True
        ' 
        ' LauncherForm
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(465, 201)
        Controls.Add(LaunchButton)
        Controls.Add(ProviderSettingsButton)
        Controls.Add(ProviderComboBox)
        Controls.Add(InstructionLabel)
        Controls.Add(PictureBox1)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "LauncherForm"
        StartPosition = FormStartPosition.CenterScreen
        Text = "BotBox — Launcher"
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents InstructionLabel As Label
    Friend WithEvents ProviderComboBox As ComboBox
    Friend WithEvents ProviderSettingsButton As Button
    Friend WithEvents LaunchButton As Button
End Class
