Partial Public Class JeopardyEdit
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeTabsCat03To04()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JeopardyEdit))
        '
        'tabCat03
        '
        Me.tabCat03.Controls.Add(Me.txtQ02Cat03)
        Me.tabCat03.Controls.Add(Me.lblA02Cat03)
        Me.tabCat03.Controls.Add(Me.lblQ02Cat03)
        Me.tabCat03.Controls.Add(Me.dec02Cat03)
        Me.tabCat03.Controls.Add(Me.chkC3Dbl1)
        Me.tabCat03.Controls.Add(Me.oleA01Cat03)
        Me.tabCat03.Controls.Add(Me.oleQ01Cat03)
        Me.tabCat03.Controls.Add(Me.txtA01Cat03)
        Me.tabCat03.Controls.Add(Me.txtQ01Cat03)
        Me.tabCat03.Controls.Add(Me.lblA01Cat03)
        Me.tabCat03.Controls.Add(Me.lblQ01Cat03)
        Me.tabCat03.Controls.Add(Me.dec01Cat03)
        Me.tabCat03.Controls.Add(Me.txtTitleCat03)
        Me.tabCat03.Controls.Add(Me.lblTitleCat03)
        Me.tabCat03.Location = New System.Drawing.Point(4, 25)
        Me.tabCat03.Name = "tabCat03"
        Me.tabCat03.Size = New System.Drawing.Size(808, 583)
        Me.tabCat03.TabIndex = 2
        Me.tabCat03.Text = "Catagory 03"
        '
        'cmdPicA5C3
        '
        Me.cmdPicA5C3.Image = CType(resources.GetObject("cmdPicA5C3.Image"), System.Drawing.Image)
        Me.cmdPicA5C3.Location = New System.Drawing.Point(724, 512)
        Me.cmdPicA5C3.Name = "cmdPicA5C3"
        Me.cmdPicA5C3.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA5C3.TabIndex = 67
        '
        'cmdPicQ5C3
        '
        Me.cmdPicQ5C3.Image = CType(resources.GetObject("cmdPicQ5C3.Image"), System.Drawing.Image)
        Me.cmdPicQ5C3.Location = New System.Drawing.Point(724, 464)
        Me.cmdPicQ5C3.Name = "cmdPicQ5C3"
        Me.cmdPicQ5C3.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ5C3.TabIndex = 66
        '
        'cmdPicA4C3
        '
        Me.cmdPicA4C3.Image = CType(resources.GetObject("cmdPicA4C3.Image"), System.Drawing.Image)
        Me.cmdPicA4C3.Location = New System.Drawing.Point(724, 408)
        Me.cmdPicA4C3.Name = "cmdPicA4C3"
        Me.cmdPicA4C3.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA4C3.TabIndex = 65
        '
        'cmdPicQ4C3
        '
        Me.cmdPicQ4C3.Image = CType(resources.GetObject("cmdPicQ4C3.Image"), System.Drawing.Image)
        Me.cmdPicQ4C3.Location = New System.Drawing.Point(724, 360)
        Me.cmdPicQ4C3.Name = "cmdPicQ4C3"
        Me.cmdPicQ4C3.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ4C3.TabIndex = 64
        '
        'cmdPicA3C3
        '
        Me.cmdPicA3C3.Image = CType(resources.GetObject("cmdPicA3C3.Image"), System.Drawing.Image)
        Me.cmdPicA3C3.Location = New System.Drawing.Point(724, 304)
        Me.cmdPicA3C3.Name = "cmdPicA3C3"
        Me.cmdPicA3C3.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA3C3.TabIndex = 63
        '
        'cmdPicQ3C3
        '
        Me.cmdPicQ3C3.Image = CType(resources.GetObject("cmdPicQ3C3.Image"), System.Drawing.Image)
        Me.cmdPicQ3C3.Location = New System.Drawing.Point(724, 256)
        Me.cmdPicQ3C3.Name = "cmdPicQ3C3"
        Me.cmdPicQ3C3.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ3C3.TabIndex = 62
        '
        'cmdPicA2C3
        '
        Me.cmdPicA2C3.Image = CType(resources.GetObject("cmdPicA2C3.Image"), System.Drawing.Image)
        Me.cmdPicA2C3.Location = New System.Drawing.Point(724, 200)
        Me.cmdPicA2C3.Name = "cmdPicA2C3"
        Me.cmdPicA2C3.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA2C3.TabIndex = 61
        '
        'cmdPicQ2C3
        '
        Me.cmdPicQ2C3.Image = CType(resources.GetObject("cmdPicQ2C3.Image"), System.Drawing.Image)
        Me.cmdPicQ2C3.Location = New System.Drawing.Point(724, 152)
        Me.cmdPicQ2C3.Name = "cmdPicQ2C3"
        Me.cmdPicQ2C3.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ2C3.TabIndex = 60
        '
        'cmdPicA1C3
        '
        Me.cmdPicA1C3.Image = CType(resources.GetObject("cmdPicA1C3.Image"), System.Drawing.Image)
        Me.cmdPicA1C3.Location = New System.Drawing.Point(724, 96)
        Me.cmdPicA1C3.Name = "cmdPicA1C3"
        Me.cmdPicA1C3.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA1C3.TabIndex = 59
        '
        'cmdPicQ1C3
        '
        Me.cmdPicQ1C3.Image = CType(resources.GetObject("cmdPicQ1C3.Image"), System.Drawing.Image)
        Me.cmdPicQ1C3.Location = New System.Drawing.Point(724, 48)
        Me.cmdPicQ1C3.Name = "cmdPicQ1C3"
        Me.cmdPicQ1C3.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ1C3.TabIndex = 58
        '
        'chkC3Dbl5
        '
        Me.chkC3Dbl5.Location = New System.Drawing.Point(144, 537)
        Me.chkC3Dbl5.Name = "chkC3Dbl5"
        Me.chkC3Dbl5.Size = New System.Drawing.Size(48, 17)
        Me.chkC3Dbl5.TabIndex = 53
        Me.chkC3Dbl5.TabStop = False
        Me.chkC3Dbl5.Text = "Dbl"
        '
        'oleA05Cat03
        '
        Me.oleA05Cat03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA05Cat03.ContextMenu = Me.mnuPicture
        Me.oleA05Cat03.Location = New System.Drawing.Point(752, 512)
        Me.oleA05Cat03.Name = "oleA05Cat03"
        Me.oleA05Cat03.Size = New System.Drawing.Size(48, 48)
        Me.oleA05Cat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA05Cat03.TabIndex = 52
        Me.oleA05Cat03.TabStop = False
        '
        'oleQ05Cat03
        '
        Me.oleQ05Cat03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ05Cat03.ContextMenu = Me.mnuPicture
        Me.oleQ05Cat03.Location = New System.Drawing.Point(752, 464)
        Me.oleQ05Cat03.Name = "oleQ05Cat03"
        Me.oleQ05Cat03.Size = New System.Drawing.Size(48, 48)
        Me.oleQ05Cat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ05Cat03.TabIndex = 51
        Me.oleQ05Cat03.TabStop = False
        '
        'txtA05Cat03
        '
        Me.txtA05Cat03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA05Cat03.Location = New System.Drawing.Point(200, 512)
        Me.txtA05Cat03.Multiline = True
        Me.txtA05Cat03.Name = "txtA05Cat03"
        Me.txtA05Cat03.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA05Cat03.Size = New System.Drawing.Size(520, 45)
        Me.txtA05Cat03.TabIndex = 50
        Me.txtA05Cat03.Text = ""
        '
        'txtQ05Cat03
        '
        Me.txtQ05Cat03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ05Cat03.Location = New System.Drawing.Point(200, 464)
        Me.txtQ05Cat03.Multiline = True
        Me.txtQ05Cat03.Name = "txtQ05Cat03"
        Me.txtQ05Cat03.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ05Cat03.Size = New System.Drawing.Size(520, 45)
        Me.txtQ05Cat03.TabIndex = 49
        Me.txtQ05Cat03.Text = ""
        '
        'lblA05Cat03
        '
        Me.lblA05Cat03.Location = New System.Drawing.Point(160, 513)
        Me.lblA05Cat03.Name = "lblA05Cat03"
        Me.lblA05Cat03.Size = New System.Drawing.Size(41, 16)
        Me.lblA05Cat03.TabIndex = 48
        Me.lblA05Cat03.Text = "Ans:"
        '
        'lblQ05Cat03
        '
        Me.lblQ05Cat03.Location = New System.Drawing.Point(144, 465)
        Me.lblQ05Cat03.Name = "lblQ05Cat03"
        Me.lblQ05Cat03.Size = New System.Drawing.Size(52, 14)
        Me.lblQ05Cat03.TabIndex = 47
        Me.lblQ05Cat03.Text = "Quest.:"
        '
        'dec05Cat03
        '
        Me.dec05Cat03.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec05Cat03.Location = New System.Drawing.Point(16, 464)
        Me.dec05Cat03.Name = "dec05Cat03"
        Me.dec05Cat03.Size = New System.Drawing.Size(120, 81)
        Me.dec05Cat03.TabIndex = 46
        Me.dec05Cat03.TabStop = False
        Me.dec05Cat03.Text = "500"
        Me.dec05Cat03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC3Dbl4
        '
        Me.chkC3Dbl4.Location = New System.Drawing.Point(144, 433)
        Me.chkC3Dbl4.Name = "chkC3Dbl4"
        Me.chkC3Dbl4.Size = New System.Drawing.Size(48, 17)
        Me.chkC3Dbl4.TabIndex = 45
        Me.chkC3Dbl4.TabStop = False
        Me.chkC3Dbl4.Text = "Dbl"
        '
        'oleA04Cat03
        '
        Me.oleA04Cat03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA04Cat03.ContextMenu = Me.mnuPicture
        Me.oleA04Cat03.Location = New System.Drawing.Point(752, 408)
        Me.oleA04Cat03.Name = "oleA04Cat03"
        Me.oleA04Cat03.Size = New System.Drawing.Size(48, 48)
        Me.oleA04Cat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA04Cat03.TabIndex = 44
        Me.oleA04Cat03.TabStop = False
        '
        'oleQ04Cat03
        '
        Me.oleQ04Cat03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ04Cat03.ContextMenu = Me.mnuPicture
        Me.oleQ04Cat03.Location = New System.Drawing.Point(752, 360)
        Me.oleQ04Cat03.Name = "oleQ04Cat03"
        Me.oleQ04Cat03.Size = New System.Drawing.Size(48, 48)
        Me.oleQ04Cat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ04Cat03.TabIndex = 43
        Me.oleQ04Cat03.TabStop = False
        '
        'txtA04Cat03
        '
        Me.txtA04Cat03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA04Cat03.Location = New System.Drawing.Point(200, 408)
        Me.txtA04Cat03.Multiline = True
        Me.txtA04Cat03.Name = "txtA04Cat03"
        Me.txtA04Cat03.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA04Cat03.Size = New System.Drawing.Size(520, 45)
        Me.txtA04Cat03.TabIndex = 42
        Me.txtA04Cat03.Text = ""
        '
        'txtQ04Cat03
        '
        Me.txtQ04Cat03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ04Cat03.Location = New System.Drawing.Point(200, 360)
        Me.txtQ04Cat03.Multiline = True
        Me.txtQ04Cat03.Name = "txtQ04Cat03"
        Me.txtQ04Cat03.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ04Cat03.Size = New System.Drawing.Size(520, 45)
        Me.txtQ04Cat03.TabIndex = 41
        Me.txtQ04Cat03.Text = ""
        '
        'lblA04Cat03
        '
        Me.lblA04Cat03.Location = New System.Drawing.Point(160, 409)
        Me.lblA04Cat03.Name = "lblA04Cat03"
        Me.lblA04Cat03.Size = New System.Drawing.Size(41, 16)
        Me.lblA04Cat03.TabIndex = 40
        Me.lblA04Cat03.Text = "Ans:"
        '
        'lblQ04Cat03
        '
        Me.lblQ04Cat03.Location = New System.Drawing.Point(144, 368)
        Me.lblQ04Cat03.Name = "lblQ04Cat03"
        Me.lblQ04Cat03.Size = New System.Drawing.Size(52, 14)
        Me.lblQ04Cat03.TabIndex = 39
        Me.lblQ04Cat03.Text = "Quest.:"
        '
        'dec04Cat03
        '
        Me.dec04Cat03.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec04Cat03.Location = New System.Drawing.Point(16, 360)
        Me.dec04Cat03.Name = "dec04Cat03"
        Me.dec04Cat03.Size = New System.Drawing.Size(120, 81)
        Me.dec04Cat03.TabIndex = 38
        Me.dec04Cat03.TabStop = False
        Me.dec04Cat03.Text = "400"
        Me.dec04Cat03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC3Dbl3
        '
        Me.chkC3Dbl3.Location = New System.Drawing.Point(144, 328)
        Me.chkC3Dbl3.Name = "chkC3Dbl3"
        Me.chkC3Dbl3.Size = New System.Drawing.Size(48, 17)
        Me.chkC3Dbl3.TabIndex = 37
        Me.chkC3Dbl3.TabStop = False
        Me.chkC3Dbl3.Text = "Dbl"
        '
        'oleA03Cat03
        '
        Me.oleA03Cat03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA03Cat03.ContextMenu = Me.mnuPicture
        Me.oleA03Cat03.Location = New System.Drawing.Point(752, 304)
        Me.oleA03Cat03.Name = "oleA03Cat03"
        Me.oleA03Cat03.Size = New System.Drawing.Size(48, 48)
        Me.oleA03Cat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA03Cat03.TabIndex = 36
        Me.oleA03Cat03.TabStop = False
        '
        'oleQ03Cat03
        '
        Me.oleQ03Cat03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ03Cat03.ContextMenu = Me.mnuPicture
        Me.oleQ03Cat03.Location = New System.Drawing.Point(752, 256)
        Me.oleQ03Cat03.Name = "oleQ03Cat03"
        Me.oleQ03Cat03.Size = New System.Drawing.Size(48, 48)
        Me.oleQ03Cat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ03Cat03.TabIndex = 35
        Me.oleQ03Cat03.TabStop = False
        '
        'txtA03Cat03
        '
        Me.txtA03Cat03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA03Cat03.Location = New System.Drawing.Point(200, 304)
        Me.txtA03Cat03.Multiline = True
        Me.txtA03Cat03.Name = "txtA03Cat03"
        Me.txtA03Cat03.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA03Cat03.Size = New System.Drawing.Size(520, 45)
        Me.txtA03Cat03.TabIndex = 34
        Me.txtA03Cat03.Text = ""
        '
        'txtQ03Cat03
        '
        Me.txtQ03Cat03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ03Cat03.Location = New System.Drawing.Point(200, 256)
        Me.txtQ03Cat03.Multiline = True
        Me.txtQ03Cat03.Name = "txtQ03Cat03"
        Me.txtQ03Cat03.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ03Cat03.Size = New System.Drawing.Size(520, 45)
        Me.txtQ03Cat03.TabIndex = 33
        Me.txtQ03Cat03.Text = ""
        '
        'lblA03Cat03
        '
        Me.lblA03Cat03.Location = New System.Drawing.Point(160, 304)
        Me.lblA03Cat03.Name = "lblA03Cat03"
        Me.lblA03Cat03.Size = New System.Drawing.Size(41, 16)
        Me.lblA03Cat03.TabIndex = 32
        Me.lblA03Cat03.Text = "Ans:"
        '
        'lblQ03Cat03
        '
        Me.lblQ03Cat03.Location = New System.Drawing.Point(144, 264)
        Me.lblQ03Cat03.Name = "lblQ03Cat03"
        Me.lblQ03Cat03.Size = New System.Drawing.Size(52, 14)
        Me.lblQ03Cat03.TabIndex = 31
        Me.lblQ03Cat03.Text = "Quest.:"
        '
        'dec03Cat03
        '
        Me.dec03Cat03.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec03Cat03.Location = New System.Drawing.Point(16, 256)
        Me.dec03Cat03.Name = "dec03Cat03"
        Me.dec03Cat03.Size = New System.Drawing.Size(120, 81)
        Me.dec03Cat03.TabIndex = 30
        Me.dec03Cat03.TabStop = False
        Me.dec03Cat03.Text = "300"
        Me.dec03Cat03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC3Dbl2
        '
        Me.chkC3Dbl2.Location = New System.Drawing.Point(144, 224)
        Me.chkC3Dbl2.Name = "chkC3Dbl2"
        Me.chkC3Dbl2.Size = New System.Drawing.Size(48, 17)
        Me.chkC3Dbl2.TabIndex = 29
        Me.chkC3Dbl2.TabStop = False
        Me.chkC3Dbl2.Text = "Dbl"
        '
        'oleA02Cat03
        '
        Me.oleA02Cat03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA02Cat03.ContextMenu = Me.mnuPicture
        Me.oleA02Cat03.Location = New System.Drawing.Point(752, 200)
        Me.oleA02Cat03.Name = "oleA02Cat03"
        Me.oleA02Cat03.Size = New System.Drawing.Size(48, 48)
        Me.oleA02Cat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA02Cat03.TabIndex = 28
        Me.oleA02Cat03.TabStop = False
        '
        'oleQ02Cat03
        '
        Me.oleQ02Cat03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ02Cat03.ContextMenu = Me.mnuPicture
        Me.oleQ02Cat03.Location = New System.Drawing.Point(752, 152)
        Me.oleQ02Cat03.Name = "oleQ02Cat03"
        Me.oleQ02Cat03.Size = New System.Drawing.Size(48, 48)
        Me.oleQ02Cat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ02Cat03.TabIndex = 27
        Me.oleQ02Cat03.TabStop = False
        '
        'txtA02Cat03
        '
        Me.txtA02Cat03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA02Cat03.Location = New System.Drawing.Point(200, 200)
        Me.txtA02Cat03.Multiline = True
        Me.txtA02Cat03.Name = "txtA02Cat03"
        Me.txtA02Cat03.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA02Cat03.Size = New System.Drawing.Size(520, 45)
        Me.txtA02Cat03.TabIndex = 26
        Me.txtA02Cat03.Text = ""
        '
        'txtQ02Cat03
        '
        Me.txtQ02Cat03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ02Cat03.Location = New System.Drawing.Point(200, 152)
        Me.txtQ02Cat03.Multiline = True
        Me.txtQ02Cat03.Name = "txtQ02Cat03"
        Me.txtQ02Cat03.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ02Cat03.Size = New System.Drawing.Size(520, 45)
        Me.txtQ02Cat03.TabIndex = 25
        Me.txtQ02Cat03.Text = ""
        '
        'lblA02Cat03
        '
        Me.lblA02Cat03.Location = New System.Drawing.Point(160, 200)
        Me.lblA02Cat03.Name = "lblA02Cat03"
        Me.lblA02Cat03.Size = New System.Drawing.Size(41, 16)
        Me.lblA02Cat03.TabIndex = 24
        Me.lblA02Cat03.Text = "Ans:"
        '
        'lblQ02Cat03
        '
        Me.lblQ02Cat03.Location = New System.Drawing.Point(144, 160)
        Me.lblQ02Cat03.Name = "lblQ02Cat03"
        Me.lblQ02Cat03.Size = New System.Drawing.Size(52, 14)
        Me.lblQ02Cat03.TabIndex = 23
        Me.lblQ02Cat03.Text = "Quest.:"
        '
        'dec02Cat03
        '
        Me.dec02Cat03.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec02Cat03.Location = New System.Drawing.Point(16, 152)
        Me.dec02Cat03.Name = "dec02Cat03"
        Me.dec02Cat03.Size = New System.Drawing.Size(120, 81)
        Me.dec02Cat03.TabIndex = 22
        Me.dec02Cat03.TabStop = False
        Me.dec02Cat03.Text = "200"
        Me.dec02Cat03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC3Dbl1
        '
        Me.chkC3Dbl1.Location = New System.Drawing.Point(144, 120)
        Me.chkC3Dbl1.Name = "chkC3Dbl1"
        Me.chkC3Dbl1.Size = New System.Drawing.Size(48, 17)
        Me.chkC3Dbl1.TabIndex = 21
        Me.chkC3Dbl1.TabStop = False
        Me.chkC3Dbl1.Text = "Dbl"
        '
        'oleA01Cat03
        '
        Me.oleA01Cat03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA01Cat03.ContextMenu = Me.mnuPicture
        Me.oleA01Cat03.Location = New System.Drawing.Point(752, 96)
        Me.oleA01Cat03.Name = "oleA01Cat03"
        Me.oleA01Cat03.Size = New System.Drawing.Size(48, 48)
        Me.oleA01Cat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA01Cat03.TabIndex = 20
        Me.oleA01Cat03.TabStop = False
        '
        'oleQ01Cat03
        '
        Me.oleQ01Cat03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ01Cat03.ContextMenu = Me.mnuPicture
        Me.oleQ01Cat03.Location = New System.Drawing.Point(752, 48)
        Me.oleQ01Cat03.Name = "oleQ01Cat03"
        Me.oleQ01Cat03.Size = New System.Drawing.Size(48, 48)
        Me.oleQ01Cat03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ01Cat03.TabIndex = 19
        Me.oleQ01Cat03.TabStop = False
        '
        'txtA01Cat03
        '
        Me.txtA01Cat03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA01Cat03.Location = New System.Drawing.Point(200, 96)
        Me.txtA01Cat03.Multiline = True
        Me.txtA01Cat03.Name = "txtA01Cat03"
        Me.txtA01Cat03.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA01Cat03.Size = New System.Drawing.Size(520, 45)
        Me.txtA01Cat03.TabIndex = 18
        Me.txtA01Cat03.Text = ""
        '
        'txtQ01Cat03
        '
        Me.txtQ01Cat03.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ01Cat03.Location = New System.Drawing.Point(200, 48)
        Me.txtQ01Cat03.Multiline = True
        Me.txtQ01Cat03.Name = "txtQ01Cat03"
        Me.txtQ01Cat03.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ01Cat03.Size = New System.Drawing.Size(520, 45)
        Me.txtQ01Cat03.TabIndex = 17
        Me.txtQ01Cat03.Text = ""
        '
        'lblA01Cat03
        '
        Me.lblA01Cat03.Location = New System.Drawing.Point(160, 96)
        Me.lblA01Cat03.Name = "lblA01Cat03"
        Me.lblA01Cat03.Size = New System.Drawing.Size(41, 16)
        Me.lblA01Cat03.TabIndex = 16
        Me.lblA01Cat03.Text = "Ans:"
        '
        'lblQ01Cat03
        '
        Me.lblQ01Cat03.Location = New System.Drawing.Point(144, 56)
        Me.lblQ01Cat03.Name = "lblQ01Cat03"
        Me.lblQ01Cat03.Size = New System.Drawing.Size(52, 14)
        Me.lblQ01Cat03.TabIndex = 15
        Me.lblQ01Cat03.Text = "Quest.:"
        '
        'dec01Cat03
        '
        Me.dec01Cat03.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec01Cat03.Location = New System.Drawing.Point(16, 48)
        Me.dec01Cat03.Name = "dec01Cat03"
        Me.dec01Cat03.Size = New System.Drawing.Size(120, 81)
        Me.dec01Cat03.TabIndex = 14
        Me.dec01Cat03.TabStop = False
        Me.dec01Cat03.Text = "100"
        Me.dec01Cat03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTitleCat03
        '
        Me.txtTitleCat03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTitleCat03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitleCat03.Location = New System.Drawing.Point(200, 13)
        Me.txtTitleCat03.Name = "txtTitleCat03"
        Me.txtTitleCat03.Size = New System.Drawing.Size(511, 26)
        Me.txtTitleCat03.TabIndex = 13
        Me.txtTitleCat03.Text = ""
        '
        'lblTitleCat03
        '
        Me.lblTitleCat03.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCat03.Location = New System.Drawing.Point(67, 15)
        Me.lblTitleCat03.Name = "lblTitleCat03"
        Me.lblTitleCat03.Size = New System.Drawing.Size(128, 23)
        Me.lblTitleCat03.TabIndex = 12
        Me.lblTitleCat03.Text = "Catagory Title:"
        '
        'tabCat04
        '
        Me.tabCat04.Controls.Add(Me.cmdPicA5C4)
        Me.tabCat04.Controls.Add(Me.cmdPicQ5C4)
        Me.tabCat04.Controls.Add(Me.cmdPicA4C4)
        Me.tabCat04.Controls.Add(Me.cmdPicQ4C4)
        Me.tabCat04.Controls.Add(Me.cmdPicA3C4)
        Me.tabCat04.Controls.Add(Me.cmdPicQ3C4)
        Me.tabCat04.Controls.Add(Me.cmdPicA2C4)
        Me.tabCat04.Controls.Add(Me.cmdPicQ2C4)
        Me.tabCat04.Controls.Add(Me.cmdPicA1C4)
        Me.tabCat04.Controls.Add(Me.cmdPicQ1C4)
        Me.tabCat04.Controls.Add(Me.chkC4Dbl5)
        Me.tabCat04.Controls.Add(Me.oleA05Cat04)
        Me.tabCat04.Controls.Add(Me.oleQ05Cat04)
        Me.tabCat04.Controls.Add(Me.txtA05Cat04)
        Me.tabCat04.Controls.Add(Me.txtQ05Cat04)
        Me.tabCat04.Controls.Add(Me.lblA05Cat04)
        Me.tabCat04.Controls.Add(Me.lblQ05Cat04)
        Me.tabCat04.Controls.Add(Me.dec05Cat04)
        Me.tabCat04.Controls.Add(Me.chkC4Dbl4)
        Me.tabCat04.Controls.Add(Me.oleA04Cat04)
        Me.tabCat04.Controls.Add(Me.oleQ04Cat04)
        Me.tabCat04.Controls.Add(Me.txtA04Cat04)
        Me.tabCat04.Controls.Add(Me.txtQ04Cat04)
        Me.tabCat04.Controls.Add(Me.lblA04Cat04)
        Me.tabCat04.Controls.Add(Me.lblQ04Cat04)
        Me.tabCat04.Controls.Add(Me.dec04Cat04)
        Me.tabCat04.Controls.Add(Me.chkC4Dbl3)
        Me.tabCat04.Controls.Add(Me.oleA03Cat04)
        Me.tabCat04.Controls.Add(Me.oleQ03Cat04)
        Me.tabCat04.Controls.Add(Me.txtA03Cat04)
        Me.tabCat04.Controls.Add(Me.txtQ03Cat04)
        Me.tabCat04.Controls.Add(Me.lblA03Cat04)
        Me.tabCat04.Controls.Add(Me.lblQ03Cat04)
        Me.tabCat04.Controls.Add(Me.dec03Cat04)
        Me.tabCat04.Controls.Add(Me.chkC4Dbl2)
        Me.tabCat04.Controls.Add(Me.oleA02Cat04)
        Me.tabCat04.Controls.Add(Me.oleQ02Cat04)
        Me.tabCat04.Controls.Add(Me.txtA02Cat04)
        Me.tabCat04.Controls.Add(Me.txtQ02Cat04)
        Me.tabCat04.Controls.Add(Me.lblA02Cat04)
        Me.tabCat04.Controls.Add(Me.lblQ02Cat04)
        Me.tabCat04.Controls.Add(Me.dec02Cat04)
        Me.tabCat04.Controls.Add(Me.chkC4Dbl1)
        Me.tabCat04.Controls.Add(Me.oleA01Cat04)
        Me.tabCat04.Controls.Add(Me.oleQ01Cat04)
        Me.tabCat04.Controls.Add(Me.txtA01Cat04)
        Me.tabCat04.Controls.Add(Me.txtQ01Cat04)
        Me.tabCat04.Controls.Add(Me.lblA01Cat04)
        Me.tabCat04.Controls.Add(Me.lblQ01Cat04)
        Me.tabCat04.Controls.Add(Me.dec01Cat04)
        Me.tabCat04.Controls.Add(Me.txtTitleCat04)
        Me.tabCat04.Controls.Add(Me.lblTitleCat04)
        Me.tabCat04.Location = New System.Drawing.Point(4, 25)
        Me.tabCat04.Name = "tabCat04"
        Me.tabCat04.Size = New System.Drawing.Size(808, 583)
        Me.tabCat04.TabIndex = 3
        Me.tabCat04.Text = "Catagory 04"
        '
        'cmdPicA5C4
        '
        Me.cmdPicA5C4.Image = CType(resources.GetObject("cmdPicA5C4.Image"), System.Drawing.Image)
        Me.cmdPicA5C4.Location = New System.Drawing.Point(724, 512)
        Me.cmdPicA5C4.Name = "cmdPicA5C4"
        Me.cmdPicA5C4.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA5C4.TabIndex = 67
        '
        'cmdPicQ5C4
        '
        Me.cmdPicQ5C4.Image = CType(resources.GetObject("cmdPicQ5C4.Image"), System.Drawing.Image)
        Me.cmdPicQ5C4.Location = New System.Drawing.Point(724, 464)
        Me.cmdPicQ5C4.Name = "cmdPicQ5C4"
        Me.cmdPicQ5C4.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ5C4.TabIndex = 66
        '
        'cmdPicA4C4
        '
        Me.cmdPicA4C4.Image = CType(resources.GetObject("cmdPicA4C4.Image"), System.Drawing.Image)
        Me.cmdPicA4C4.Location = New System.Drawing.Point(724, 408)
        Me.cmdPicA4C4.Name = "cmdPicA4C4"
        Me.cmdPicA4C4.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA4C4.TabIndex = 65
        '
        'cmdPicQ4C4
        '
        Me.cmdPicQ4C4.Image = CType(resources.GetObject("cmdPicQ4C4.Image"), System.Drawing.Image)
        Me.cmdPicQ4C4.Location = New System.Drawing.Point(724, 360)
        Me.cmdPicQ4C4.Name = "cmdPicQ4C4"
        Me.cmdPicQ4C4.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ4C4.TabIndex = 64
        '
        'cmdPicA3C4
        '
        Me.cmdPicA3C4.Image = CType(resources.GetObject("cmdPicA3C4.Image"), System.Drawing.Image)
        Me.cmdPicA3C4.Location = New System.Drawing.Point(724, 304)
        Me.cmdPicA3C4.Name = "cmdPicA3C4"
        Me.cmdPicA3C4.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA3C4.TabIndex = 63
        '
        'cmdPicQ3C4
        '
        Me.cmdPicQ3C4.Image = CType(resources.GetObject("cmdPicQ3C4.Image"), System.Drawing.Image)
        Me.cmdPicQ3C4.Location = New System.Drawing.Point(724, 256)
        Me.cmdPicQ3C4.Name = "cmdPicQ3C4"
        Me.cmdPicQ3C4.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ3C4.TabIndex = 62
        '
        'cmdPicA2C4
        '
        Me.cmdPicA2C4.Image = CType(resources.GetObject("cmdPicA2C4.Image"), System.Drawing.Image)
        Me.cmdPicA2C4.Location = New System.Drawing.Point(724, 200)
        Me.cmdPicA2C4.Name = "cmdPicA2C4"
        Me.cmdPicA2C4.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA2C4.TabIndex = 61
        '
        'cmdPicQ2C4
        '
        Me.cmdPicQ2C4.Image = CType(resources.GetObject("cmdPicQ2C4.Image"), System.Drawing.Image)
        Me.cmdPicQ2C4.Location = New System.Drawing.Point(724, 152)
        Me.cmdPicQ2C4.Name = "cmdPicQ2C4"
        Me.cmdPicQ2C4.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ2C4.TabIndex = 60
        '
        'cmdPicA1C4
        '
        Me.cmdPicA1C4.Image = CType(resources.GetObject("cmdPicA1C4.Image"), System.Drawing.Image)
        Me.cmdPicA1C4.Location = New System.Drawing.Point(724, 96)
        Me.cmdPicA1C4.Name = "cmdPicA1C4"
        Me.cmdPicA1C4.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA1C4.TabIndex = 59
        '
        'cmdPicQ1C4
        '
        Me.cmdPicQ1C4.Image = CType(resources.GetObject("cmdPicQ1C4.Image"), System.Drawing.Image)
        Me.cmdPicQ1C4.Location = New System.Drawing.Point(724, 48)
        Me.cmdPicQ1C4.Name = "cmdPicQ1C4"
        Me.cmdPicQ1C4.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ1C4.TabIndex = 58
        '
        'chkC4Dbl5
        '
        Me.chkC4Dbl5.Location = New System.Drawing.Point(144, 536)
        Me.chkC4Dbl5.Name = "chkC4Dbl5"
        Me.chkC4Dbl5.Size = New System.Drawing.Size(48, 17)
        Me.chkC4Dbl5.TabIndex = 53
        Me.chkC4Dbl5.TabStop = False
        Me.chkC4Dbl5.Text = "Dbl"
        '
        'oleA05Cat04
        '
        Me.oleA05Cat04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA05Cat04.ContextMenu = Me.mnuPicture
        Me.oleA05Cat04.Location = New System.Drawing.Point(752, 512)
        Me.oleA05Cat04.Name = "oleA05Cat04"
        Me.oleA05Cat04.Size = New System.Drawing.Size(48, 48)
        Me.oleA05Cat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA05Cat04.TabIndex = 52
        Me.oleA05Cat04.TabStop = False
        '
        'oleQ05Cat04
        '
        Me.oleQ05Cat04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ05Cat04.ContextMenu = Me.mnuPicture
        Me.oleQ05Cat04.Location = New System.Drawing.Point(752, 464)
        Me.oleQ05Cat04.Name = "oleQ05Cat04"
        Me.oleQ05Cat04.Size = New System.Drawing.Size(48, 48)
        Me.oleQ05Cat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ05Cat04.TabIndex = 51
        Me.oleQ05Cat04.TabStop = False
        '
        'txtA05Cat04
        '
        Me.txtA05Cat04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA05Cat04.Location = New System.Drawing.Point(200, 512)
        Me.txtA05Cat04.Multiline = True
        Me.txtA05Cat04.Name = "txtA05Cat04"
        Me.txtA05Cat04.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA05Cat04.Size = New System.Drawing.Size(520, 45)
        Me.txtA05Cat04.TabIndex = 50
        Me.txtA05Cat04.Text = ""
        '
        'txtQ05Cat04
        '
        Me.txtQ05Cat04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ05Cat04.Location = New System.Drawing.Point(200, 464)
        Me.txtQ05Cat04.Multiline = True
        Me.txtQ05Cat04.Name = "txtQ05Cat04"
        Me.txtQ05Cat04.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ05Cat04.Size = New System.Drawing.Size(520, 45)
        Me.txtQ05Cat04.TabIndex = 49
        Me.txtQ05Cat04.Text = ""
        '
        'lblA05Cat04
        '
        Me.lblA05Cat04.Location = New System.Drawing.Point(160, 512)
        Me.lblA05Cat04.Name = "lblA05Cat04"
        Me.lblA05Cat04.Size = New System.Drawing.Size(41, 16)
        Me.lblA05Cat04.TabIndex = 48
        Me.lblA05Cat04.Text = "Ans:"
        '
        'lblQ05Cat04
        '
        Me.lblQ05Cat04.Location = New System.Drawing.Point(144, 472)
        Me.lblQ05Cat04.Name = "lblQ05Cat04"
        Me.lblQ05Cat04.Size = New System.Drawing.Size(52, 14)
        Me.lblQ05Cat04.TabIndex = 47
        Me.lblQ05Cat04.Text = "Quest.:"
        '
        'dec05Cat04
        '
        Me.dec05Cat04.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec05Cat04.Location = New System.Drawing.Point(16, 464)
        Me.dec05Cat04.Name = "dec05Cat04"
        Me.dec05Cat04.Size = New System.Drawing.Size(120, 81)
        Me.dec05Cat04.TabIndex = 46
        Me.dec05Cat04.TabStop = False
        Me.dec05Cat04.Text = "500"
        Me.dec05Cat04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC4Dbl4
        '
        Me.chkC4Dbl4.Location = New System.Drawing.Point(144, 432)
        Me.chkC4Dbl4.Name = "chkC4Dbl4"
        Me.chkC4Dbl4.Size = New System.Drawing.Size(48, 17)
        Me.chkC4Dbl4.TabIndex = 45
        Me.chkC4Dbl4.TabStop = False
        Me.chkC4Dbl4.Text = "Dbl"
        '
        'oleA04Cat04
        '
        Me.oleA04Cat04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA04Cat04.ContextMenu = Me.mnuPicture
        Me.oleA04Cat04.Location = New System.Drawing.Point(752, 407)
        Me.oleA04Cat04.Name = "oleA04Cat04"
        Me.oleA04Cat04.Size = New System.Drawing.Size(48, 48)
        Me.oleA04Cat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA04Cat04.TabIndex = 44
        Me.oleA04Cat04.TabStop = False
        '
        'oleQ04Cat04
        '
        Me.oleQ04Cat04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ04Cat04.ContextMenu = Me.mnuPicture
        Me.oleQ04Cat04.Location = New System.Drawing.Point(752, 359)
        Me.oleQ04Cat04.Name = "oleQ04Cat04"
        Me.oleQ04Cat04.Size = New System.Drawing.Size(48, 48)
        Me.oleQ04Cat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ04Cat04.TabIndex = 43
        Me.oleQ04Cat04.TabStop = False
        '
        'txtA04Cat04
        '
        Me.txtA04Cat04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA04Cat04.Location = New System.Drawing.Point(200, 408)
        Me.txtA04Cat04.Multiline = True
        Me.txtA04Cat04.Name = "txtA04Cat04"
        Me.txtA04Cat04.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA04Cat04.Size = New System.Drawing.Size(520, 45)
        Me.txtA04Cat04.TabIndex = 42
        Me.txtA04Cat04.Text = ""
    End Sub
End Class
