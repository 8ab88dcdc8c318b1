<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calculator
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(calculator))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label_9 = New System.Windows.Forms.Label()
        Me.Label_8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.gen_age = New System.Windows.Forms.NumericUpDown()
        Me.comb_age = New System.Windows.Forms.NumericUpDown()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label_age1 = New System.Windows.Forms.Label()
        Me.Label_age2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label_info = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.gen_no = New System.Windows.Forms.NumericUpDown()
        Me.comb_no = New System.Windows.Forms.NumericUpDown()
        Me.pneu_no = New System.Windows.Forms.NumericUpDown()
        Me.Label_no1 = New System.Windows.Forms.Label()
        Me.Label_no2 = New System.Windows.Forms.Label()
        Me.Label_no3 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label_info2 = New System.Windows.Forms.Label()
        Me.Label_info3 = New System.Windows.Forms.Label()
        CType(Me.gen_age, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comb_age, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gen_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.comb_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pneu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(30, 247)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 29)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "CALCULATE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Location = New System.Drawing.Point(147, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "FENO value "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(90, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "age"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(32, 111)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(77, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "medication"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(32, 134)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "infection"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(32, 157)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox3.TabIndex = 5
        Me.CheckBox3.Text = "cough "
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(30, 213)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox4.TabIndex = 6
        Me.CheckBox4.Text = "constant"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(26, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 20)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "general practice"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(26, 289)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "p asthma"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(26, 338)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "p no asthma "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(331, 338)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 16)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "p no asthma "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.LightGray
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(331, 289)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 16)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "p asthma"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(331, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 20)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "pneumologist"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Enabled = False
        Me.CheckBox7.Location = New System.Drawing.Point(335, 213)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox7.TabIndex = 11
        Me.CheckBox7.Text = "constant"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(337, 134)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(94, 17)
        Me.CheckBox6.TabIndex = 10
        Me.CheckBox6.Text = "allergic rhinitis "
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(337, 111)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox5.TabIndex = 9
        Me.CheckBox5.Text = "wheezing"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(443, 61)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "FENO value"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(335, 247)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 29)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "CALCULATE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label_9
        '
        Me.Label_9.AutoSize = True
        Me.Label_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_9.ForeColor = System.Drawing.Color.Gray
        Me.Label_9.Location = New System.Drawing.Point(632, 338)
        Me.Label_9.Name = "Label_9"
        Me.Label_9.Size = New System.Drawing.Size(84, 16)
        Me.Label_9.TabIndex = 38
        Me.Label_9.Text = "p no asthma "
        '
        'Label_8
        '
        Me.Label_8.AutoSize = True
        Me.Label_8.BackColor = System.Drawing.Color.LightGray
        Me.Label_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_8.ForeColor = System.Drawing.Color.Black
        Me.Label_8.Location = New System.Drawing.Point(632, 289)
        Me.Label_8.Name = "Label_8"
        Me.Label_8.Size = New System.Drawing.Size(71, 16)
        Me.Label_8.TabIndex = 37
        Me.Label_8.Text = "p asthma"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(632, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 20)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "combined"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Enabled = False
        Me.CheckBox12.Location = New System.Drawing.Point(636, 213)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox12.TabIndex = 19
        Me.CheckBox12.Text = "constant "
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(638, 157)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(185, 17)
        Me.CheckBox10.TabIndex = 17
        Me.CheckBox10.Text = "allergic rhinitis without medication "
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(638, 134)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(166, 17)
        Me.CheckBox9.TabIndex = 16
        Me.CheckBox9.Text = "allergic rhinitis and medication"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(638, 111)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox8.TabIndex = 15
        Me.CheckBox8.Text = "wheezing"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(696, 93)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "age"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(754, 61)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "FENO value "
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(636, 247)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(99, 29)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "CALCULATE"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(638, 180)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox11.TabIndex = 18
        Me.CheckBox11.Text = "infection"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'gen_age
        '
        Me.gen_age.Location = New System.Drawing.Point(32, 85)
        Me.gen_age.Maximum = New Decimal(New Integer() {86, 0, 0, 0})
        Me.gen_age.Minimum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gen_age.Name = "gen_age"
        Me.gen_age.Size = New System.Drawing.Size(52, 20)
        Me.gen_age.TabIndex = 2
        Me.gen_age.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'comb_age
        '
        Me.comb_age.Location = New System.Drawing.Point(638, 86)
        Me.comb_age.Maximum = New Decimal(New Integer() {86, 0, 0, 0})
        Me.comb_age.Minimum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.comb_age.Name = "comb_age"
        Me.comb_age.Size = New System.Drawing.Size(52, 20)
        Me.comb_age.TabIndex = 14
        Me.comb_age.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gainsboro
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(763, 431)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 33)
        Me.Button4.TabIndex = 39
        Me.Button4.Text = "EXIT"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label_age1
        '
        Me.Label_age1.AutoSize = True
        Me.Label_age1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_age1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_age1.Location = New System.Drawing.Point(115, 103)
        Me.Label_age1.Name = "Label_age1"
        Me.Label_age1.Size = New System.Drawing.Size(120, 13)
        Me.Label_age1.TabIndex = 43
        Me.Label_age1.Text = "age between 18 and 86"
        Me.Label_age1.Visible = False
        '
        'Label_age2
        '
        Me.Label_age2.AutoSize = True
        Me.Label_age2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_age2.Location = New System.Drawing.Point(715, 111)
        Me.Label_age2.Name = "Label_age2"
        Me.Label_age2.Size = New System.Drawing.Size(120, 13)
        Me.Label_age2.TabIndex = 44
        Me.Label_age2.Text = "age between 18 and 86"
        Me.Label_age2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(28, 414)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(81, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
        '
        'Label_info
        '
        Me.Label_info.AutoSize = True
        Me.Label_info.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_info.Location = New System.Drawing.Point(129, 412)
        Me.Label_info.Name = "Label_info"
        Me.Label_info.Size = New System.Drawing.Size(184, 52)
        Me.Label_info.TabIndex = 46
        Me.Label_info.Text = "Department of Example Studies," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sample Research Unit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Example College" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Octobe" & _
    "r 2015"
        Me.Label_info.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"exact", "≤ 10", "≤ 16", "≥ 30", "≥ 40", "≥ 50", "≥ 60", "≥ 70", "≥ 80"})
        Me.ComboBox1.Location = New System.Drawing.Point(30, 58)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(54, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'ComboBox2
        '
        Me.ComboBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"exact", "≤ 10", "≤ 16", "≥ 30", "≥ 40", "≥ 50", "≥ 60", "≥ 70", "≥ 80"})
        Me.ComboBox2.Location = New System.Drawing.Point(335, 58)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox2.TabIndex = 48
        '
        'ComboBox3
        '
        Me.ComboBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"exact", "≤ 10", "≤ 16", "≥ 30", "≥ 40", "≥ 50", "≥ 60", "≥ 70", "≥ 80"})
        Me.ComboBox3.Location = New System.Drawing.Point(636, 58)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(54, 21)
        Me.ComboBox3.TabIndex = 49
        '
        'gen_no
        '
        Me.gen_no.Enabled = False
        Me.gen_no.Location = New System.Drawing.Point(93, 59)
        Me.gen_no.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.gen_no.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.gen_no.Name = "gen_no"
        Me.gen_no.Size = New System.Drawing.Size(48, 20)
        Me.gen_no.TabIndex = 2
        Me.gen_no.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'comb_no
        '
        Me.comb_no.Enabled = False
        Me.comb_no.Location = New System.Drawing.Point(700, 61)
        Me.comb_no.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.comb_no.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.comb_no.Name = "comb_no"
        Me.comb_no.Size = New System.Drawing.Size(48, 20)
        Me.comb_no.TabIndex = 51
        Me.comb_no.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'pneu_no
        '
        Me.pneu_no.Enabled = False
        Me.pneu_no.Location = New System.Drawing.Point(389, 59)
        Me.pneu_no.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.pneu_no.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.pneu_no.Name = "pneu_no"
        Me.pneu_no.Size = New System.Drawing.Size(48, 20)
        Me.pneu_no.TabIndex = 52
        Me.pneu_no.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label_no1
        '
        Me.Label_no1.AutoSize = True
        Me.Label_no1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_no1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_no1.Location = New System.Drawing.Point(147, 82)
        Me.Label_no1.Name = "Label_no1"
        Me.Label_no1.Size = New System.Drawing.Size(131, 13)
        Me.Label_no1.TabIndex = 53
        Me.Label_no1.Text = "FENO between 5 and 300"
        Me.Label_no1.Visible = False
        '
        'Label_no2
        '
        Me.Label_no2.AutoSize = True
        Me.Label_no2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_no2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_no2.Location = New System.Drawing.Point(448, 86)
        Me.Label_no2.Name = "Label_no2"
        Me.Label_no2.Size = New System.Drawing.Size(131, 13)
        Me.Label_no2.TabIndex = 54
        Me.Label_no2.Text = "FENO between 5 and 300"
        Me.Label_no2.Visible = False
        '
        'Label_no3
        '
        Me.Label_no3.AutoSize = True
        Me.Label_no3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_no3.Location = New System.Drawing.Point(754, 86)
        Me.Label_no3.Name = "Label_no3"
        Me.Label_no3.Size = New System.Drawing.Size(131, 13)
        Me.Label_no3.TabIndex = 55
        Me.Label_no3.Text = "FENO between 5 and 300"
        Me.Label_no3.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(168, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 56
        Me.Label21.Text = "Label21"
        Me.Label21.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(168, 136)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "Label22"
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(168, 159)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 58
        Me.Label23.Text = "Label23"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(168, 183)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 59
        Me.Label24.Text = "Label24"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(168, 208)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 13)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "Label25"
        Me.Label25.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(168, 231)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "Label26"
        Me.Label26.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(168, 255)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "Label20"
        Me.Label20.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(25, 308)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(45, 13)
        Me.Label30.TabIndex = 64
        Me.Label30.Text = "Label30"
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(331, 308)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 13)
        Me.Label31.TabIndex = 65
        Me.Label31.Text = "Label31"
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(632, 308)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 13)
        Me.Label32.TabIndex = 66
        Me.Label32.Text = "Label32"
        Me.Label32.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(632, 357)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(45, 13)
        Me.Label42.TabIndex = 69
        Me.Label42.Text = "Label42"
        Me.Label42.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(331, 357)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 13)
        Me.Label41.TabIndex = 68
        Me.Label41.Text = "Label41"
        Me.Label41.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(29, 357)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(45, 13)
        Me.Label40.TabIndex = 67
        Me.Label40.Text = "Label40"
        Me.Label40.Visible = False
        '
        'Label_info2
        '
        Me.Label_info2.AutoSize = True
        Me.Label_info2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_info2.Location = New System.Drawing.Point(388, 399)
        Me.Label_info2.Name = "Label_info2"
        Me.Label_info2.Size = New System.Drawing.Size(333, 65)
        Me.Label_info2.TabIndex = 70
        Me.Label_info2.Text = resources.GetString("Label_info2.Text")
        Me.Label_info2.Visible = False
        '
        'Label_info3
        '
        Me.Label_info3.AutoSize = True
        Me.Label_info3.ForeColor = System.Drawing.Color.Blue
        Me.Label_info3.Location = New System.Drawing.Point(115, 438)
        Me.Label_info3.Name = "Label_info3"
        Me.Label_info3.Size = New System.Drawing.Size(251, 13)
        Me.Label_info3.TabIndex = 71
        Me.Label_info3.Text = "No commercial use. Only for research and teaching."
        '
        'calculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 487)
        Me.Controls.Add(Me.Label_info3)
        Me.Controls.Add(Me.Label_info2)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label_no3)
        Me.Controls.Add(Me.Label_no2)
        Me.Controls.Add(Me.Label_no1)
        Me.Controls.Add(Me.pneu_no)
        Me.Controls.Add(Me.comb_no)
        Me.Controls.Add(Me.gen_no)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label_info)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label_age2)
        Me.Controls.Add(Me.Label_age1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.comb_age)
        Me.Controls.Add(Me.gen_age)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.Label_9)
        Me.Controls.Add(Me.Label_8)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox9)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "calculator"
        Me.Text = "Asthma Calculator"
        CType(Me.gen_age, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comb_age, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gen_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.comb_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pneu_no, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label_9 As System.Windows.Forms.Label
    Friend WithEvents Label_8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents gen_age As System.Windows.Forms.NumericUpDown
    Friend WithEvents comb_age As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label_age1 As System.Windows.Forms.Label
    Friend WithEvents Label_age2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_info As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents gen_no As System.Windows.Forms.NumericUpDown
    Friend WithEvents comb_no As System.Windows.Forms.NumericUpDown
    Friend WithEvents pneu_no As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_no1 As System.Windows.Forms.Label
    Friend WithEvents Label_no2 As System.Windows.Forms.Label
    Friend WithEvents Label_no3 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label_info2 As System.Windows.Forms.Label
    Friend WithEvents Label_info3 As System.Windows.Forms.Label

End Class
