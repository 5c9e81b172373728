Partial Class JeopardyEdit
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTabsCat05To07()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JeopardyEdit))
        '
        'txtA01Cat05
        '
        Me.txtA01Cat05.Name = "txtA01Cat05"
        Me.txtA01Cat05.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA01Cat05.Size = New System.Drawing.Size(520, 45)
        Me.txtA01Cat05.TabIndex = 18
        Me.txtA01Cat05.Text = ""
        '
        'txtQ01Cat05
        '
        Me.txtQ01Cat05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ01Cat05.Location = New System.Drawing.Point(200, 48)
        Me.txtQ01Cat05.Multiline = True
        Me.txtQ01Cat05.Name = "txtQ01Cat05"
        Me.txtQ01Cat05.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ01Cat05.Size = New System.Drawing.Size(520, 45)
        Me.txtQ01Cat05.TabIndex = 17
        Me.txtQ01Cat05.Text = ""
        '
        'lblA01Cat05
        '
        Me.lblA01Cat05.Location = New System.Drawing.Point(160, 96)
        Me.lblA01Cat05.Name = "lblA01Cat05"
        Me.lblA01Cat05.Size = New System.Drawing.Size(41, 16)
        Me.lblA01Cat05.TabIndex = 16
        Me.lblA01Cat05.Text = "Ans:"
        '
        'lblQ01Cat05
        '
        Me.lblQ01Cat05.Location = New System.Drawing.Point(144, 56)
        Me.lblQ01Cat05.Name = "lblQ01Cat05"
        Me.lblQ01Cat05.Size = New System.Drawing.Size(52, 14)
        Me.lblQ01Cat05.TabIndex = 15
        Me.lblQ01Cat05.Text = "Quest.:"
        '
        'dec01Cat05
        '
        Me.dec01Cat05.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec01Cat05.Location = New System.Drawing.Point(16, 48)
        Me.dec01Cat05.Name = "dec01Cat05"
        Me.dec01Cat05.Size = New System.Drawing.Size(120, 81)
        Me.dec01Cat05.TabIndex = 14
        Me.dec01Cat05.TabStop = False
        Me.dec01Cat05.Text = "100"
        Me.dec01Cat05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTitleCat05
        '
        Me.txtTitleCat05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTitleCat05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitleCat05.Location = New System.Drawing.Point(200, 13)
        Me.txtTitleCat05.Name = "txtTitleCat05"
        Me.txtTitleCat05.Size = New System.Drawing.Size(511, 26)
        Me.txtTitleCat05.TabIndex = 13
        Me.txtTitleCat05.Text = ""
        '
        'lblTitleCat05
        '
        Me.lblTitleCat05.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCat05.Location = New System.Drawing.Point(67, 15)
        Me.lblTitleCat05.Name = "lblTitleCat05"
        Me.lblTitleCat05.Size = New System.Drawing.Size(128, 23)
        Me.lblTitleCat05.TabIndex = 12
        Me.lblTitleCat05.Text = "Catagory Title:"
        '
        'tabCat06
        '
        Me.tabCat06.Controls.Add(Me.cmdPicA5C6)
        Me.tabCat06.Controls.Add(Me.cmdPicQ5C6)
        Me.tabCat06.Controls.Add(Me.cmdPicA4C6)
        Me.tabCat06.Controls.Add(Me.cmdPicQ4C6)
        Me.tabCat06.Controls.Add(Me.cmdPicA3C6)
        Me.tabCat06.Controls.Add(Me.cmdPicQ3C6)
        Me.tabCat06.Controls.Add(Me.cmdPicA2C6)
        Me.tabCat06.Controls.Add(Me.cmdPicQ2C6)
        Me.tabCat06.Controls.Add(Me.cmdPicA1C6)
        Me.tabCat06.Controls.Add(Me.cmdPicQ1C6)
        Me.tabCat06.Controls.Add(Me.chkC6Dbl5)
        Me.tabCat06.Controls.Add(Me.oleA05Cat06)
        Me.tabCat06.Controls.Add(Me.oleQ05Cat06)
        Me.tabCat06.Controls.Add(Me.txtA05Cat06)
        Me.tabCat06.Controls.Add(Me.txtQ05Cat06)
        Me.tabCat06.Controls.Add(Me.lblA05Cat06)
        Me.tabCat06.Controls.Add(Me.lblQ05Cat06)
        Me.tabCat06.Controls.Add(Me.dec05Cat06)
        Me.tabCat06.Controls.Add(Me.chkC6Dbl4)
        Me.tabCat06.Controls.Add(Me.oleA04Cat06)
        Me.tabCat06.Controls.Add(Me.oleQ04Cat06)
        Me.tabCat06.Controls.Add(Me.txtA04Cat06)
        Me.tabCat06.Controls.Add(Me.txtQ04Cat06)
        Me.tabCat06.Controls.Add(Me.lblA04Cat06)
        Me.tabCat06.Controls.Add(Me.lblQ04Cat06)
        Me.tabCat06.Controls.Add(Me.dec04Cat06)
        Me.tabCat06.Controls.Add(Me.chkC6Dbl3)
        Me.tabCat06.Controls.Add(Me.oleA03Cat06)
        Me.tabCat06.Controls.Add(Me.oleQ03Cat06)
        Me.tabCat06.Controls.Add(Me.txtA03Cat06)
        Me.tabCat06.Controls.Add(Me.txtQ03Cat06)
        Me.tabCat06.Controls.Add(Me.lblA03Cat06)
        Me.tabCat06.Controls.Add(Me.lblQ03Cat06)
        Me.tabCat06.Controls.Add(Me.dec03Cat06)
        Me.tabCat06.Controls.Add(Me.chkC6Dbl2)
        Me.tabCat06.Controls.Add(Me.oleA02Cat06)
        Me.tabCat06.Controls.Add(Me.oleQ02Cat06)
        Me.tabCat06.Controls.Add(Me.txtA02Cat06)
        Me.tabCat06.Controls.Add(Me.txtQ02Cat06)
        Me.tabCat06.Controls.Add(Me.lblA02Cat06)
        Me.tabCat06.Controls.Add(Me.lblQ02Cat06)
        Me.tabCat06.Controls.Add(Me.dec02Cat06)
        Me.tabCat06.Controls.Add(Me.chkC6Dbl1)
        Me.tabCat06.Controls.Add(Me.oleA01Cat06)
        Me.tabCat06.Controls.Add(Me.oleQ01Cat06)
        Me.tabCat06.Controls.Add(Me.txtA01Cat06)
        Me.tabCat06.Controls.Add(Me.txtQ01Cat06)
        Me.tabCat06.Controls.Add(Me.lblA01Cat06)
        Me.tabCat06.Controls.Add(Me.lblQ01Cat06)
        Me.tabCat06.Controls.Add(Me.dec01Cat06)
        Me.tabCat06.Controls.Add(Me.txtTitleCat06)
        Me.tabCat06.Controls.Add(Me.lblTitleCat06)
        Me.tabCat06.Location = New System.Drawing.Point(4, 25)
        Me.tabCat06.Name = "tabCat06"
        Me.tabCat06.Size = New System.Drawing.Size(808, 583)
        Me.tabCat06.TabIndex = 5
        Me.tabCat06.Text = "Catagory 06"
        '
        'cmdPicA5C6
        '
        Me.cmdPicA5C6.Image = CType(resources.GetObject("cmdPicA5C6.Image"), System.Drawing.Image)
        Me.cmdPicA5C6.Location = New System.Drawing.Point(724, 512)
        Me.cmdPicA5C6.Name = "cmdPicA5C6"
        Me.cmdPicA5C6.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA5C6.TabIndex = 67
        '
        'cmdPicQ5C6
        '
        Me.cmdPicQ5C6.Image = CType(resources.GetObject("cmdPicQ5C6.Image"), System.Drawing.Image)
        Me.cmdPicQ5C6.Location = New System.Drawing.Point(724, 464)
        Me.cmdPicQ5C6.Name = "cmdPicQ5C6"
        Me.cmdPicQ5C6.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ5C6.TabIndex = 66
        '
        'cmdPicA4C6
        '
        Me.cmdPicA4C6.Image = CType(resources.GetObject("cmdPicA4C6.Image"), System.Drawing.Image)
        Me.cmdPicA4C6.Location = New System.Drawing.Point(724, 408)
        Me.cmdPicA4C6.Name = "cmdPicA4C6"
        Me.cmdPicA4C6.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA4C6.TabIndex = 65
        '
        'cmdPicQ4C6
        '
        Me.cmdPicQ4C6.Image = CType(resources.GetObject("cmdPicQ4C6.Image"), System.Drawing.Image)
        Me.cmdPicQ4C6.Location = New System.Drawing.Point(724, 360)
        Me.cmdPicQ4C6.Name = "cmdPicQ4C6"
        Me.cmdPicQ4C6.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ4C6.TabIndex = 64
        '
        'cmdPicA3C6
        '
        Me.cmdPicA3C6.Image = CType(resources.GetObject("cmdPicA3C6.Image"), System.Drawing.Image)
        Me.cmdPicA3C6.Location = New System.Drawing.Point(724, 304)
        Me.cmdPicA3C6.Name = "cmdPicA3C6"
        Me.cmdPicA3C6.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA3C6.TabIndex = 63
        '
        'cmdPicQ3C6
        '
        Me.cmdPicQ3C6.Image = CType(resources.GetObject("cmdPicQ3C6.Image"), System.Drawing.Image)
        Me.cmdPicQ3C6.Location = New System.Drawing.Point(724, 256)
        Me.cmdPicQ3C6.Name = "cmdPicQ3C6"
        Me.cmdPicQ3C6.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ3C6.TabIndex = 62
        '
        'cmdPicA2C6
        '
        Me.cmdPicA2C6.Image = CType(resources.GetObject("cmdPicA2C6.Image"), System.Drawing.Image)
        Me.cmdPicA2C6.Location = New System.Drawing.Point(724, 200)
        Me.cmdPicA2C6.Name = "cmdPicA2C6"
        Me.cmdPicA2C6.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA2C6.TabIndex = 61
        '
        'cmdPicQ2C6
        '
        Me.cmdPicQ2C6.Image = CType(resources.GetObject("cmdPicQ2C6.Image"), System.Drawing.Image)
        Me.cmdPicQ2C6.Location = New System.Drawing.Point(724, 152)
        Me.cmdPicQ2C6.Name = "cmdPicQ2C6"
        Me.cmdPicQ2C6.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ2C6.TabIndex = 60
        '
        'cmdPicA1C6
        '
        Me.cmdPicA1C6.Image = CType(resources.GetObject("cmdPicA1C6.Image"), System.Drawing.Image)
        Me.cmdPicA1C6.Location = New System.Drawing.Point(724, 96)
        Me.cmdPicA1C6.Name = "cmdPicA1C6"
        Me.cmdPicA1C6.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA1C6.TabIndex = 59
        '
        'cmdPicQ1C6
        '
        Me.cmdPicQ1C6.Image = CType(resources.GetObject("cmdPicQ1C6.Image"), System.Drawing.Image)
        Me.cmdPicQ1C6.Location = New System.Drawing.Point(724, 48)
        Me.cmdPicQ1C6.Name = "cmdPicQ1C6"
        Me.cmdPicQ1C6.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ1C6.TabIndex = 58
        '
        'chkC6Dbl5
        '
        Me.chkC6Dbl5.Location = New System.Drawing.Point(144, 536)
        Me.chkC6Dbl5.Name = "chkC6Dbl5"
        Me.chkC6Dbl5.Size = New System.Drawing.Size(48, 17)
        Me.chkC6Dbl5.TabIndex = 53
        Me.chkC6Dbl5.TabStop = False
        Me.chkC6Dbl5.Text = "Dbl"
        '
        'oleA05Cat06
        '
        Me.oleA05Cat06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA05Cat06.ContextMenu = Me.mnuPicture
        Me.oleA05Cat06.Location = New System.Drawing.Point(752, 512)
        Me.oleA05Cat06.Name = "oleA05Cat06"
        Me.oleA05Cat06.Size = New System.Drawing.Size(48, 48)
        Me.oleA05Cat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA05Cat06.TabIndex = 52
        Me.oleA05Cat06.TabStop = False
        '
        'oleQ05Cat06
        '
        Me.oleQ05Cat06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ05Cat06.ContextMenu = Me.mnuPicture
        Me.oleQ05Cat06.Location = New System.Drawing.Point(752, 464)
        Me.oleQ05Cat06.Name = "oleQ05Cat06"
        Me.oleQ05Cat06.Size = New System.Drawing.Size(48, 48)
        Me.oleQ05Cat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ05Cat06.TabIndex = 51
        Me.oleQ05Cat06.TabStop = False
        '
        'txtA05Cat06
        '
        Me.txtA05Cat06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA05Cat06.Location = New System.Drawing.Point(200, 512)
        Me.txtA05Cat06.Multiline = True
        Me.txtA05Cat06.Name = "txtA05Cat06"
        Me.txtA05Cat06.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA05Cat06.Size = New System.Drawing.Size(520, 45)
        Me.txtA05Cat06.TabIndex = 50
        Me.txtA05Cat06.Text = ""
        '
        'txtQ05Cat06
        '
        Me.txtQ05Cat06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ05Cat06.Location = New System.Drawing.Point(200, 464)
        Me.txtQ05Cat06.Multiline = True
        Me.txtQ05Cat06.Name = "txtQ05Cat06"
        Me.txtQ05Cat06.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ05Cat06.Size = New System.Drawing.Size(520, 45)
        Me.txtQ05Cat06.TabIndex = 49
        Me.txtQ05Cat06.Text = ""
        '
        'lblA05Cat06
        '
        Me.lblA05Cat06.Location = New System.Drawing.Point(160, 512)
        Me.lblA05Cat06.Name = "lblA05Cat06"
        Me.lblA05Cat06.Size = New System.Drawing.Size(41, 16)
        Me.lblA05Cat06.TabIndex = 48
        Me.lblA05Cat06.Text = "Ans:"
        '
        'lblQ05Cat06
        '
        Me.lblQ05Cat06.Location = New System.Drawing.Point(144, 472)
        Me.lblQ05Cat06.Name = "lblQ05Cat06"
        Me.lblQ05Cat06.Size = New System.Drawing.Size(52, 14)
        Me.lblQ05Cat06.TabIndex = 47
        Me.lblQ05Cat06.Text = "Quest.:"
        '
        'dec05Cat06
        '
        Me.dec05Cat06.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec05Cat06.Location = New System.Drawing.Point(16, 464)
        Me.dec05Cat06.Name = "dec05Cat06"
        Me.dec05Cat06.Size = New System.Drawing.Size(120, 81)
        Me.dec05Cat06.TabIndex = 46
        Me.dec05Cat06.TabStop = False
        Me.dec05Cat06.Text = "500"
        Me.dec05Cat06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC6Dbl4
        '
        Me.chkC6Dbl4.Location = New System.Drawing.Point(144, 432)
        Me.chkC6Dbl4.Name = "chkC6Dbl4"
        Me.chkC6Dbl4.Size = New System.Drawing.Size(48, 17)
        Me.chkC6Dbl4.TabIndex = 45
        Me.chkC6Dbl4.TabStop = False
        Me.chkC6Dbl4.Text = "Dbl"
        '
        'oleA04Cat06
        '
        Me.oleA04Cat06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA04Cat06.ContextMenu = Me.mnuPicture
        Me.oleA04Cat06.Location = New System.Drawing.Point(752, 408)
        Me.oleA04Cat06.Name = "oleA04Cat06"
        Me.oleA04Cat06.Size = New System.Drawing.Size(48, 48)
        Me.oleA04Cat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA04Cat06.TabIndex = 44
        Me.oleA04Cat06.TabStop = False
        '
        'oleQ04Cat06
        '
        Me.oleQ04Cat06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ04Cat06.ContextMenu = Me.mnuPicture
        Me.oleQ04Cat06.Location = New System.Drawing.Point(752, 360)
        Me.oleQ04Cat06.Name = "oleQ04Cat06"
        Me.oleQ04Cat06.Size = New System.Drawing.Size(48, 48)
        Me.oleQ04Cat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ04Cat06.TabIndex = 43
        Me.oleQ04Cat06.TabStop = False
        '
        'txtA04Cat06
        '
        Me.txtA04Cat06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA04Cat06.Location = New System.Drawing.Point(200, 408)
        Me.txtA04Cat06.Multiline = True
        Me.txtA04Cat06.Name = "txtA04Cat06"
        Me.txtA04Cat06.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA04Cat06.Size = New System.Drawing.Size(520, 45)
        Me.txtA04Cat06.TabIndex = 42
        Me.txtA04Cat06.Text = ""
        '
        'txtQ04Cat06
        '
        Me.txtQ04Cat06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ04Cat06.Location = New System.Drawing.Point(200, 360)
        Me.txtQ04Cat06.Multiline = True
        Me.txtQ04Cat06.Name = "txtQ04Cat06"
        Me.txtQ04Cat06.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ04Cat06.Size = New System.Drawing.Size(520, 45)
        Me.txtQ04Cat06.TabIndex = 41
        Me.txtQ04Cat06.Text = ""
        '
        'lblA04Cat06
        '
        Me.lblA04Cat06.Location = New System.Drawing.Point(160, 408)
        Me.lblA04Cat06.Name = "lblA04Cat06"
        Me.lblA04Cat06.Size = New System.Drawing.Size(41, 16)
        Me.lblA04Cat06.TabIndex = 40
        Me.lblA04Cat06.Text = "Ans:"
        '
        'lblQ04Cat06
        '
        Me.lblQ04Cat06.Location = New System.Drawing.Point(144, 368)
        Me.lblQ04Cat06.Name = "lblQ04Cat06"
        Me.lblQ04Cat06.Size = New System.Drawing.Size(52, 14)
        Me.lblQ04Cat06.TabIndex = 39
        Me.lblQ04Cat06.Text = "Quest.:"
        '
        'dec04Cat06
        '
        Me.dec04Cat06.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec04Cat06.Location = New System.Drawing.Point(16, 360)
        Me.dec04Cat06.Name = "dec04Cat06"
        Me.dec04Cat06.Size = New System.Drawing.Size(120, 81)
        Me.dec04Cat06.TabIndex = 38
        Me.dec04Cat06.TabStop = False
        Me.dec04Cat06.Text = "400"
        Me.dec04Cat06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC6Dbl3
        '
        Me.chkC6Dbl3.Location = New System.Drawing.Point(144, 328)
        Me.chkC6Dbl3.Name = "chkC6Dbl3"
        Me.chkC6Dbl3.Size = New System.Drawing.Size(48, 17)
        Me.chkC6Dbl3.TabIndex = 37
        Me.chkC6Dbl3.TabStop = False
        Me.chkC6Dbl3.Text = "Dbl"
        '
        'oleA03Cat06
        '
        Me.oleA03Cat06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA03Cat06.ContextMenu = Me.mnuPicture
        Me.oleA03Cat06.Location = New System.Drawing.Point(752, 304)
        Me.oleA03Cat06.Name = "oleA03Cat06"
        Me.oleA03Cat06.Size = New System.Drawing.Size(48, 48)
        Me.oleA03Cat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA03Cat06.TabIndex = 36
        Me.oleA03Cat06.TabStop = False
        '
        'oleQ03Cat06
        '
        Me.oleQ03Cat06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ03Cat06.ContextMenu = Me.mnuPicture
        Me.oleQ03Cat06.Location = New System.Drawing.Point(752, 256)
        Me.oleQ03Cat06.Name = "oleQ03Cat06"
        Me.oleQ03Cat06.Size = New System.Drawing.Size(48, 48)
        Me.oleQ03Cat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ03Cat06.TabIndex = 35
        Me.oleQ03Cat06.TabStop = False
        '
        'txtA03Cat06
        '
        Me.txtA03Cat06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA03Cat06.Location = New System.Drawing.Point(200, 304)
        Me.txtA03Cat06.Multiline = True
        Me.txtA03Cat06.Name = "txtA03Cat06"
        Me.txtA03Cat06.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA03Cat06.Size = New System.Drawing.Size(520, 45)
        Me.txtA03Cat06.TabIndex = 34
        Me.txtA03Cat06.Text = ""
        '
        'txtQ03Cat06
        '
        Me.txtQ03Cat06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ03Cat06.Location = New System.Drawing.Point(200, 256)
        Me.txtQ03Cat06.Multiline = True
        Me.txtQ03Cat06.Name = "txtQ03Cat06"
        Me.txtQ03Cat06.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ03Cat06.Size = New System.Drawing.Size(520, 45)
        Me.txtQ03Cat06.TabIndex = 33
        Me.txtQ03Cat06.Text = ""
        '
        'lblA03Cat06
        '
        Me.lblA03Cat06.Location = New System.Drawing.Point(160, 304)
        Me.lblA03Cat06.Name = "lblA03Cat06"
        Me.lblA03Cat06.Size = New System.Drawing.Size(41, 16)
        Me.lblA03Cat06.TabIndex = 32
        Me.lblA03Cat06.Text = "Ans:"
        '
        'lblQ03Cat06
        '
        Me.lblQ03Cat06.Location = New System.Drawing.Point(144, 264)
        Me.lblQ03Cat06.Name = "lblQ03Cat06"
        Me.lblQ03Cat06.Size = New System.Drawing.Size(52, 14)
        Me.lblQ03Cat06.TabIndex = 31
        Me.lblQ03Cat06.Text = "Quest.:"
        '
        'dec03Cat06
        '
        Me.dec03Cat06.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec03Cat06.Location = New System.Drawing.Point(16, 256)
        Me.dec03Cat06.Name = "dec03Cat06"
        Me.dec03Cat06.Size = New System.Drawing.Size(120, 81)
        Me.dec03Cat06.TabIndex = 30
        Me.dec03Cat06.TabStop = False
        Me.dec03Cat06.Text = "300"
        Me.dec03Cat06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC6Dbl2
        '
        Me.chkC6Dbl2.Location = New System.Drawing.Point(144, 224)
        Me.chkC6Dbl2.Name = "chkC6Dbl2"
        Me.chkC6Dbl2.Size = New System.Drawing.Size(48, 17)
        Me.chkC6Dbl2.TabIndex = 29
        Me.chkC6Dbl2.TabStop = False
        Me.chkC6Dbl2.Text = "Dbl"
        '
        'oleA02Cat06
        '
        Me.oleA02Cat06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA02Cat06.ContextMenu = Me.mnuPicture
        Me.oleA02Cat06.Location = New System.Drawing.Point(752, 200)
        Me.oleA02Cat06.Name = "oleA02Cat06"
        Me.oleA02Cat06.Size = New System.Drawing.Size(48, 48)
        Me.oleA02Cat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA02Cat06.TabIndex = 28
        Me.oleA02Cat06.TabStop = False
        '
        'oleQ02Cat06
        '
        Me.oleQ02Cat06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ02Cat06.ContextMenu = Me.mnuPicture
        Me.oleQ02Cat06.Location = New System.Drawing.Point(752, 152)
        Me.oleQ02Cat06.Name = "oleQ02Cat06"
        Me.oleQ02Cat06.Size = New System.Drawing.Size(48, 48)
        Me.oleQ02Cat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ02Cat06.TabIndex = 27
        Me.oleQ02Cat06.TabStop = False
        '
        'txtA02Cat06
        '
        Me.txtA02Cat06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA02Cat06.Location = New System.Drawing.Point(200, 200)
        Me.txtA02Cat06.Multiline = True
        Me.txtA02Cat06.Name = "txtA02Cat06"
        Me.txtA02Cat06.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA02Cat06.Size = New System.Drawing.Size(520, 45)
        Me.txtA02Cat06.TabIndex = 26
        Me.txtA02Cat06.Text = ""
        '
        'txtQ02Cat06
        '
        Me.txtQ02Cat06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ02Cat06.Location = New System.Drawing.Point(200, 152)
        Me.txtQ02Cat06.Multiline = True
        Me.txtQ02Cat06.Name = "txtQ02Cat06"
        Me.txtQ02Cat06.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ02Cat06.Size = New System.Drawing.Size(520, 45)
        Me.txtQ02Cat06.TabIndex = 25
        Me.txtQ02Cat06.Text = ""
        '
        'lblA02Cat06
        '
        Me.lblA02Cat06.Location = New System.Drawing.Point(160, 200)
        Me.lblA02Cat06.Name = "lblA02Cat06"
        Me.lblA02Cat06.Size = New System.Drawing.Size(41, 16)
        Me.lblA02Cat06.TabIndex = 24
        Me.lblA02Cat06.Text = "Ans:"
        '
        'lblQ02Cat06
        '
        Me.lblQ02Cat06.Location = New System.Drawing.Point(144, 160)
        Me.lblQ02Cat06.Name = "lblQ02Cat06"
        Me.lblQ02Cat06.Size = New System.Drawing.Size(52, 14)
        Me.lblQ02Cat06.TabIndex = 23
        Me.lblQ02Cat06.Text = "Quest.:"
        '
        'dec02Cat06
        '
        Me.dec02Cat06.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec02Cat06.Location = New System.Drawing.Point(16, 152)
        Me.dec02Cat06.Name = "dec02Cat06"
        Me.dec02Cat06.Size = New System.Drawing.Size(120, 81)
        Me.dec02Cat06.TabIndex = 22
        Me.dec02Cat06.TabStop = False
        Me.dec02Cat06.Text = "200"
        Me.dec02Cat06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC6Dbl1
        '
        Me.chkC6Dbl1.Location = New System.Drawing.Point(144, 120)
        Me.chkC6Dbl1.Name = "chkC6Dbl1"
        Me.chkC6Dbl1.Size = New System.Drawing.Size(48, 17)
        Me.chkC6Dbl1.TabIndex = 21
        Me.chkC6Dbl1.TabStop = False
        Me.chkC6Dbl1.Text = "Dbl"
        '
        'oleA01Cat06
        '
        Me.oleA01Cat06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA01Cat06.ContextMenu = Me.mnuPicture
        Me.oleA01Cat06.Location = New System.Drawing.Point(752, 96)
        Me.oleA01Cat06.Name = "oleA01Cat06"
        Me.oleA01Cat06.Size = New System.Drawing.Size(48, 48)
        Me.oleA01Cat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA01Cat06.TabIndex = 20
        Me.oleA01Cat06.TabStop = False
        '
        'oleQ01Cat06
        '
        Me.oleQ01Cat06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ01Cat06.ContextMenu = Me.mnuPicture
        Me.oleQ01Cat06.Location = New System.Drawing.Point(752, 48)
        Me.oleQ01Cat06.Name = "oleQ01Cat06"
        Me.oleQ01Cat06.Size = New System.Drawing.Size(48, 48)
        Me.oleQ01Cat06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ01Cat06.TabIndex = 19
        Me.oleQ01Cat06.TabStop = False
        '
        'txtA01Cat06
        '
        Me.txtA01Cat06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA01Cat06.Location = New System.Drawing.Point(200, 96)
        Me.txtA01Cat06.Multiline = True
        Me.txtA01Cat06.Name = "txtA01Cat06"
        Me.txtA01Cat06.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA01Cat06.Size = New System.Drawing.Size(520, 45)
        Me.txtA01Cat06.TabIndex = 18
        Me.txtA01Cat06.Text = ""
        '
        'txtQ01Cat06
        '
        Me.txtQ01Cat06.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ01Cat06.Location = New System.Drawing.Point(200, 48)
        Me.txtQ01Cat06.Multiline = True
        Me.txtQ01Cat06.Name = "txtQ01Cat06"
        Me.txtQ01Cat06.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ01Cat06.Size = New System.Drawing.Size(520, 45)
        Me.txtQ01Cat06.TabIndex = 17
        Me.txtQ01Cat06.Text = ""
        '
        'lblA01Cat06
        '
        Me.lblA01Cat06.Location = New System.Drawing.Point(160, 96)
        Me.lblA01Cat06.Name = "lblA01Cat06"
        Me.lblA01Cat06.Size = New System.Drawing.Size(41, 16)
        Me.lblA01Cat06.TabIndex = 16
        Me.lblA01Cat06.Text = "Ans:"
        '
        'lblQ01Cat06
        '
        Me.lblQ01Cat06.Location = New System.Drawing.Point(144, 56)
        Me.lblQ01Cat06.Name = "lblQ01Cat06"
        Me.lblQ01Cat06.Size = New System.Drawing.Size(52, 14)
        Me.lblQ01Cat06.TabIndex = 15
        Me.lblQ01Cat06.Text = "Quest.:"
        '
        'dec01Cat06
        '
        Me.dec01Cat06.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec01Cat06.Location = New System.Drawing.Point(16, 48)
        Me.dec01Cat06.Name = "dec01Cat06"
        Me.dec01Cat06.Size = New System.Drawing.Size(120, 81)
        Me.dec01Cat06.TabIndex = 14
        Me.dec01Cat06.TabStop = False
        Me.dec01Cat06.Text = "100"
        Me.dec01Cat06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTitleCat06
        '
        Me.txtTitleCat06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTitleCat06.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitleCat06.Location = New System.Drawing.Point(200, 13)
        Me.txtTitleCat06.Name = "txtTitleCat06"
        Me.txtTitleCat06.Size = New System.Drawing.Size(511, 26)
        Me.txtTitleCat06.TabIndex = 13
        Me.txtTitleCat06.Text = ""
        '
        'lblTitleCat06
        '
        Me.lblTitleCat06.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCat06.Location = New System.Drawing.Point(67, 15)
        Me.lblTitleCat06.Name = "lblTitleCat06"
        Me.lblTitleCat06.Size = New System.Drawing.Size(128, 23)
        Me.lblTitleCat06.TabIndex = 12
        Me.lblTitleCat06.Text = "Catagory Title:"
        '
        'tabFinalJeop
        '
        Me.tabFinalJeop.Controls.Add(Me.cmdPicA1C7)
        Me.tabFinalJeop.Controls.Add(Me.cmdPicQ1C7)
        Me.tabFinalJeop.Controls.Add(Me.oleA01Cat07)
        Me.tabFinalJeop.Controls.Add(Me.oleQ01Cat07)
        Me.tabFinalJeop.Controls.Add(Me.txtA01Cat07)
        Me.tabFinalJeop.Controls.Add(Me.txtQ01Cat07)
        Me.tabFinalJeop.Controls.Add(Me.lblA01Cat07)
        Me.tabFinalJeop.Controls.Add(Me.lblQ01Cat07)
        Me.tabFinalJeop.Controls.Add(Me.txtTitleCat07)
        Me.tabFinalJeop.Controls.Add(Me.lblTitleCat07)
        Me.tabFinalJeop.Location = New System.Drawing.Point(4, 25)
        Me.tabFinalJeop.Name = "tabFinalJeop"
        Me.tabFinalJeop.Size = New System.Drawing.Size(808, 583)
        Me.tabFinalJeop.TabIndex = 6
        Me.tabFinalJeop.Text = "Final Jeopardy"
        '
        'cmdPicA1C7
        '
        Me.cmdPicA1C7.Image = CType(resources.GetObject("cmdPicA1C7.Image"), System.Drawing.Image)
        Me.cmdPicA1C7.Location = New System.Drawing.Point(536, 296)
        Me.cmdPicA1C7.Name = "cmdPicA1C7"
        Me.cmdPicA1C7.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA1C7.TabIndex = 61
        '
        'cmdPicQ1C7
        '
        Me.cmdPicQ1C7.Image = CType(resources.GetObject("cmdPicQ1C7.Image"), System.Drawing.Image)
        Me.cmdPicQ1C7.Location = New System.Drawing.Point(536, 56)
        Me.cmdPicQ1C7.Name = "cmdPicQ1C7"
        Me.cmdPicQ1C7.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ1C7.TabIndex = 60
        '
        'oleA01Cat07
        '
        Me.oleA01Cat07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA01Cat07.ContextMenu = Me.mnuPicture
        Me.oleA01Cat07.Location = New System.Drawing.Point(565, 296)
        Me.oleA01Cat07.Name = "oleA01Cat07"
        Me.oleA01Cat07.Size = New System.Drawing.Size(229, 229)
        Me.oleA01Cat07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.oleA01Cat07.TabIndex = 19
        Me.oleA01Cat07.TabStop = False
        '
        'oleQ01Cat07
        '
        Me.oleQ01Cat07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ01Cat07.ContextMenu = Me.mnuPicture
        Me.oleQ01Cat07.Location = New System.Drawing.Point(565, 57)
        Me.oleQ01Cat07.Name = "oleQ01Cat07"
    End Sub

End Class
