<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KO4Option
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KO4Option))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Check_WeaponEffect = New System.Windows.Forms.CheckBox()
        Me.Check_Shadow = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btn_Terrain2 = New System.Windows.Forms.RadioButton()
        Me.btn_Terrain1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btn_Object2 = New System.Windows.Forms.RadioButton()
        Me.btn_Object1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btn_Char2 = New System.Windows.Forms.RadioButton()
        Me.btn_Char1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbl_Range = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Bar_Range = New System.Windows.Forms.TrackBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lbl_CameraAngle = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Bar_CameraAngle = New System.Windows.Forms.TrackBar()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.lbl_CurrentResolution = New System.Windows.Forms.Label()
        Me.Check_WindowMode = New System.Windows.Forms.CheckBox()
        Me.Check_WindowCursor = New System.Windows.Forms.CheckBox()
        Me.Combo_Resolution = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_SoundDistance = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Bar_SoundDistance = New System.Windows.Forms.TrackBar()
        Me.Check_DuplicateSound = New System.Windows.Forms.CheckBox()
        Me.Check_SoundEffects = New System.Windows.Forms.CheckBox()
        Me.Check_BackgroundMusic = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.lbl_Effect = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Bar_Effect = New System.Windows.Forms.TrackBar()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.btn_UpdateVersion = New System.Windows.Forms.Button()
        Me.txt_Version = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.btn_FiredrakeSkin = New System.Windows.Forms.Button()
        Me.btn_MykoSkin = New System.Windows.Forms.Button()
        Me.Check_NovaRange = New System.Windows.Forms.CheckBox()
        Me.LabelClan = New System.Windows.Forms.Label()
        Me.LabelSeekParty = New System.Windows.Forms.Label()
        Me.NickLabel = New System.Windows.Forms.Label()
        Me.Combo_Weight = New System.Windows.Forms.ComboBox()
        Me.Combo_Size = New System.Windows.Forms.ComboBox()
        Me.Combo_Type = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Check_KillSounds = New System.Windows.Forms.CheckBox()
        Me.Check_Wings = New System.Windows.Forms.CheckBox()
        Me.Check_HPBarFix = New System.Windows.Forms.CheckBox()
        Me.btn_Save = New System.Windows.Forms.Button()
        Me.btn_Exit = New System.Windows.Forms.Button()
        Me.btn_Launcher = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_UskoSkin = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Bar_Range, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Bar_CameraAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.Bar_SoundDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.Bar_Effect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Check_WeaponEffect)
        Me.GroupBox1.Controls.Add(Me.Check_Shadow)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(366, 113)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Graphics Settings"
        '
        'Check_WeaponEffect
        '
        Me.Check_WeaponEffect.AutoSize = True
        Me.Check_WeaponEffect.Location = New System.Drawing.Point(134, 88)
        Me.Check_WeaponEffect.Name = "Check_WeaponEffect"
        Me.Check_WeaponEffect.Size = New System.Drawing.Size(146, 17)
        Me.Check_WeaponEffect.TabIndex = 5
        Me.Check_WeaponEffect.Text = "Show Weapon Effects"
        Me.Check_WeaponEffect.UseVisualStyleBackColor = True
        '
        'Check_Shadow
        '
        Me.Check_Shadow.AutoSize = True
        Me.Check_Shadow.Location = New System.Drawing.Point(6, 88)
        Me.Check_Shadow.Name = "Check_Shadow"
        Me.Check_Shadow.Size = New System.Drawing.Size(109, 17)
        Me.Check_Shadow.TabIndex = 4
        Me.Check_Shadow.Text = "Show Shadows"
        Me.Check_Shadow.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btn_Terrain2)
        Me.GroupBox8.Controls.Add(Me.btn_Terrain1)
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(246, 20)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(114, 61)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Terrain"
        '
        'btn_Terrain2
        '
        Me.btn_Terrain2.AutoSize = True
        Me.btn_Terrain2.Location = New System.Drawing.Point(61, 29)
        Me.btn_Terrain2.Name = "btn_Terrain2"
        Me.btn_Terrain2.Size = New System.Drawing.Size(47, 17)
        Me.btn_Terrain2.TabIndex = 5
        Me.btn_Terrain2.TabStop = True
        Me.btn_Terrain2.Text = "Low"
        Me.btn_Terrain2.UseVisualStyleBackColor = True
        '
        'btn_Terrain1
        '
        Me.btn_Terrain1.AutoSize = True
        Me.btn_Terrain1.Location = New System.Drawing.Point(6, 29)
        Me.btn_Terrain1.Name = "btn_Terrain1"
        Me.btn_Terrain1.Size = New System.Drawing.Size(50, 17)
        Me.btn_Terrain1.TabIndex = 4
        Me.btn_Terrain1.TabStop = True
        Me.btn_Terrain1.Text = "High"
        Me.btn_Terrain1.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(44, 77)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(8, 8)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "GroupBox9"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btn_Object2)
        Me.GroupBox6.Controls.Add(Me.btn_Object1)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(126, 20)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(114, 61)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Object"
        '
        'btn_Object2
        '
        Me.btn_Object2.AutoSize = True
        Me.btn_Object2.Location = New System.Drawing.Point(62, 29)
        Me.btn_Object2.Name = "btn_Object2"
        Me.btn_Object2.Size = New System.Drawing.Size(47, 17)
        Me.btn_Object2.TabIndex = 5
        Me.btn_Object2.TabStop = True
        Me.btn_Object2.Text = "Low"
        Me.btn_Object2.UseVisualStyleBackColor = True
        '
        'btn_Object1
        '
        Me.btn_Object1.AutoSize = True
        Me.btn_Object1.Location = New System.Drawing.Point(6, 29)
        Me.btn_Object1.Name = "btn_Object1"
        Me.btn_Object1.Size = New System.Drawing.Size(50, 17)
        Me.btn_Object1.TabIndex = 4
        Me.btn_Object1.TabStop = True
        Me.btn_Object1.Text = "High"
        Me.btn_Object1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(44, 77)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(8, 8)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "GroupBox7"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btn_Char2)
        Me.GroupBox4.Controls.Add(Me.btn_Char1)
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(114, 61)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Character"
        '
        'btn_Char2
        '
        Me.btn_Char2.AutoSize = True
        Me.btn_Char2.Location = New System.Drawing.Point(62, 29)
        Me.btn_Char2.Name = "btn_Char2"
        Me.btn_Char2.Size = New System.Drawing.Size(47, 17)
        Me.btn_Char2.TabIndex = 3
        Me.btn_Char2.TabStop = True
        Me.btn_Char2.Text = "Low"
        Me.btn_Char2.UseVisualStyleBackColor = True
        '
        'btn_Char1
        '
        Me.btn_Char1.AutoSize = True
        Me.btn_Char1.Location = New System.Drawing.Point(6, 29)
        Me.btn_Char1.Name = "btn_Char1"
        Me.btn_Char1.Size = New System.Drawing.Size(50, 17)
        Me.btn_Char1.TabIndex = 2
        Me.btn_Char1.TabStop = True
        Me.btn_Char1.Text = "High"
        Me.btn_Char1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(44, 77)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(8, 8)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbl_Range)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Bar_Range)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(366, 94)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Visibility Range"
        '
        'lbl_Range
        '
        Me.lbl_Range.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_Range.ForeColor = System.Drawing.Color.Brown
        Me.lbl_Range.Location = New System.Drawing.Point(85, 68)
        Me.lbl_Range.Name = "lbl_Range"
        Me.lbl_Range.Size = New System.Drawing.Size(195, 17)
        Me.lbl_Range.TabIndex = 3
        Me.lbl_Range.Text = "256"
        Me.lbl_Range.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(286, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Maximum"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Minumum"
        '
        'Bar_Range
        '
        Me.Bar_Range.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Bar_Range.LargeChange = 10
        Me.Bar_Range.Location = New System.Drawing.Point(6, 20)
        Me.Bar_Range.Maximum = 512
        Me.Bar_Range.Minimum = 256
        Me.Bar_Range.Name = "Bar_Range"
        Me.Bar_Range.Size = New System.Drawing.Size(354, 45)
        Me.Bar_Range.TabIndex = 0
        Me.Bar_Range.TickStyle = System.Windows.Forms.TickStyle.None
        Me.Bar_Range.Value = 256
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lbl_CameraAngle)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Bar_CameraAngle)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 231)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(366, 94)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Camera Angle"
        '
        'lbl_CameraAngle
        '
        Me.lbl_CameraAngle.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_CameraAngle.ForeColor = System.Drawing.Color.Brown
        Me.lbl_CameraAngle.Location = New System.Drawing.Point(85, 68)
        Me.lbl_CameraAngle.Name = "lbl_CameraAngle"
        Me.lbl_CameraAngle.Size = New System.Drawing.Size(195, 17)
        Me.lbl_CameraAngle.TabIndex = 3
        Me.lbl_CameraAngle.Text = "10"
        Me.lbl_CameraAngle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(286, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 17)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Maximum"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(3, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Minumum"
        '
        'Bar_CameraAngle
        '
        Me.Bar_CameraAngle.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Bar_CameraAngle.LargeChange = 1
        Me.Bar_CameraAngle.Location = New System.Drawing.Point(6, 20)
        Me.Bar_CameraAngle.Maximum = 30
        Me.Bar_CameraAngle.Minimum = 10
        Me.Bar_CameraAngle.Name = "Bar_CameraAngle"
        Me.Bar_CameraAngle.Size = New System.Drawing.Size(354, 45)
        Me.Bar_CameraAngle.TabIndex = 0
        Me.Bar_CameraAngle.TickStyle = System.Windows.Forms.TickStyle.None
        Me.Bar_CameraAngle.Value = 10
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.lbl_CurrentResolution)
        Me.GroupBox10.Controls.Add(Me.Check_WindowMode)
        Me.GroupBox10.Controls.Add(Me.Check_WindowCursor)
        Me.GroupBox10.Controls.Add(Me.Combo_Resolution)
        Me.GroupBox10.Controls.Add(Me.Label7)
        Me.GroupBox10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(12, 331)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(366, 99)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Resolution"
        '
        'lbl_CurrentResolution
        '
        Me.lbl_CurrentResolution.Font = New System.Drawing.Font("Tahoma", 7.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_CurrentResolution.Location = New System.Drawing.Point(4, 74)
        Me.lbl_CurrentResolution.Name = "lbl_CurrentResolution"
        Me.lbl_CurrentResolution.Size = New System.Drawing.Size(350, 13)
        Me.lbl_CurrentResolution.TabIndex = 2
        '
        'Check_WindowMode
        '
        Me.Check_WindowMode.AutoSize = True
        Me.Check_WindowMode.Location = New System.Drawing.Point(134, 54)
        Me.Check_WindowMode.Name = "Check_WindowMode"
        Me.Check_WindowMode.Size = New System.Drawing.Size(104, 17)
        Me.Check_WindowMode.TabIndex = 6
        Me.Check_WindowMode.Text = "Window Mode"
        Me.Check_WindowMode.UseVisualStyleBackColor = True
        '
        'Check_WindowCursor
        '
        Me.Check_WindowCursor.AutoSize = True
        Me.Check_WindowCursor.Location = New System.Drawing.Point(6, 54)
        Me.Check_WindowCursor.Name = "Check_WindowCursor"
        Me.Check_WindowCursor.Size = New System.Drawing.Size(110, 17)
        Me.Check_WindowCursor.TabIndex = 5
        Me.Check_WindowCursor.Text = "Window Cursor"
        Me.Check_WindowCursor.UseVisualStyleBackColor = True
        '
        'Combo_Resolution
        '
        Me.Combo_Resolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Resolution.FormattingEnabled = True
        Me.Combo_Resolution.Location = New System.Drawing.Point(82, 27)
        Me.Combo_Resolution.Name = "Combo_Resolution"
        Me.Combo_Resolution.Size = New System.Drawing.Size(272, 21)
        Me.Combo_Resolution.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Resolution"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Controls.Add(Me.lbl_SoundDistance)
        Me.GroupBox11.Controls.Add(Me.Label9)
        Me.GroupBox11.Controls.Add(Me.Label10)
        Me.GroupBox11.Controls.Add(Me.Bar_SoundDistance)
        Me.GroupBox11.Controls.Add(Me.Check_DuplicateSound)
        Me.GroupBox11.Controls.Add(Me.Check_SoundEffects)
        Me.GroupBox11.Controls.Add(Me.Check_BackgroundMusic)
        Me.GroupBox11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(12, 436)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(366, 161)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Sound"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(3, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(184, 17)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Distance of Sound Effects"
        '
        'lbl_SoundDistance
        '
        Me.lbl_SoundDistance.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_SoundDistance.ForeColor = System.Drawing.Color.Brown
        Me.lbl_SoundDistance.Location = New System.Drawing.Point(85, 127)
        Me.lbl_SoundDistance.Name = "lbl_SoundDistance"
        Me.lbl_SoundDistance.Size = New System.Drawing.Size(195, 17)
        Me.lbl_SoundDistance.TabIndex = 11
        Me.lbl_SoundDistance.Text = "20"
        Me.lbl_SoundDistance.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(286, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 17)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Maximum"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(3, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 17)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Minumum"
        '
        'Bar_SoundDistance
        '
        Me.Bar_SoundDistance.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Bar_SoundDistance.LargeChange = 1
        Me.Bar_SoundDistance.Location = New System.Drawing.Point(0, 79)
        Me.Bar_SoundDistance.Maximum = 48
        Me.Bar_SoundDistance.Minimum = 20
        Me.Bar_SoundDistance.Name = "Bar_SoundDistance"
        Me.Bar_SoundDistance.Size = New System.Drawing.Size(354, 45)
        Me.Bar_SoundDistance.TabIndex = 8
        Me.Bar_SoundDistance.TickStyle = System.Windows.Forms.TickStyle.None
        Me.Bar_SoundDistance.Value = 20
        '
        'Check_DuplicateSound
        '
        Me.Check_DuplicateSound.AutoSize = True
        Me.Check_DuplicateSound.Location = New System.Drawing.Point(236, 29)
        Me.Check_DuplicateSound.Name = "Check_DuplicateSound"
        Me.Check_DuplicateSound.Size = New System.Drawing.Size(124, 17)
        Me.Check_DuplicateSound.TabIndex = 7
        Me.Check_DuplicateSound.Text = "Duplicated Sound"
        Me.Check_DuplicateSound.UseVisualStyleBackColor = True
        '
        'Check_SoundEffects
        '
        Me.Check_SoundEffects.AutoSize = True
        Me.Check_SoundEffects.Location = New System.Drawing.Point(134, 29)
        Me.Check_SoundEffects.Name = "Check_SoundEffects"
        Me.Check_SoundEffects.Size = New System.Drawing.Size(102, 17)
        Me.Check_SoundEffects.TabIndex = 6
        Me.Check_SoundEffects.Text = "Sound Effects"
        Me.Check_SoundEffects.UseVisualStyleBackColor = True
        '
        'Check_BackgroundMusic
        '
        Me.Check_BackgroundMusic.AutoSize = True
        Me.Check_BackgroundMusic.Location = New System.Drawing.Point(6, 29)
        Me.Check_BackgroundMusic.Name = "Check_BackgroundMusic"
        Me.Check_BackgroundMusic.Size = New System.Drawing.Size(128, 17)
        Me.Check_BackgroundMusic.TabIndex = 5
        Me.Check_BackgroundMusic.Text = "Background Music"
        Me.Check_BackgroundMusic.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.lbl_Effect)
        Me.GroupBox12.Controls.Add(Me.Label13)
        Me.GroupBox12.Controls.Add(Me.Label14)
        Me.GroupBox12.Controls.Add(Me.Bar_Effect)
        Me.GroupBox12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(12, 603)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(366, 94)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Number of Effects"
        '
        'lbl_Effect
        '
        Me.lbl_Effect.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_Effect.ForeColor = System.Drawing.Color.Brown
        Me.lbl_Effect.Location = New System.Drawing.Point(85, 68)
        Me.lbl_Effect.Name = "lbl_Effect"
        Me.lbl_Effect.Size = New System.Drawing.Size(195, 17)
        Me.lbl_Effect.TabIndex = 3
        Me.lbl_Effect.Text = "1000"
        Me.lbl_Effect.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(286, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 17)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Maximum"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(3, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 17)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Minumum"
        '
        'Bar_Effect
        '
        Me.Bar_Effect.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Bar_Effect.LargeChange = 100
        Me.Bar_Effect.Location = New System.Drawing.Point(6, 20)
        Me.Bar_Effect.Maximum = 6000
        Me.Bar_Effect.Minimum = 1000
        Me.Bar_Effect.Name = "Bar_Effect"
        Me.Bar_Effect.Size = New System.Drawing.Size(354, 45)
        Me.Bar_Effect.TabIndex = 0
        Me.Bar_Effect.TickStyle = System.Windows.Forms.TickStyle.None
        Me.Bar_Effect.Value = 1000
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.btn_UpdateVersion)
        Me.GroupBox13.Controls.Add(Me.txt_Version)
        Me.GroupBox13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(390, 12)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(174, 113)
        Me.GroupBox13.TabIndex = 6
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Version"
        '
        'btn_UpdateVersion
        '
        Me.btn_UpdateVersion.Location = New System.Drawing.Point(6, 49)
        Me.btn_UpdateVersion.Name = "btn_UpdateVersion"
        Me.btn_UpdateVersion.Size = New System.Drawing.Size(162, 56)
        Me.btn_UpdateVersion.TabIndex = 1
        Me.btn_UpdateVersion.Text = "Update Version"
        Me.btn_UpdateVersion.UseVisualStyleBackColor = True
        '
        'txt_Version
        '
        Me.txt_Version.Location = New System.Drawing.Point(6, 20)
        Me.txt_Version.Name = "txt_Version"
        Me.txt_Version.Size = New System.Drawing.Size(162, 21)
        Me.txt_Version.TabIndex = 0
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox14.Controls.Add(Me.btn_UskoSkin)
        Me.GroupBox14.Controls.Add(Me.btn_FiredrakeSkin)
        Me.GroupBox14.Controls.Add(Me.btn_MykoSkin)
        Me.GroupBox14.Controls.Add(Me.Check_NovaRange)
        Me.GroupBox14.Controls.Add(Me.LabelClan)
        Me.GroupBox14.Controls.Add(Me.LabelSeekParty)
        Me.GroupBox14.Controls.Add(Me.NickLabel)
        Me.GroupBox14.Controls.Add(Me.Combo_Weight)
        Me.GroupBox14.Controls.Add(Me.Combo_Size)
        Me.GroupBox14.Controls.Add(Me.Combo_Type)
        Me.GroupBox14.Controls.Add(Me.Label15)
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.Label8)
        Me.GroupBox14.Controls.Add(Me.Check_KillSounds)
        Me.GroupBox14.Controls.Add(Me.Check_Wings)
        Me.GroupBox14.Controls.Add(Me.Check_HPBarFix)
        Me.GroupBox14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(390, 131)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(174, 376)
        Me.GroupBox14.TabIndex = 7
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Features"
        '
        'btn_FiredrakeSkin
        '
        Me.btn_FiredrakeSkin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btn_FiredrakeSkin.Location = New System.Drawing.Point(6, 318)
        Me.btn_FiredrakeSkin.Name = "btn_FiredrakeSkin"
        Me.btn_FiredrakeSkin.Size = New System.Drawing.Size(162, 23)
        Me.btn_FiredrakeSkin.TabIndex = 32
        Me.btn_FiredrakeSkin.Text = "Ver. 1.453 Skin"
        Me.btn_FiredrakeSkin.UseVisualStyleBackColor = True
        '
        'btn_MykoSkin
        '
        Me.btn_MykoSkin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btn_MykoSkin.Location = New System.Drawing.Point(6, 289)
        Me.btn_MykoSkin.Name = "btn_MykoSkin"
        Me.btn_MykoSkin.Size = New System.Drawing.Size(162, 23)
        Me.btn_MykoSkin.TabIndex = 30
        Me.btn_MykoSkin.Text = "Ver. 1.299 Skin"
        Me.btn_MykoSkin.UseVisualStyleBackColor = True
        '
        'Check_NovaRange
        '
        Me.Check_NovaRange.AutoSize = True
        Me.Check_NovaRange.ForeColor = System.Drawing.Color.Sienna
        Me.Check_NovaRange.Location = New System.Drawing.Point(6, 89)
        Me.Check_NovaRange.Name = "Check_NovaRange"
        Me.Check_NovaRange.Size = New System.Drawing.Size(160, 17)
        Me.Check_NovaRange.TabIndex = 26
        Me.Check_NovaRange.Text = "Area Skills Range (New)"
        Me.Check_NovaRange.UseVisualStyleBackColor = True
        '
        'LabelClan
        '
        Me.LabelClan.BackColor = System.Drawing.SystemColors.ControlText
        Me.LabelClan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelClan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.LabelClan.Location = New System.Drawing.Point(6, 231)
        Me.LabelClan.Name = "LabelClan"
        Me.LabelClan.Size = New System.Drawing.Size(162, 24)
        Me.LabelClan.TabIndex = 25
        Me.LabelClan.Text = "JALLEZO DRARINO"
        Me.LabelClan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSeekParty
        '
        Me.LabelSeekParty.BackColor = System.Drawing.SystemColors.ControlText
        Me.LabelSeekParty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSeekParty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.LabelSeekParty.Location = New System.Drawing.Point(6, 200)
        Me.LabelSeekParty.Name = "LabelSeekParty"
        Me.LabelSeekParty.Size = New System.Drawing.Size(162, 24)
        Me.LabelSeekParty.TabIndex = 24
        Me.LabelSeekParty.Text = "Seeking Party"
        Me.LabelSeekParty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NickLabel
        '
        Me.NickLabel.BackColor = System.Drawing.SystemColors.ControlText
        Me.NickLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NickLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NickLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.NickLabel.Location = New System.Drawing.Point(6, 262)
        Me.NickLabel.Name = "NickLabel"
        Me.NickLabel.Size = New System.Drawing.Size(162, 24)
        Me.NickLabel.TabIndex = 23
        Me.NickLabel.Text = "Syrevio"
        Me.NickLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Combo_Weight
        '
        Me.Combo_Weight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Weight.FormattingEnabled = True
        Me.Combo_Weight.Items.AddRange(New Object() {"Normal", "Bold"})
        Me.Combo_Weight.Location = New System.Drawing.Point(91, 176)
        Me.Combo_Weight.Name = "Combo_Weight"
        Me.Combo_Weight.Size = New System.Drawing.Size(77, 21)
        Me.Combo_Weight.TabIndex = 21
        '
        'Combo_Size
        '
        Me.Combo_Size.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Size.FormattingEnabled = True
        Me.Combo_Size.Items.AddRange(New Object() {"9", "10", "11", "12", "13", "14"})
        Me.Combo_Size.Location = New System.Drawing.Point(91, 149)
        Me.Combo_Size.Name = "Combo_Size"
        Me.Combo_Size.Size = New System.Drawing.Size(77, 21)
        Me.Combo_Size.TabIndex = 20
        '
        'Combo_Type
        '
        Me.Combo_Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Type.FormattingEnabled = True
        Me.Combo_Type.Location = New System.Drawing.Point(91, 122)
        Me.Combo_Type.Name = "Combo_Type"
        Me.Combo_Type.Size = New System.Drawing.Size(77, 21)
        Me.Combo_Type.TabIndex = 19
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label15.Location = New System.Drawing.Point(3, 173)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 25)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Font Weight:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label12.Location = New System.Drawing.Point(3, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 25)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Font Size:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(3, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 25)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Font Type:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check_KillSounds
        '
        Me.Check_KillSounds.AutoSize = True
        Me.Check_KillSounds.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Check_KillSounds.Location = New System.Drawing.Point(6, 66)
        Me.Check_KillSounds.Name = "Check_KillSounds"
        Me.Check_KillSounds.Size = New System.Drawing.Size(86, 17)
        Me.Check_KillSounds.TabIndex = 8
        Me.Check_KillSounds.Text = "Kill Sounds"
        Me.Check_KillSounds.UseVisualStyleBackColor = True
        '
        'Check_Wings
        '
        Me.Check_Wings.AutoSize = True
        Me.Check_Wings.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Check_Wings.Location = New System.Drawing.Point(6, 43)
        Me.Check_Wings.Name = "Check_Wings"
        Me.Check_Wings.Size = New System.Drawing.Size(102, 17)
        Me.Check_Wings.TabIndex = 7
        Me.Check_Wings.Text = "Wings Visuals"
        Me.Check_Wings.UseVisualStyleBackColor = True
        '
        'Check_HPBarFix
        '
        Me.Check_HPBarFix.AutoSize = True
        Me.Check_HPBarFix.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Check_HPBarFix.Location = New System.Drawing.Point(6, 20)
        Me.Check_HPBarFix.Name = "Check_HPBarFix"
        Me.Check_HPBarFix.Size = New System.Drawing.Size(82, 17)
        Me.Check_HPBarFix.TabIndex = 6
        Me.Check_HPBarFix.Text = "HP Bar Fix"
        Me.Check_HPBarFix.UseVisualStyleBackColor = True
        '
        'btn_Save
        '
        Me.btn_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Save.Location = New System.Drawing.Point(390, 513)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(85, 23)
        Me.btn_Save.TabIndex = 8
        Me.btn_Save.Text = "Save"
        Me.btn_Save.UseVisualStyleBackColor = True
        '
        'btn_Exit
        '
        Me.btn_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Exit.Location = New System.Drawing.Point(479, 513)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(85, 23)
        Me.btn_Exit.TabIndex = 9
        Me.btn_Exit.Text = "Exit"
        Me.btn_Exit.UseVisualStyleBackColor = True
        '
        'btn_Launcher
        '
        Me.btn_Launcher.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Launcher.Location = New System.Drawing.Point(390, 542)
        Me.btn_Launcher.Name = "btn_Launcher"
        Me.btn_Launcher.Size = New System.Drawing.Size(174, 29)
        Me.btn_Launcher.TabIndex = 10
        Me.btn_Launcher.Text = "Start Launcher"
        Me.btn_Launcher.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label3)
        Me.GroupBox15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(390, 661)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(174, 36)
        Me.GroupBox15.TabIndex = 12
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Author"
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Location = New System.Drawing.Point(3, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Created by Syrevio"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.ImageLocation = ""
        Me.PictureBox1.Location = New System.Drawing.Point(390, 577)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(174, 78)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'btn_UskoSkin
        '
        Me.btn_UskoSkin.ForeColor = System.Drawing.SystemColors.Highlight
        Me.btn_UskoSkin.Location = New System.Drawing.Point(6, 347)
        Me.btn_UskoSkin.Name = "btn_UskoSkin"
        Me.btn_UskoSkin.Size = New System.Drawing.Size(162, 23)
        Me.btn_UskoSkin.TabIndex = 33
        Me.btn_UskoSkin.Text = "Ver. 1.9xx Skin"
        Me.btn_UskoSkin.UseVisualStyleBackColor = True
        '
        'KO4Option
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(572, 703)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btn_Launcher)
        Me.Controls.Add(Me.btn_Exit)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(588, 742)
        Me.MinimumSize = New System.Drawing.Size(588, 742)
        Me.Name = "KO4Option"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jallezo Drarino Option"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Bar_Range, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Bar_CameraAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.Bar_SoundDistance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.Bar_Effect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Check_WeaponEffect As System.Windows.Forms.CheckBox
    Friend WithEvents Check_Shadow As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Terrain2 As System.Windows.Forms.RadioButton
    Friend WithEvents btn_Terrain1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Object2 As System.Windows.Forms.RadioButton
    Friend WithEvents btn_Object1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Char2 As System.Windows.Forms.RadioButton
    Friend WithEvents btn_Char1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Bar_Range As System.Windows.Forms.TrackBar
    Friend WithEvents lbl_Range As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_CameraAngle As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Bar_CameraAngle As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Check_WindowMode As System.Windows.Forms.CheckBox
    Friend WithEvents Check_WindowCursor As System.Windows.Forms.CheckBox
    Friend WithEvents Combo_Resolution As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl_SoundDistance As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Bar_SoundDistance As System.Windows.Forms.TrackBar
    Friend WithEvents Check_DuplicateSound As System.Windows.Forms.CheckBox
    Friend WithEvents Check_SoundEffects As System.Windows.Forms.CheckBox
    Friend WithEvents Check_BackgroundMusic As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_Effect As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Bar_Effect As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_UpdateVersion As System.Windows.Forms.Button
    Friend WithEvents txt_Version As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Check_HPBarFix As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Save As System.Windows.Forms.Button
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents btn_Launcher As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_CurrentResolution As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Combo_Weight As System.Windows.Forms.ComboBox
    Friend WithEvents Combo_Size As System.Windows.Forms.ComboBox
    Friend WithEvents Combo_Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Check_KillSounds As System.Windows.Forms.CheckBox
    Friend WithEvents Check_Wings As System.Windows.Forms.CheckBox
    Friend WithEvents LabelClan As System.Windows.Forms.Label
    Friend WithEvents LabelSeekParty As System.Windows.Forms.Label
    Friend WithEvents NickLabel As System.Windows.Forms.Label
    Friend WithEvents Check_NovaRange As System.Windows.Forms.CheckBox
    Friend WithEvents btn_FiredrakeSkin As System.Windows.Forms.Button
    Friend WithEvents btn_MykoSkin As System.Windows.Forms.Button
    Friend WithEvents btn_UskoSkin As System.Windows.Forms.Button
End Class
