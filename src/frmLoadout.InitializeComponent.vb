Partial Public Class frmLoadout
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmLoadout))
        Me.btnOK = New System.Windows.Forms.Button
        Me.gbLeftLauncher = New System.Windows.Forms.GroupBox
        Me.tbL2020 = New System.Windows.Forms.TextBox
        Me.tbL2019 = New System.Windows.Forms.TextBox
        Me.tbL2018 = New System.Windows.Forms.TextBox
        Me.tbL2017 = New System.Windows.Forms.TextBox
        Me.tbL2016 = New System.Windows.Forms.TextBox
        Me.tbL2015 = New System.Windows.Forms.TextBox
        Me.tbL2014 = New System.Windows.Forms.TextBox
        Me.tbL2013 = New System.Windows.Forms.TextBox
        Me.tbL2012 = New System.Windows.Forms.TextBox
        Me.tbL2011 = New System.Windows.Forms.TextBox
        Me.tbL2010 = New System.Windows.Forms.TextBox
        Me.tbL209 = New System.Windows.Forms.TextBox
        Me.tbL208 = New System.Windows.Forms.TextBox
        Me.tbL207 = New System.Windows.Forms.TextBox
        Me.tbL206 = New System.Windows.Forms.TextBox
        Me.tbL205 = New System.Windows.Forms.TextBox
        Me.tbL204 = New System.Windows.Forms.TextBox
        Me.tbL203 = New System.Windows.Forms.TextBox
        Me.tbL202 = New System.Windows.Forms.TextBox
        Me.tbL201 = New System.Windows.Forms.TextBox
        Me.tbL1010 = New System.Windows.Forms.TextBox
        Me.tbL109 = New System.Windows.Forms.TextBox
        Me.tbL108 = New System.Windows.Forms.TextBox
        Me.tbL107 = New System.Windows.Forms.TextBox
        Me.tbL106 = New System.Windows.Forms.TextBox
        Me.tbL105 = New System.Windows.Forms.TextBox
        Me.tbL104 = New System.Windows.Forms.TextBox
        Me.tbL103 = New System.Windows.Forms.TextBox
        Me.tbL102 = New System.Windows.Forms.TextBox
        Me.tbL101 = New System.Windows.Forms.TextBox
        Me.pbLeftLauncher = New System.Windows.Forms.PictureBox
        Me.gbRightLauncher = New System.Windows.Forms.GroupBox
        Me.tbR2020 = New System.Windows.Forms.TextBox
        Me.tbR2019 = New System.Windows.Forms.TextBox
        Me.tbR2018 = New System.Windows.Forms.TextBox
        Me.tbR2017 = New System.Windows.Forms.TextBox
        Me.tbR2016 = New System.Windows.Forms.TextBox
        Me.tbR2015 = New System.Windows.Forms.TextBox
        Me.tbR2014 = New System.Windows.Forms.TextBox
        Me.tbR2013 = New System.Windows.Forms.TextBox
        Me.tbR2012 = New System.Windows.Forms.TextBox
        Me.tbR2011 = New System.Windows.Forms.TextBox
        Me.tbR2010 = New System.Windows.Forms.TextBox
        Me.tbR209 = New System.Windows.Forms.TextBox
        Me.tbR208 = New System.Windows.Forms.TextBox
        Me.tbR207 = New System.Windows.Forms.TextBox
        Me.tbR206 = New System.Windows.Forms.TextBox
        Me.tbR205 = New System.Windows.Forms.TextBox
        Me.tbR204 = New System.Windows.Forms.TextBox
        Me.tbR203 = New System.Windows.Forms.TextBox
        Me.tbR202 = New System.Windows.Forms.TextBox
        Me.tbR201 = New System.Windows.Forms.TextBox
        Me.tbR1010 = New System.Windows.Forms.TextBox
        Me.tbR109 = New System.Windows.Forms.TextBox
        Me.tbR108 = New System.Windows.Forms.TextBox
        Me.tbR107 = New System.Windows.Forms.TextBox
        Me.tbR106 = New System.Windows.Forms.TextBox
        Me.tbR105 = New System.Windows.Forms.TextBox
        Me.tbR104 = New System.Windows.Forms.TextBox
        Me.tbR103 = New System.Windows.Forms.TextBox
        Me.tbR102 = New System.Windows.Forms.TextBox
        Me.tbR101 = New System.Windows.Forms.TextBox
        Me.pbRightLauncher = New System.Windows.Forms.PictureBox
        Me.lblDirections = New System.Windows.Forms.Label
        Me.gbLeftLauncher.SuspendLayout()
        Me.gbRightLauncher.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(160, 448)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'gbLeftLauncher
        '
        Me.gbLeftLauncher.Controls.Add(Me.tbL2020)
        Me.gbLeftLauncher.Controls.Add(Me.tbL2019)
        Me.gbLeftLauncher.Controls.Add(Me.tbL2018)
        Me.gbLeftLauncher.Controls.Add(Me.tbL2017)
        Me.gbLeftLauncher.Controls.Add(Me.tbL2016)
        Me.gbLeftLauncher.Controls.Add(Me.tbL2015)
        Me.gbLeftLauncher.Controls.Add(Me.tbL2014)
        Me.gbLeftLauncher.Controls.Add(Me.tbL2013)
        Me.gbLeftLauncher.Controls.Add(Me.tbL2012)
        Me.gbLeftLauncher.Controls.Add(Me.tbL2011)
        Me.gbLeftLauncher.Controls.Add(Me.tbL2010)
        Me.gbLeftLauncher.Controls.Add(Me.tbL209)
        Me.gbLeftLauncher.Controls.Add(Me.tbL208)
        Me.gbLeftLauncher.Controls.Add(Me.tbL207)
        Me.gbLeftLauncher.Controls.Add(Me.tbL206)
        Me.gbLeftLauncher.Controls.Add(Me.tbL205)
        Me.gbLeftLauncher.Controls.Add(Me.tbL204)
        Me.gbLeftLauncher.Controls.Add(Me.tbL203)
        Me.gbLeftLauncher.Controls.Add(Me.tbL202)
        Me.gbLeftLauncher.Controls.Add(Me.tbL201)
        Me.gbLeftLauncher.Controls.Add(Me.tbL1010)
        Me.gbLeftLauncher.Controls.Add(Me.tbL109)
        Me.gbLeftLauncher.Controls.Add(Me.tbL108)
        Me.gbLeftLauncher.Controls.Add(Me.tbL107)
        Me.gbLeftLauncher.Controls.Add(Me.tbL106)
        Me.gbLeftLauncher.Controls.Add(Me.tbL105)
        Me.gbLeftLauncher.Controls.Add(Me.tbL104)
        Me.gbLeftLauncher.Controls.Add(Me.tbL103)
        Me.gbLeftLauncher.Controls.Add(Me.tbL102)
        Me.gbLeftLauncher.Controls.Add(Me.tbL101)
        Me.gbLeftLauncher.Controls.Add(Me.pbLeftLauncher)
        Me.gbLeftLauncher.Location = New System.Drawing.Point(0, 0)
        Me.gbLeftLauncher.Name = "gbLeftLauncher"
        Me.gbLeftLauncher.Size = New System.Drawing.Size(228, 220)
        Me.gbLeftLauncher.TabIndex = 3
        Me.gbLeftLauncher.TabStop = False
        Me.gbLeftLauncher.Text = "Left Launcher"
        '
        'tbL2020
        '
        Me.tbL2020.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2020.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2020.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2020.Location = New System.Drawing.Point(180, 164)
        Me.tbL2020.MaxLength = 1
        Me.tbL2020.Name = "tbL2020"
        Me.tbL2020.Size = New System.Drawing.Size(24, 23)
        Me.tbL2020.TabIndex = 31
        Me.tbL2020.Text = "B"
        Me.tbL2020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL2019
        '
        Me.tbL2019.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2019.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2019.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2019.Location = New System.Drawing.Point(148, 164)
        Me.tbL2019.MaxLength = 1
        Me.tbL2019.Name = "tbL2019"
        Me.tbL2019.Size = New System.Drawing.Size(24, 23)
        Me.tbL2019.TabIndex = 30
        Me.tbL2019.Text = "B"
        Me.tbL2019.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL2018
        '
        Me.tbL2018.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2018.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2018.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2018.Location = New System.Drawing.Point(116, 164)
        Me.tbL2018.MaxLength = 1
        Me.tbL2018.Name = "tbL2018"
        Me.tbL2018.Size = New System.Drawing.Size(24, 23)
        Me.tbL2018.TabIndex = 29
        Me.tbL2018.Text = "B"
        Me.tbL2018.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL2017
        '
        Me.tbL2017.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2017.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2017.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2017.Location = New System.Drawing.Point(84, 164)
        Me.tbL2017.MaxLength = 1
        Me.tbL2017.Name = "tbL2017"
        Me.tbL2017.Size = New System.Drawing.Size(24, 23)
        Me.tbL2017.TabIndex = 28
        Me.tbL2017.Text = "B"
        Me.tbL2017.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL2016
        '
        Me.tbL2016.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2016.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2016.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2016.Location = New System.Drawing.Point(52, 164)
        Me.tbL2016.MaxLength = 1
        Me.tbL2016.Name = "tbL2016"
        Me.tbL2016.Size = New System.Drawing.Size(24, 23)
        Me.tbL2016.TabIndex = 27
        Me.tbL2016.Text = "B"
        Me.tbL2016.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL2015
        '
        Me.tbL2015.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2015.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2015.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2015.Location = New System.Drawing.Point(20, 164)
        Me.tbL2015.MaxLength = 1
        Me.tbL2015.Name = "tbL2015"
        Me.tbL2015.Size = New System.Drawing.Size(24, 23)
        Me.tbL2015.TabIndex = 26
        Me.tbL2015.Text = "B"
        Me.tbL2015.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL2014
        '
        Me.tbL2014.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2014.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2014.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2014.Location = New System.Drawing.Point(180, 134)
        Me.tbL2014.MaxLength = 1
        Me.tbL2014.Name = "tbL2014"
        Me.tbL2014.Size = New System.Drawing.Size(24, 23)
        Me.tbL2014.TabIndex = 25
        Me.tbL2014.Text = "B"
        Me.tbL2014.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL2013
        '
        Me.tbL2013.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2013.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2013.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2013.Location = New System.Drawing.Point(148, 134)
        Me.tbL2013.MaxLength = 1
        Me.tbL2013.Name = "tbL2013"
        Me.tbL2013.Size = New System.Drawing.Size(24, 23)
        Me.tbL2013.TabIndex = 24
        Me.tbL2013.Text = "B"
        Me.tbL2013.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL2012
        '
        Me.tbL2012.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2012.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2012.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2012.Location = New System.Drawing.Point(116, 134)
        Me.tbL2012.MaxLength = 1
        Me.tbL2012.Name = "tbL2012"
        Me.tbL2012.Size = New System.Drawing.Size(24, 23)
        Me.tbL2012.TabIndex = 23
        Me.tbL2012.Text = "B"
        Me.tbL2012.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL2011
        '
        Me.tbL2011.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2011.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2011.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2011.Location = New System.Drawing.Point(84, 134)
        Me.tbL2011.MaxLength = 1
        Me.tbL2011.Name = "tbL2011"
        Me.tbL2011.Size = New System.Drawing.Size(24, 23)
        Me.tbL2011.TabIndex = 22
        Me.tbL2011.Text = "B"
        Me.tbL2011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL2010
        '
        Me.tbL2010.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL2010.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL2010.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL2010.Location = New System.Drawing.Point(52, 134)
        Me.tbL2010.MaxLength = 1
        Me.tbL2010.Name = "tbL2010"
        Me.tbL2010.Size = New System.Drawing.Size(24, 23)
        Me.tbL2010.TabIndex = 21
        Me.tbL2010.Text = "B"
        Me.tbL2010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL209
        '
        Me.tbL209.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL209.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL209.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL209.Location = New System.Drawing.Point(20, 134)
        Me.tbL209.MaxLength = 1
        Me.tbL209.Name = "tbL209"
        Me.tbL209.Size = New System.Drawing.Size(24, 23)
        Me.tbL209.TabIndex = 20
        Me.tbL209.Text = "B"
        Me.tbL209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL208
        '
        Me.tbL208.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL208.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL208.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL208.Location = New System.Drawing.Point(180, 104)
        Me.tbL208.MaxLength = 1
        Me.tbL208.Name = "tbL208"
        Me.tbL208.Size = New System.Drawing.Size(24, 23)
        Me.tbL208.TabIndex = 19
        Me.tbL208.Text = "B"
        Me.tbL208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL207
        '
        Me.tbL207.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL207.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL207.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL207.Location = New System.Drawing.Point(148, 104)
        Me.tbL207.MaxLength = 1
        Me.tbL207.Name = "tbL207"
        Me.tbL207.Size = New System.Drawing.Size(24, 23)
        Me.tbL207.TabIndex = 18
        Me.tbL207.Text = "B"
        Me.tbL207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL206
        '
        Me.tbL206.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL206.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL206.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL206.Location = New System.Drawing.Point(116, 104)
        Me.tbL206.MaxLength = 1
        Me.tbL206.Name = "tbL206"
        Me.tbL206.Size = New System.Drawing.Size(24, 23)
        Me.tbL206.TabIndex = 17
        Me.tbL206.Text = "B"
        Me.tbL206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL205
        '
        Me.tbL205.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL205.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL205.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL205.Location = New System.Drawing.Point(84, 104)
        Me.tbL205.MaxLength = 1
        Me.tbL205.Name = "tbL205"
        Me.tbL205.Size = New System.Drawing.Size(24, 23)
        Me.tbL205.TabIndex = 16
        Me.tbL205.Text = "B"
        Me.tbL205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL204
        '
        Me.tbL204.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL204.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL204.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL204.Location = New System.Drawing.Point(52, 104)
        Me.tbL204.MaxLength = 1
        Me.tbL204.Name = "tbL204"
        Me.tbL204.Size = New System.Drawing.Size(24, 23)
        Me.tbL204.TabIndex = 15
        Me.tbL204.Text = "B"
        Me.tbL204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL203
        '
        Me.tbL203.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL203.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL203.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL203.Location = New System.Drawing.Point(20, 104)
        Me.tbL203.MaxLength = 1
        Me.tbL203.Name = "tbL203"
        Me.tbL203.Size = New System.Drawing.Size(24, 23)
        Me.tbL203.TabIndex = 14
        Me.tbL203.Text = "B"
        Me.tbL203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL202
        '
        Me.tbL202.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL202.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL202.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL202.Location = New System.Drawing.Point(180, 74)
        Me.tbL202.MaxLength = 1
        Me.tbL202.Name = "tbL202"
        Me.tbL202.Size = New System.Drawing.Size(24, 23)
        Me.tbL202.TabIndex = 13
        Me.tbL202.Text = "B"
        Me.tbL202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL201
        '
        Me.tbL201.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL201.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL201.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbL201.Location = New System.Drawing.Point(148, 74)
        Me.tbL201.MaxLength = 1
        Me.tbL201.Name = "tbL201"
        Me.tbL201.Size = New System.Drawing.Size(24, 23)
        Me.tbL201.TabIndex = 12
        Me.tbL201.Text = "B"
        Me.tbL201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL1010
        '
        Me.tbL1010.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL1010.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL1010.Location = New System.Drawing.Point(116, 74)
        Me.tbL1010.MaxLength = 1
        Me.tbL1010.Name = "tbL1010"
        Me.tbL1010.Size = New System.Drawing.Size(24, 23)
        Me.tbL1010.TabIndex = 11
        Me.tbL1010.Text = "C"
        Me.tbL1010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL109
        '
        Me.tbL109.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL109.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL109.Location = New System.Drawing.Point(84, 74)
        Me.tbL109.MaxLength = 1
        Me.tbL109.Name = "tbL109"
        Me.tbL109.Size = New System.Drawing.Size(24, 23)
        Me.tbL109.TabIndex = 10
        Me.tbL109.Text = "C"
        Me.tbL109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL108
        '
        Me.tbL108.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL108.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL108.Location = New System.Drawing.Point(52, 74)
        Me.tbL108.MaxLength = 1
        Me.tbL108.Name = "tbL108"
        Me.tbL108.Size = New System.Drawing.Size(24, 23)
        Me.tbL108.TabIndex = 9
        Me.tbL108.Text = "C"
        Me.tbL108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL107
        '
        Me.tbL107.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL107.Location = New System.Drawing.Point(20, 74)
        Me.tbL107.MaxLength = 1
        Me.tbL107.Name = "tbL107"
        Me.tbL107.Size = New System.Drawing.Size(24, 23)
        Me.tbL107.TabIndex = 8
        Me.tbL107.Text = "C"
        Me.tbL107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL106
        '
        Me.tbL106.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL106.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL106.Location = New System.Drawing.Point(180, 43)
        Me.tbL106.MaxLength = 1
        Me.tbL106.Name = "tbL106"
        Me.tbL106.Size = New System.Drawing.Size(24, 23)
        Me.tbL106.TabIndex = 7
        Me.tbL106.Text = "C"
        Me.tbL106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL105
        '
        Me.tbL105.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL105.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL105.Location = New System.Drawing.Point(148, 43)
        Me.tbL105.MaxLength = 1
        Me.tbL105.Name = "tbL105"
        Me.tbL105.Size = New System.Drawing.Size(24, 23)
        Me.tbL105.TabIndex = 6
        Me.tbL105.Text = "C"
        Me.tbL105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL104
        '
        Me.tbL104.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL104.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL104.Location = New System.Drawing.Point(116, 43)
        Me.tbL104.MaxLength = 1
        Me.tbL104.Name = "tbL104"
        Me.tbL104.Size = New System.Drawing.Size(24, 23)
        Me.tbL104.TabIndex = 5
        Me.tbL104.Text = "C"
        Me.tbL104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL103
        '
        Me.tbL103.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL103.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL103.Location = New System.Drawing.Point(84, 43)
        Me.tbL103.MaxLength = 1
        Me.tbL103.Name = "tbL103"
        Me.tbL103.Size = New System.Drawing.Size(24, 23)
        Me.tbL103.TabIndex = 4
        Me.tbL103.Text = "C"
        Me.tbL103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL102
        '
        Me.tbL102.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL102.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL102.Location = New System.Drawing.Point(52, 43)
        Me.tbL102.MaxLength = 1
        Me.tbL102.Name = "tbL102"
        Me.tbL102.Size = New System.Drawing.Size(24, 23)
        Me.tbL102.TabIndex = 3
        Me.tbL102.Text = "C"
        Me.tbL102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbL101
        '
        Me.tbL101.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbL101.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbL101.Location = New System.Drawing.Point(20, 43)
        Me.tbL101.MaxLength = 1
        Me.tbL101.Name = "tbL101"
        Me.tbL101.Size = New System.Drawing.Size(24, 23)
        Me.tbL101.TabIndex = 2
        Me.tbL101.Text = "C"
        Me.tbL101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbLeftLauncher
        '
        Me.pbLeftLauncher.BackgroundImage = CType(resources.GetObject("pbLeftLauncher.BackgroundImage"), System.Drawing.Image)
        Me.pbLeftLauncher.Location = New System.Drawing.Point(8, 16)
        Me.pbLeftLauncher.Name = "pbLeftLauncher"
        Me.pbLeftLauncher.Size = New System.Drawing.Size(208, 200)
        Me.pbLeftLauncher.TabIndex = 0
        Me.pbLeftLauncher.TabStop = False
        '
        'gbRightLauncher
        '
        Me.gbRightLauncher.Controls.Add(Me.tbR2020)
        Me.gbRightLauncher.Controls.Add(Me.tbR2019)
        Me.gbRightLauncher.Controls.Add(Me.tbR2018)
        Me.gbRightLauncher.Controls.Add(Me.tbR2017)
        Me.gbRightLauncher.Controls.Add(Me.tbR2016)
        Me.gbRightLauncher.Controls.Add(Me.tbR2015)
        Me.gbRightLauncher.Controls.Add(Me.tbR2014)
        Me.gbRightLauncher.Controls.Add(Me.tbR2013)
        Me.gbRightLauncher.Controls.Add(Me.tbR2012)
        Me.gbRightLauncher.Controls.Add(Me.tbR2011)
        Me.gbRightLauncher.Controls.Add(Me.tbR2010)
        Me.gbRightLauncher.Controls.Add(Me.tbR209)
        Me.gbRightLauncher.Controls.Add(Me.tbR208)
        Me.gbRightLauncher.Controls.Add(Me.tbR207)
        Me.gbRightLauncher.Controls.Add(Me.tbR206)
        Me.gbRightLauncher.Controls.Add(Me.tbR205)
        Me.gbRightLauncher.Controls.Add(Me.tbR204)
        Me.gbRightLauncher.Controls.Add(Me.tbR203)
        Me.gbRightLauncher.Controls.Add(Me.tbR202)
        Me.gbRightLauncher.Controls.Add(Me.tbR201)
        Me.gbRightLauncher.Controls.Add(Me.tbR1010)
        Me.gbRightLauncher.Controls.Add(Me.tbR109)
        Me.gbRightLauncher.Controls.Add(Me.tbR108)
        Me.gbRightLauncher.Controls.Add(Me.tbR107)
        Me.gbRightLauncher.Controls.Add(Me.tbR106)
        Me.gbRightLauncher.Controls.Add(Me.tbR105)
        Me.gbRightLauncher.Controls.Add(Me.tbR104)
        Me.gbRightLauncher.Controls.Add(Me.tbR103)
        Me.gbRightLauncher.Controls.Add(Me.tbR102)
        Me.gbRightLauncher.Controls.Add(Me.tbR101)
        Me.gbRightLauncher.Controls.Add(Me.pbRightLauncher)
        Me.gbRightLauncher.Location = New System.Drawing.Point(0, 224)
        Me.gbRightLauncher.Name = "gbRightLauncher"
        Me.gbRightLauncher.Size = New System.Drawing.Size(228, 220)
        Me.gbRightLauncher.TabIndex = 4
        Me.gbRightLauncher.TabStop = False
        Me.gbRightLauncher.Text = "Right Launcher"
        '
        'tbR2020
        '
        Me.tbR2020.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2020.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2020.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2020.Location = New System.Drawing.Point(180, 164)
        Me.tbR2020.MaxLength = 1
        Me.tbR2020.Name = "tbR2020"
        Me.tbR2020.Size = New System.Drawing.Size(24, 23)
        Me.tbR2020.TabIndex = 41
        Me.tbR2020.Text = "D"
        Me.tbR2020.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR2019
        '
        Me.tbR2019.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2019.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2019.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2019.Location = New System.Drawing.Point(148, 164)
        Me.tbR2019.MaxLength = 1
        Me.tbR2019.Name = "tbR2019"
        Me.tbR2019.Size = New System.Drawing.Size(24, 23)
        Me.tbR2019.TabIndex = 40
        Me.tbR2019.Text = "D"
        Me.tbR2019.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR2018
        '
        Me.tbR2018.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2018.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2018.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2018.Location = New System.Drawing.Point(116, 164)
        Me.tbR2018.MaxLength = 1
        Me.tbR2018.Name = "tbR2018"
        Me.tbR2018.Size = New System.Drawing.Size(24, 23)
        Me.tbR2018.TabIndex = 39
        Me.tbR2018.Text = "D"
        Me.tbR2018.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR2017
        '
        Me.tbR2017.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2017.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2017.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2017.Location = New System.Drawing.Point(84, 164)
        Me.tbR2017.MaxLength = 1
        Me.tbR2017.Name = "tbR2017"
        Me.tbR2017.Size = New System.Drawing.Size(24, 23)
        Me.tbR2017.TabIndex = 38
        Me.tbR2017.Text = "D"
        Me.tbR2017.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR2016
        '
        Me.tbR2016.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2016.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2016.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2016.Location = New System.Drawing.Point(52, 164)
        Me.tbR2016.MaxLength = 1
        Me.tbR2016.Name = "tbR2016"
        Me.tbR2016.Size = New System.Drawing.Size(24, 23)
        Me.tbR2016.TabIndex = 37
        Me.tbR2016.Text = "D"
        Me.tbR2016.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR2015
        '
        Me.tbR2015.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2015.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2015.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2015.Location = New System.Drawing.Point(20, 164)
        Me.tbR2015.MaxLength = 1
        Me.tbR2015.Name = "tbR2015"
        Me.tbR2015.Size = New System.Drawing.Size(24, 23)
        Me.tbR2015.TabIndex = 36
        Me.tbR2015.Text = "D"
        Me.tbR2015.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR2014
        '
        Me.tbR2014.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2014.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2014.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2014.Location = New System.Drawing.Point(180, 134)
        Me.tbR2014.MaxLength = 1
        Me.tbR2014.Name = "tbR2014"
        Me.tbR2014.Size = New System.Drawing.Size(24, 23)
        Me.tbR2014.TabIndex = 35
        Me.tbR2014.Text = "D"
        Me.tbR2014.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR2013
        '
        Me.tbR2013.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2013.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2013.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2013.Location = New System.Drawing.Point(148, 134)
        Me.tbR2013.MaxLength = 1
        Me.tbR2013.Name = "tbR2013"
        Me.tbR2013.Size = New System.Drawing.Size(24, 23)
        Me.tbR2013.TabIndex = 34
        Me.tbR2013.Text = "D"
        Me.tbR2013.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR2012
        '
        Me.tbR2012.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2012.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2012.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2012.Location = New System.Drawing.Point(116, 134)
        Me.tbR2012.MaxLength = 1
        Me.tbR2012.Name = "tbR2012"
        Me.tbR2012.Size = New System.Drawing.Size(24, 23)
        Me.tbR2012.TabIndex = 33
        Me.tbR2012.Text = "D"
        Me.tbR2012.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR2011
        '
        Me.tbR2011.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2011.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2011.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2011.Location = New System.Drawing.Point(84, 134)
        Me.tbR2011.MaxLength = 1
        Me.tbR2011.Name = "tbR2011"
        Me.tbR2011.Size = New System.Drawing.Size(24, 23)
        Me.tbR2011.TabIndex = 32
        Me.tbR2011.Text = "D"
        Me.tbR2011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR2010
        '
        Me.tbR2010.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR2010.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR2010.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR2010.Location = New System.Drawing.Point(52, 134)
        Me.tbR2010.MaxLength = 1
        Me.tbR2010.Name = "tbR2010"
        Me.tbR2010.Size = New System.Drawing.Size(24, 23)
        Me.tbR2010.TabIndex = 31
        Me.tbR2010.Text = "D"
        Me.tbR2010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR209
        '
        Me.tbR209.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR209.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR209.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR209.Location = New System.Drawing.Point(20, 134)
        Me.tbR209.MaxLength = 1
        Me.tbR209.Name = "tbR209"
        Me.tbR209.Size = New System.Drawing.Size(24, 23)
        Me.tbR209.TabIndex = 30
        Me.tbR209.Text = "D"
        Me.tbR209.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR208
        '
        Me.tbR208.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR208.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR208.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR208.Location = New System.Drawing.Point(180, 104)
        Me.tbR208.MaxLength = 1
        Me.tbR208.Name = "tbR208"
        Me.tbR208.Size = New System.Drawing.Size(24, 23)
        Me.tbR208.TabIndex = 29
        Me.tbR208.Text = "D"
        Me.tbR208.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR207
        '
        Me.tbR207.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR207.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR207.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR207.Location = New System.Drawing.Point(148, 104)
        Me.tbR207.MaxLength = 1
        Me.tbR207.Name = "tbR207"
        Me.tbR207.Size = New System.Drawing.Size(24, 23)
        Me.tbR207.TabIndex = 28
        Me.tbR207.Text = "D"
        Me.tbR207.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR206
        '
        Me.tbR206.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR206.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR206.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR206.Location = New System.Drawing.Point(116, 104)
        Me.tbR206.MaxLength = 1
        Me.tbR206.Name = "tbR206"
        Me.tbR206.Size = New System.Drawing.Size(24, 23)
        Me.tbR206.TabIndex = 27
        Me.tbR206.Text = "D"
        Me.tbR206.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR205
        '
        Me.tbR205.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR205.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR205.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR205.Location = New System.Drawing.Point(84, 104)
        Me.tbR205.MaxLength = 1
        Me.tbR205.Name = "tbR205"
        Me.tbR205.Size = New System.Drawing.Size(24, 23)
        Me.tbR205.TabIndex = 26
        Me.tbR205.Text = "D"
        Me.tbR205.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR204
        '
        Me.tbR204.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR204.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR204.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR204.Location = New System.Drawing.Point(52, 104)
        Me.tbR204.MaxLength = 1
        Me.tbR204.Name = "tbR204"
        Me.tbR204.Size = New System.Drawing.Size(24, 23)
        Me.tbR204.TabIndex = 25
        Me.tbR204.Text = "D"
        Me.tbR204.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR203
        '
        Me.tbR203.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR203.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR203.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR203.Location = New System.Drawing.Point(20, 104)
        Me.tbR203.MaxLength = 1
        Me.tbR203.Name = "tbR203"
        Me.tbR203.Size = New System.Drawing.Size(24, 23)
        Me.tbR203.TabIndex = 24
        Me.tbR203.Text = "D"
        Me.tbR203.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR202
        '
        Me.tbR202.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR202.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR202.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR202.Location = New System.Drawing.Point(180, 74)
        Me.tbR202.MaxLength = 1
        Me.tbR202.Name = "tbR202"
        Me.tbR202.Size = New System.Drawing.Size(24, 23)
        Me.tbR202.TabIndex = 23
        Me.tbR202.Text = "D"
        Me.tbR202.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR201
        '
        Me.tbR201.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR201.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR201.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbR201.Location = New System.Drawing.Point(148, 74)
        Me.tbR201.MaxLength = 1
        Me.tbR201.Name = "tbR201"
        Me.tbR201.Size = New System.Drawing.Size(24, 23)
        Me.tbR201.TabIndex = 22
        Me.tbR201.Text = "D"
        Me.tbR201.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR1010
        '
        Me.tbR1010.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR1010.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR1010.Location = New System.Drawing.Point(116, 74)
        Me.tbR1010.MaxLength = 1
        Me.tbR1010.Name = "tbR1010"
        Me.tbR1010.Size = New System.Drawing.Size(24, 23)
        Me.tbR1010.TabIndex = 21
        Me.tbR1010.Text = "C"
        Me.tbR1010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR109
        '
        Me.tbR109.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR109.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR109.Location = New System.Drawing.Point(84, 74)
        Me.tbR109.MaxLength = 1
        Me.tbR109.Name = "tbR109"
        Me.tbR109.Size = New System.Drawing.Size(24, 23)
        Me.tbR109.TabIndex = 20
        Me.tbR109.Text = "C"
        Me.tbR109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR108
        '
        Me.tbR108.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR108.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR108.Location = New System.Drawing.Point(52, 74)
        Me.tbR108.MaxLength = 1
        Me.tbR108.Name = "tbR108"
        Me.tbR108.Size = New System.Drawing.Size(24, 23)
        Me.tbR108.TabIndex = 19
        Me.tbR108.Text = "C"
        Me.tbR108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR107
        '
        Me.tbR107.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR107.Location = New System.Drawing.Point(20, 74)
        Me.tbR107.MaxLength = 1
        Me.tbR107.Name = "tbR107"
        Me.tbR107.Size = New System.Drawing.Size(24, 23)
        Me.tbR107.TabIndex = 18
        Me.tbR107.Text = "C"
        Me.tbR107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR106
        '
        Me.tbR106.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR106.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR106.Location = New System.Drawing.Point(180, 43)
        Me.tbR106.MaxLength = 1
        Me.tbR106.Name = "tbR106"
        Me.tbR106.Size = New System.Drawing.Size(24, 23)
        Me.tbR106.TabIndex = 17
        Me.tbR106.Text = "C"
        Me.tbR106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR105
        '
        Me.tbR105.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR105.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR105.Location = New System.Drawing.Point(148, 43)
        Me.tbR105.MaxLength = 1
        Me.tbR105.Name = "tbR105"
        Me.tbR105.Size = New System.Drawing.Size(24, 23)
        Me.tbR105.TabIndex = 16
        Me.tbR105.Text = "C"
        Me.tbR105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR104
        '
        Me.tbR104.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR104.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR104.Location = New System.Drawing.Point(116, 43)
        Me.tbR104.MaxLength = 1
        Me.tbR104.Name = "tbR104"
        Me.tbR104.Size = New System.Drawing.Size(24, 23)
        Me.tbR104.TabIndex = 15
        Me.tbR104.Text = "C"
        Me.tbR104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR103
        '
        Me.tbR103.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR103.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR103.Location = New System.Drawing.Point(84, 43)
        Me.tbR103.MaxLength = 1
        Me.tbR103.Name = "tbR103"
        Me.tbR103.Size = New System.Drawing.Size(24, 23)
        Me.tbR103.TabIndex = 14
        Me.tbR103.Text = "C"
        Me.tbR103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR102
        '
        Me.tbR102.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR102.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR102.Location = New System.Drawing.Point(52, 43)
        Me.tbR102.MaxLength = 1
        Me.tbR102.Name = "tbR102"
        Me.tbR102.Size = New System.Drawing.Size(24, 23)
        Me.tbR102.TabIndex = 13
        Me.tbR102.Text = "C"
        Me.tbR102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbR101
        '
        Me.tbR101.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.tbR101.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbR101.Location = New System.Drawing.Point(20, 43)
        Me.tbR101.MaxLength = 1
        Me.tbR101.Name = "tbR101"
        Me.tbR101.Size = New System.Drawing.Size(24, 23)
        Me.tbR101.TabIndex = 12
        Me.tbR101.Text = "C"
        Me.tbR101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbRightLauncher
        '
        Me.pbRightLauncher.BackgroundImage = CType(resources.GetObject("pbRightLauncher.BackgroundImage"), System.Drawing.Image)
        Me.pbRightLauncher.Location = New System.Drawing.Point(8, 16)
        Me.pbRightLauncher.Name = "pbRightLauncher"
        Me.pbRightLauncher.Size = New System.Drawing.Size(208, 200)
        Me.pbRightLauncher.TabIndex = 1
        Me.pbRightLauncher.TabStop = False
        '
        'lblDirections
        '
        Me.lblDirections.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDirections.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirections.Location = New System.Drawing.Point(236, 160)
        Me.lblDirections.Name = "lblDirections"
        Me.lblDirections.Size = New System.Drawing.Size(162, 144)
        Me.lblDirections.TabIndex = 5
        Me.lblDirections.Text = "Select your expendables.   ""C"" for chaff, ""B"" for bright flares, and ""D"" for di" & _
            "m flares.  Boxes with black lettering are the Left-10 and Right-10 sections.  Box" & _
            "es with red lettering are the Left-20 and Right-20 sections."
        '
        'frmLoadout
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(410, 473)
        Me.Controls.Add(Me.lblDirections)
        Me.Controls.Add(Me.gbRightLauncher)
        Me.Controls.Add(Me.gbLeftLauncher)
        Me.Controls.Add(Me.btnOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLoadout"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Loadout"
        Me.TopMost = True
        Me.gbLeftLauncher.ResumeLayout(False)
        Me.gbRightLauncher.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
