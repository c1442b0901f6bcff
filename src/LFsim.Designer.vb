<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LFsim
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LFsim))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ageclassesinput = New System.Windows.Forms.NumericUpDown
        Me.popsizeinput = New System.Windows.Forms.NumericUpDown
        Me.samplemonthinput = New System.Windows.Forms.NumericUpDown
        Me.lfactinput = New System.Windows.Forms.NumericUpDown
        Me.lmeaninput = New System.Windows.Forms.NumericUpDown
        Me.kfactinput = New System.Windows.Forms.NumericUpDown
        Me.kmeaninput = New System.Windows.Forms.NumericUpDown
        Me.selectivity_input = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.parameterpresetmenu = New System.Windows.Forms.ToolStripDropDownButton
        Me.SkipjackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YellowfinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BigeyeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlbacoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.f14 = New System.Windows.Forms.NumericUpDown
        Me.f13 = New System.Windows.Forms.NumericUpDown
        Me.f12 = New System.Windows.Forms.NumericUpDown
        Me.f11 = New System.Windows.Forms.NumericUpDown
        Me.f10 = New System.Windows.Forms.NumericUpDown
        Me.f9 = New System.Windows.Forms.NumericUpDown
        Me.f8 = New System.Windows.Forms.NumericUpDown
        Me.f7 = New System.Windows.Forms.NumericUpDown
        Me.f6 = New System.Windows.Forms.NumericUpDown
        Me.f5 = New System.Windows.Forms.NumericUpDown
        Me.f4 = New System.Windows.Forms.NumericUpDown
        Me.f3 = New System.Windows.Forms.NumericUpDown
        Me.f2 = New System.Windows.Forms.NumericUpDown
        Me.f1 = New System.Windows.Forms.NumericUpDown
        Me.m14 = New System.Windows.Forms.NumericUpDown
        Me.m13 = New System.Windows.Forms.NumericUpDown
        Me.m12 = New System.Windows.Forms.NumericUpDown
        Me.m11 = New System.Windows.Forms.NumericUpDown
        Me.m10 = New System.Windows.Forms.NumericUpDown
        Me.m9 = New System.Windows.Forms.NumericUpDown
        Me.m8 = New System.Windows.Forms.NumericUpDown
        Me.m7 = New System.Windows.Forms.NumericUpDown
        Me.m6 = New System.Windows.Forms.NumericUpDown
        Me.m3 = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.mlab2 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.m2 = New System.Windows.Forms.NumericUpDown
        Me.m1 = New System.Windows.Forms.NumericUpDown
        Me.m5 = New System.Windows.Forms.NumericUpDown
        Me.m4 = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.ageclassesinput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popsizeinput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.samplemonthinput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lfactinput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lmeaninput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kfactinput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kmeaninput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selectivity_input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.f14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(672, 29)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 22)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Generate Population"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "s (selectivity rate)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ageclassesinput)
        Me.GroupBox1.Controls.Add(Me.popsizeinput)
        Me.GroupBox1.Controls.Add(Me.samplemonthinput)
        Me.GroupBox1.Controls.Add(Me.lfactinput)
        Me.GroupBox1.Controls.Add(Me.lmeaninput)
        Me.GroupBox1.Controls.Add(Me.kfactinput)
        Me.GroupBox1.Controls.Add(Me.kmeaninput)
        Me.GroupBox1.Controls.Add(Me.selectivity_input)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 39)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(200, 204)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input Parameters"
        '
        'ageclassesinput
        '
        Me.ageclassesinput.Enabled = False
        Me.ageclassesinput.Location = New System.Drawing.Point(140, 170)
        Me.ageclassesinput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ageclassesinput.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ageclassesinput.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ageclassesinput.Name = "ageclassesinput"
        Me.ageclassesinput.Size = New System.Drawing.Size(51, 20)
        Me.ageclassesinput.TabIndex = 16
        Me.ageclassesinput.Tag = ""
        Me.ageclassesinput.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'popsizeinput
        '
        Me.popsizeinput.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.popsizeinput.Location = New System.Drawing.Point(140, 148)
        Me.popsizeinput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.popsizeinput.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.popsizeinput.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.popsizeinput.Name = "popsizeinput"
        Me.popsizeinput.Size = New System.Drawing.Size(51, 20)
        Me.popsizeinput.TabIndex = 16
        Me.popsizeinput.Tag = ""
        Me.popsizeinput.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'samplemonthinput
        '
        Me.samplemonthinput.Location = New System.Drawing.Point(140, 126)
        Me.samplemonthinput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.samplemonthinput.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.samplemonthinput.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.samplemonthinput.Name = "samplemonthinput"
        Me.samplemonthinput.Size = New System.Drawing.Size(51, 20)
        Me.samplemonthinput.TabIndex = 16
        Me.samplemonthinput.Tag = ""
        Me.samplemonthinput.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'lfactinput
        '
        Me.lfactinput.DecimalPlaces = 2
        Me.lfactinput.Location = New System.Drawing.Point(140, 104)
        Me.lfactinput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lfactinput.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.lfactinput.Name = "lfactinput"
        Me.lfactinput.Size = New System.Drawing.Size(51, 20)
        Me.lfactinput.TabIndex = 16
        Me.lfactinput.Tag = ""
        Me.lfactinput.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lmeaninput
        '
        Me.lmeaninput.DecimalPlaces = 1
        Me.lmeaninput.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.lmeaninput.Location = New System.Drawing.Point(140, 82)
        Me.lmeaninput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lmeaninput.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.lmeaninput.Name = "lmeaninput"
        Me.lmeaninput.Size = New System.Drawing.Size(51, 20)
        Me.lmeaninput.TabIndex = 16
        Me.lmeaninput.Tag = ""
        Me.lmeaninput.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'kfactinput
        '
        Me.kfactinput.DecimalPlaces = 3
        Me.kfactinput.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.kfactinput.Location = New System.Drawing.Point(140, 60)
        Me.kfactinput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.kfactinput.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.kfactinput.Name = "kfactinput"
        Me.kfactinput.Size = New System.Drawing.Size(51, 20)
        Me.kfactinput.TabIndex = 16
        Me.kfactinput.Tag = ""
        Me.kfactinput.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'kmeaninput
        '
        Me.kmeaninput.DecimalPlaces = 3
        Me.kmeaninput.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.kmeaninput.Location = New System.Drawing.Point(140, 38)
        Me.kmeaninput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.kmeaninput.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.kmeaninput.Name = "kmeaninput"
        Me.kmeaninput.Size = New System.Drawing.Size(51, 20)
        Me.kmeaninput.TabIndex = 16
        Me.kmeaninput.Tag = ""
        Me.kmeaninput.Value = New Decimal(New Integer() {4, 0, 0, 65536})
        '
        'selectivity_input
        '
        Me.selectivity_input.DecimalPlaces = 3
        Me.selectivity_input.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.selectivity_input.Location = New System.Drawing.Point(140, 16)
        Me.selectivity_input.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.selectivity_input.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.selectivity_input.Name = "selectivity_input"
        Me.selectivity_input.Size = New System.Drawing.Size(51, 20)
        Me.selectivity_input.TabIndex = 16
        Me.selectivity_input.Tag = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Number of Cohorts"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Recruits per cohort"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Months since Recruitment"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "L infinity variation factor"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Mean value of L infinity"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "K variation factor"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Mean value of K"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(218, 29)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(417, 214)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 378)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(614, 84)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Notes"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(310, 47)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(197, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "   related to t0 in the VB growth equation"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(310, 33)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(220, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "- ""Months since (last) Recruitment (event)"" is "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 62)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(193, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "  (Note random element in this variation)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(310, 62)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(224, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "- Smoothing routine uses running average of 5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(310, 17)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(205, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "- Von Bertalanffy equation governs growth"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 48)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(244, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "- Normal variation around growth parameter means"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 33)
        Me.Label19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(253, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "- One instantaneous fixed recruitment event per year"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(239, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "- Mortality is proportion of cohort dying at that age"
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(673, 54)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(111, 22)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Smooth Histogram"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(758, 90)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 372)
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.parameterpresetmenu})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(788, 25)
        Me.ToolStrip1.TabIndex = 19
        Me.ToolStrip1.Text = "Preset Parameters"
        '
        'parameterpresetmenu
        '
        Me.parameterpresetmenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.parameterpresetmenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SkipjackToolStripMenuItem, Me.YellowfinToolStripMenuItem, Me.BigeyeToolStripMenuItem, Me.AlbacoreToolStripMenuItem})
        Me.parameterpresetmenu.Image = CType(resources.GetObject("parameterpresetmenu.Image"), System.Drawing.Image)
        Me.parameterpresetmenu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.parameterpresetmenu.Name = "parameterpresetmenu"
        Me.parameterpresetmenu.Size = New System.Drawing.Size(114, 22)
        Me.parameterpresetmenu.Text = "Parameter Presets"
        '
        'SkipjackToolStripMenuItem
        '
        Me.SkipjackToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SkipjackToolStripMenuItem.Name = "SkipjackToolStripMenuItem"
        Me.SkipjackToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.SkipjackToolStripMenuItem.Text = "Skipjack"
        '
        'YellowfinToolStripMenuItem
        '
        Me.YellowfinToolStripMenuItem.Name = "YellowfinToolStripMenuItem"
        Me.YellowfinToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.YellowfinToolStripMenuItem.Text = "Yellowfin"
        '
        'BigeyeToolStripMenuItem
        '
        Me.BigeyeToolStripMenuItem.Name = "BigeyeToolStripMenuItem"
        Me.BigeyeToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.BigeyeToolStripMenuItem.Text = "Bigeye"
        '
        'AlbacoreToolStripMenuItem
        '
        Me.AlbacoreToolStripMenuItem.Name = "AlbacoreToolStripMenuItem"
        Me.AlbacoreToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.AlbacoreToolStripMenuItem.Text = "Albacore"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 15
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.142857!))
        Me.TableLayoutPanel1.Controls.Add(Me.f14, 14, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f13, 13, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f12, 12, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f11, 11, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f10, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f9, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f8, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f7, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f6, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f5, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f4, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f3, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.m14, 14, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m13, 13, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m12, 12, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m11, 11, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m10, 10, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m9, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m8, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m7, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m6, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 13, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 11, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.mlab2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m5, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m4, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 14, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(10, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(715, 91)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'f14
        '
        Me.f14.DecimalPlaces = 3
        Me.f14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f14.Location = New System.Drawing.Point(663, 63)
        Me.f14.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f14.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f14.Name = "f14"
        Me.f14.Size = New System.Drawing.Size(47, 20)
        Me.f14.TabIndex = 22
        '
        'f13
        '
        Me.f13.DecimalPlaces = 3
        Me.f13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f13.Location = New System.Drawing.Point(615, 63)
        Me.f13.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f13.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f13.Name = "f13"
        Me.f13.Size = New System.Drawing.Size(46, 20)
        Me.f13.TabIndex = 22
        '
        'f12
        '
        Me.f12.DecimalPlaces = 3
        Me.f12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f12.Location = New System.Drawing.Point(567, 63)
        Me.f12.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f12.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f12.Name = "f12"
        Me.f12.Size = New System.Drawing.Size(46, 20)
        Me.f12.TabIndex = 22
        '
        'f11
        '
        Me.f11.DecimalPlaces = 3
        Me.f11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f11.Location = New System.Drawing.Point(519, 63)
        Me.f11.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f11.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f11.Name = "f11"
        Me.f11.Size = New System.Drawing.Size(46, 20)
        Me.f11.TabIndex = 22
        '
        'f10
        '
        Me.f10.DecimalPlaces = 3
        Me.f10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f10.Location = New System.Drawing.Point(471, 63)
        Me.f10.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f10.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f10.Name = "f10"
        Me.f10.Size = New System.Drawing.Size(46, 20)
        Me.f10.TabIndex = 22
        '
        'f9
        '
        Me.f9.DecimalPlaces = 3
        Me.f9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f9.Location = New System.Drawing.Point(423, 63)
        Me.f9.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f9.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f9.Name = "f9"
        Me.f9.Size = New System.Drawing.Size(46, 20)
        Me.f9.TabIndex = 22
        '
        'f8
        '
        Me.f8.DecimalPlaces = 3
        Me.f8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f8.Location = New System.Drawing.Point(375, 63)
        Me.f8.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f8.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f8.Name = "f8"
        Me.f8.Size = New System.Drawing.Size(46, 20)
        Me.f8.TabIndex = 22
        '
        'f7
        '
        Me.f7.DecimalPlaces = 3
        Me.f7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f7.Location = New System.Drawing.Point(327, 63)
        Me.f7.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f7.Name = "f7"
        Me.f7.Size = New System.Drawing.Size(46, 20)
        Me.f7.TabIndex = 22
        '
        'f6
        '
        Me.f6.DecimalPlaces = 3
        Me.f6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f6.Location = New System.Drawing.Point(279, 63)
        Me.f6.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f6.Name = "f6"
        Me.f6.Size = New System.Drawing.Size(46, 20)
        Me.f6.TabIndex = 22
        '
        'f5
        '
        Me.f5.DecimalPlaces = 3
        Me.f5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f5.Location = New System.Drawing.Point(231, 63)
        Me.f5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f5.Name = "f5"
        Me.f5.Size = New System.Drawing.Size(46, 20)
        Me.f5.TabIndex = 22
        '
        'f4
        '
        Me.f4.DecimalPlaces = 3
        Me.f4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f4.Location = New System.Drawing.Point(183, 63)
        Me.f4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f4.Name = "f4"
        Me.f4.Size = New System.Drawing.Size(46, 20)
        Me.f4.TabIndex = 22
        '
        'f3
        '
        Me.f3.DecimalPlaces = 3
        Me.f3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f3.Location = New System.Drawing.Point(135, 63)
        Me.f3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(46, 20)
        Me.f3.TabIndex = 22
        '
        'f2
        '
        Me.f2.DecimalPlaces = 3
        Me.f2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f2.Location = New System.Drawing.Point(87, 63)
        Me.f2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(46, 20)
        Me.f2.TabIndex = 21
        '
        'f1
        '
        Me.f1.DecimalPlaces = 3
        Me.f1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.f1.Location = New System.Drawing.Point(39, 63)
        Me.f1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.f1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(46, 20)
        Me.f1.TabIndex = 21
        '
        'm14
        '
        Me.m14.DecimalPlaces = 3
        Me.m14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m14.Location = New System.Drawing.Point(663, 34)
        Me.m14.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m14.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m14.Name = "m14"
        Me.m14.Size = New System.Drawing.Size(47, 20)
        Me.m14.TabIndex = 22
        '
        'm13
        '
        Me.m13.DecimalPlaces = 3
        Me.m13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m13.Location = New System.Drawing.Point(615, 34)
        Me.m13.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m13.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m13.Name = "m13"
        Me.m13.Size = New System.Drawing.Size(46, 20)
        Me.m13.TabIndex = 22
        '
        'm12
        '
        Me.m12.DecimalPlaces = 3
        Me.m12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m12.Location = New System.Drawing.Point(567, 34)
        Me.m12.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m12.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m12.Name = "m12"
        Me.m12.Size = New System.Drawing.Size(46, 20)
        Me.m12.TabIndex = 22
        '
        'm11
        '
        Me.m11.DecimalPlaces = 3
        Me.m11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m11.Location = New System.Drawing.Point(519, 34)
        Me.m11.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m11.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m11.Name = "m11"
        Me.m11.Size = New System.Drawing.Size(46, 20)
        Me.m11.TabIndex = 22
        '
        'm10
        '
        Me.m10.DecimalPlaces = 3
        Me.m10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m10.Location = New System.Drawing.Point(471, 34)
        Me.m10.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m10.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m10.Name = "m10"
        Me.m10.Size = New System.Drawing.Size(46, 20)
        Me.m10.TabIndex = 22
        '
        'm9
        '
        Me.m9.DecimalPlaces = 3
        Me.m9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m9.Location = New System.Drawing.Point(423, 34)
        Me.m9.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m9.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m9.Name = "m9"
        Me.m9.Size = New System.Drawing.Size(46, 20)
        Me.m9.TabIndex = 22
        '
        'm8
        '
        Me.m8.DecimalPlaces = 3
        Me.m8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m8.Location = New System.Drawing.Point(375, 34)
        Me.m8.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m8.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m8.Name = "m8"
        Me.m8.Size = New System.Drawing.Size(46, 20)
        Me.m8.TabIndex = 22
        '
        'm7
        '
        Me.m7.DecimalPlaces = 3
        Me.m7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m7.Location = New System.Drawing.Point(327, 34)
        Me.m7.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m7.Name = "m7"
        Me.m7.Size = New System.Drawing.Size(46, 20)
        Me.m7.TabIndex = 22
        '
        'm6
        '
        Me.m6.DecimalPlaces = 3
        Me.m6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m6.Location = New System.Drawing.Point(279, 34)
        Me.m6.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m6.Name = "m6"
        Me.m6.Size = New System.Drawing.Size(46, 20)
        Me.m6.TabIndex = 22
        '
        'm3
        '
        Me.m3.DecimalPlaces = 3
        Me.m3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m3.Location = New System.Drawing.Point(135, 34)
        Me.m3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(46, 20)
        Me.m3.TabIndex = 21
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(628, 9)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 13)
        Me.Label32.TabIndex = 23
        Me.Label32.Text = "13"
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(580, 9)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 23
        Me.Label31.Text = "12"
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(532, 9)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "11"
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(484, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 23
        Me.Label29.Text = "10"
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(439, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "9"
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(391, 9)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "8"
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(343, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 23
        Me.Label26.Text = "7"
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(295, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "6"
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(247, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "5"
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(199, 9)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "4"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(13, 68)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "F"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(11, 38)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "M"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(4, 2)
        Me.Label20.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 26)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Yearclass"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(151, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "3"
        '
        'mlab2
        '
        Me.mlab2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.mlab2.AutoSize = True
        Me.mlab2.Location = New System.Drawing.Point(103, 9)
        Me.mlab2.Name = "mlab2"
        Me.mlab2.Size = New System.Drawing.Size(13, 13)
        Me.mlab2.TabIndex = 2
        Me.mlab2.Text = "2"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(55, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "1"
        '
        'm2
        '
        Me.m2.DecimalPlaces = 3
        Me.m2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m2.Location = New System.Drawing.Point(87, 34)
        Me.m2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(46, 20)
        Me.m2.TabIndex = 0
        '
        'm1
        '
        Me.m1.DecimalPlaces = 3
        Me.m1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m1.Location = New System.Drawing.Point(39, 34)
        Me.m1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(46, 20)
        Me.m1.TabIndex = 3
        '
        'm5
        '
        Me.m5.DecimalPlaces = 3
        Me.m5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m5.Location = New System.Drawing.Point(231, 34)
        Me.m5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.m5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m5.Name = "m5"
        Me.m5.Size = New System.Drawing.Size(46, 20)
        Me.m5.TabIndex = 22
        '
        'm4
        '
        Me.m4.DecimalPlaces = 3
        Me.m4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.m4.Location = New System.Drawing.Point(183, 33)
        Me.m4.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.m4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.m4.Name = "m4"
        Me.m4.Size = New System.Drawing.Size(46, 20)
        Me.m4.TabIndex = 21
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(678, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "14"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 250)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(740, 121)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mortality by year-class"
        '
        'LFsim
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 470)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "LFsim"
        Me.Text = "Simple Length-structured Population Generator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ageclassesinput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popsizeinput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.samplemonthinput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lfactinput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lmeaninput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kfactinput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kmeaninput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selectivity_input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.f14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents selectivity_input As System.Windows.Forms.NumericUpDown
    Friend WithEvents kmeaninput As System.Windows.Forms.NumericUpDown
    Friend WithEvents kfactinput As System.Windows.Forms.NumericUpDown
    Friend WithEvents lmeaninput As System.Windows.Forms.NumericUpDown
    Friend WithEvents lfactinput As System.Windows.Forms.NumericUpDown
    Friend WithEvents samplemonthinput As System.Windows.Forms.NumericUpDown
    Friend WithEvents popsizeinput As System.Windows.Forms.NumericUpDown
    Friend WithEvents ageclassesinput As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents parameterpresetmenu As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SkipjackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowfinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BigeyeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlbacoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents m2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents mlab2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents m1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents m3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents m14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents f1 As System.Windows.Forms.NumericUpDown

End Class
