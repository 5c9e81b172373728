Imports ADODB
Imports Microsoft.VisualBasic.DateAndTime

Partial Public Class JeopardyEdit
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeTabsCat04To05()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JeopardyEdit))
        '
        'txtQ04Cat04
        '
        Me.txtQ04Cat04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ04Cat04.Location = New System.Drawing.Point(200, 360)
        Me.txtQ04Cat04.Multiline = True
        Me.txtQ04Cat04.Name = "txtQ04Cat04"
        Me.txtQ04Cat04.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ04Cat04.Size = New System.Drawing.Size(520, 45)
        Me.txtQ04Cat04.TabIndex = 41
        Me.txtQ04Cat04.Text = ""
        '
        'lblA04Cat04
        '
        Me.lblA04Cat04.Location = New System.Drawing.Point(160, 408)
        Me.lblA04Cat04.Name = "lblA04Cat04"
        Me.lblA04Cat04.Size = New System.Drawing.Size(41, 16)
        Me.lblA04Cat04.TabIndex = 40
        Me.lblA04Cat04.Text = "Ans:"
        '
        'lblQ04Cat04
        '
        Me.lblQ04Cat04.Location = New System.Drawing.Point(144, 368)
        Me.lblQ04Cat04.Name = "lblQ04Cat04"
        Me.lblQ04Cat04.Size = New System.Drawing.Size(52, 14)
        Me.lblQ04Cat04.TabIndex = 39
        Me.lblQ04Cat04.Text = "Quest.:"
        '
        'dec04Cat04
        '
        Me.dec04Cat04.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec04Cat04.Location = New System.Drawing.Point(16, 360)
        Me.dec04Cat04.Name = "dec04Cat04"
        Me.dec04Cat04.Size = New System.Drawing.Size(120, 81)
        Me.dec04Cat04.TabIndex = 38
        Me.dec04Cat04.TabStop = False
        Me.dec04Cat04.Text = "400"
        Me.dec04Cat04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC4Dbl3
        '
        Me.chkC4Dbl3.Location = New System.Drawing.Point(144, 328)
        Me.chkC4Dbl3.Name = "chkC4Dbl3"
        Me.chkC4Dbl3.Size = New System.Drawing.Size(48, 17)
        Me.chkC4Dbl3.TabIndex = 37
        Me.chkC4Dbl3.TabStop = False
        Me.chkC4Dbl3.Text = "Dbl"
        '
        'oleA03Cat04
        '
        Me.oleA03Cat04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA03Cat04.ContextMenu = Me.mnuPicture
        Me.oleA03Cat04.Location = New System.Drawing.Point(752, 304)
        Me.oleA03Cat04.Name = "oleA03Cat04"
        Me.oleA03Cat04.Size = New System.Drawing.Size(48, 48)
        Me.oleA03Cat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA03Cat04.TabIndex = 36
        Me.oleA03Cat04.TabStop = False
        '
        'oleQ03Cat04
        '
        Me.oleQ03Cat04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ03Cat04.ContextMenu = Me.mnuPicture
        Me.oleQ03Cat04.Location = New System.Drawing.Point(752, 256)
        Me.oleQ03Cat04.Name = "oleQ03Cat04"
        Me.oleQ03Cat04.Size = New System.Drawing.Size(48, 48)
        Me.oleQ03Cat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ03Cat04.TabIndex = 35
        Me.oleQ03Cat04.TabStop = False
        '
        'txtA03Cat04
        '
        Me.txtA03Cat04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA03Cat04.Location = New System.Drawing.Point(200, 304)
        Me.txtA03Cat04.Multiline = True
        Me.txtA03Cat04.Name = "txtA03Cat04"
        Me.txtA03Cat04.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA03Cat04.Size = New System.Drawing.Size(520, 45)
        Me.txtA03Cat04.TabIndex = 34
        Me.txtA03Cat04.Text = ""
        '
        'txtQ03Cat04
        '
        Me.txtQ03Cat04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ03Cat04.Location = New System.Drawing.Point(200, 256)
        Me.txtQ03Cat04.Multiline = True
        Me.txtQ03Cat04.Name = "txtQ03Cat04"
        Me.txtQ03Cat04.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ03Cat04.Size = New System.Drawing.Size(520, 45)
        Me.txtQ03Cat04.TabIndex = 33
        Me.txtQ03Cat04.Text = ""
        '
        'lblA03Cat04
        '
        Me.lblA03Cat04.Location = New System.Drawing.Point(160, 304)
        Me.lblA03Cat04.Name = "lblA03Cat04"
        Me.lblA03Cat04.Size = New System.Drawing.Size(41, 16)
        Me.lblA03Cat04.TabIndex = 32
        Me.lblA03Cat04.Text = "Ans:"
        '
        'lblQ03Cat04
        '
        Me.lblQ03Cat04.Location = New System.Drawing.Point(144, 264)
        Me.lblQ03Cat04.Name = "lblQ03Cat04"
        Me.lblQ03Cat04.Size = New System.Drawing.Size(52, 14)
        Me.lblQ03Cat04.TabIndex = 31
        Me.lblQ03Cat04.Text = "Quest.:"
        '
        'dec03Cat04
        '
        Me.dec03Cat04.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec03Cat04.Location = New System.Drawing.Point(16, 256)
        Me.dec03Cat04.Name = "dec03Cat04"
        Me.dec03Cat04.Size = New System.Drawing.Size(120, 81)
        Me.dec03Cat04.TabIndex = 30
        Me.dec03Cat04.TabStop = False
        Me.dec03Cat04.Text = "300"
        Me.dec03Cat04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC4Dbl2
        '
        Me.chkC4Dbl2.Location = New System.Drawing.Point(144, 224)
        Me.chkC4Dbl2.Name = "chkC4Dbl2"
        Me.chkC4Dbl2.Size = New System.Drawing.Size(48, 17)
        Me.chkC4Dbl2.TabIndex = 29
        Me.chkC4Dbl2.TabStop = False
        Me.chkC4Dbl2.Text = "Dbl"
        '
        'oleA02Cat04
        '
        Me.oleA02Cat04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA02Cat04.ContextMenu = Me.mnuPicture
        Me.oleA02Cat04.Location = New System.Drawing.Point(752, 200)
        Me.oleA02Cat04.Name = "oleA02Cat04"
        Me.oleA02Cat04.Size = New System.Drawing.Size(48, 48)
        Me.oleA02Cat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA02Cat04.TabIndex = 28
        Me.oleA02Cat04.TabStop = False
        '
        'oleQ02Cat04
        '
        Me.oleQ02Cat04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ02Cat04.ContextMenu = Me.mnuPicture
        Me.oleQ02Cat04.Location = New System.Drawing.Point(752, 152)
        Me.oleQ02Cat04.Name = "oleQ02Cat04"
        Me.oleQ02Cat04.Size = New System.Drawing.Size(48, 48)
        Me.oleQ02Cat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ02Cat04.TabIndex = 27
        Me.oleQ02Cat04.TabStop = False
        '
        'txtA02Cat04
        '
        Me.txtA02Cat04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA02Cat04.Location = New System.Drawing.Point(200, 200)
        Me.txtA02Cat04.Multiline = True
        Me.txtA02Cat04.Name = "txtA02Cat04"
        Me.txtA02Cat04.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA02Cat04.Size = New System.Drawing.Size(520, 45)
        Me.txtA02Cat04.TabIndex = 26
        Me.txtA02Cat04.Text = ""
        '
        'txtQ02Cat04
        '
        Me.txtQ02Cat04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ02Cat04.Location = New System.Drawing.Point(200, 152)
        Me.txtQ02Cat04.Multiline = True
        Me.txtQ02Cat04.Name = "txtQ02Cat04"
        Me.txtQ02Cat04.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ02Cat04.Size = New System.Drawing.Size(520, 45)
        Me.txtQ02Cat04.TabIndex = 25
        Me.txtQ02Cat04.Text = ""
        '
        'lblA02Cat04
        '
        Me.lblA02Cat04.Location = New System.Drawing.Point(160, 200)
        Me.lblA02Cat04.Name = "lblA02Cat04"
        Me.lblA02Cat04.Size = New System.Drawing.Size(41, 16)
        Me.lblA02Cat04.TabIndex = 24
        Me.lblA02Cat04.Text = "Ans:"
        '
        'lblQ02Cat04
        '
        Me.lblQ02Cat04.Location = New System.Drawing.Point(144, 160)
        Me.lblQ02Cat04.Name = "lblQ02Cat04"
        Me.lblQ02Cat04.Size = New System.Drawing.Size(52, 14)
        Me.lblQ02Cat04.TabIndex = 23
        Me.lblQ02Cat04.Text = "Quest.:"
        '
        'dec02Cat04
        '
        Me.dec02Cat04.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec02Cat04.Location = New System.Drawing.Point(16, 152)
        Me.dec02Cat04.Name = "dec02Cat04"
        Me.dec02Cat04.Size = New System.Drawing.Size(120, 81)
        Me.dec02Cat04.TabIndex = 22
        Me.dec02Cat04.TabStop = False
        Me.dec02Cat04.Text = "200"
        Me.dec02Cat04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC4Dbl1
        '
        Me.chkC4Dbl1.Location = New System.Drawing.Point(144, 120)
        Me.chkC4Dbl1.Name = "chkC4Dbl1"
        Me.chkC4Dbl1.Size = New System.Drawing.Size(48, 17)
        Me.chkC4Dbl1.TabIndex = 21
        Me.chkC4Dbl1.TabStop = False
        Me.chkC4Dbl1.Text = "Dbl"
        '
        'oleA01Cat04
        '
        Me.oleA01Cat04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA01Cat04.ContextMenu = Me.mnuPicture
        Me.oleA01Cat04.Location = New System.Drawing.Point(752, 96)
        Me.oleA01Cat04.Name = "oleA01Cat04"
        Me.oleA01Cat04.Size = New System.Drawing.Size(48, 48)
        Me.oleA01Cat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA01Cat04.TabIndex = 20
        Me.oleA01Cat04.TabStop = False
        '
        'oleQ01Cat04
        '
        Me.oleQ01Cat04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ01Cat04.ContextMenu = Me.mnuPicture
        Me.oleQ01Cat04.Location = New System.Drawing.Point(752, 48)
        Me.oleQ01Cat04.Name = "oleQ01Cat04"
        Me.oleQ01Cat04.Size = New System.Drawing.Size(48, 48)
        Me.oleQ01Cat04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ01Cat04.TabIndex = 19
        Me.oleQ01Cat04.TabStop = False
        '
        'txtA01Cat04
        '
        Me.txtA01Cat04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA01Cat04.Location = New System.Drawing.Point(200, 96)
        Me.txtA01Cat04.Multiline = True
        Me.txtA01Cat04.Name = "txtA01Cat04"
        Me.txtA01Cat04.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA01Cat04.Size = New System.Drawing.Size(520, 45)
        Me.txtA01Cat04.TabIndex = 18
        Me.txtA01Cat04.Text = ""
        '
        'txtQ01Cat04
        '
        Me.txtQ01Cat04.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ01Cat04.Location = New System.Drawing.Point(200, 48)
        Me.txtQ01Cat04.Multiline = True
        Me.txtQ01Cat04.Name = "txtQ01Cat04"
        Me.txtQ01Cat04.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ01Cat04.Size = New System.Drawing.Size(520, 45)
        Me.txtQ01Cat04.TabIndex = 17
        Me.txtQ01Cat04.Text = ""
        '
        'lblA01Cat04
        '
        Me.lblA01Cat04.Location = New System.Drawing.Point(160, 96)
        Me.lblA01Cat04.Name = "lblA01Cat04"
        Me.lblA01Cat04.Size = New System.Drawing.Size(41, 16)
        Me.lblA01Cat04.TabIndex = 16
        Me.lblA01Cat04.Text = "Ans:"
        '
        'lblQ01Cat04
        '
        Me.lblQ01Cat04.Location = New System.Drawing.Point(144, 56)
        Me.lblQ01Cat04.Name = "lblQ01Cat04"
        Me.lblQ01Cat04.Size = New System.Drawing.Size(52, 14)
        Me.lblQ01Cat04.TabIndex = 15
        Me.lblQ01Cat04.Text = "Quest.:"
        '
        'dec01Cat04
        '
        Me.dec01Cat04.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec01Cat04.Location = New System.Drawing.Point(16, 48)
        Me.dec01Cat04.Name = "dec01Cat04"
        Me.dec01Cat04.Size = New System.Drawing.Size(120, 81)
        Me.dec01Cat04.TabIndex = 14
        Me.dec01Cat04.TabStop = False
        Me.dec01Cat04.Text = "100"
        Me.dec01Cat04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTitleCat04
        '
        Me.txtTitleCat04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTitleCat04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitleCat04.Location = New System.Drawing.Point(200, 13)
        Me.txtTitleCat04.Name = "txtTitleCat04"
        Me.txtTitleCat04.Size = New System.Drawing.Size(511, 26)
        Me.txtTitleCat04.TabIndex = 13
        Me.txtTitleCat04.Text = ""
        '
        'lblTitleCat04
        '
        Me.lblTitleCat04.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCat04.Location = New System.Drawing.Point(67, 15)
        Me.lblTitleCat04.Name = "lblTitleCat04"
        Me.lblTitleCat04.Size = New System.Drawing.Size(128, 23)
        Me.lblTitleCat04.TabIndex = 12
        Me.lblTitleCat04.Text = "Catagory Title:"
        '
        'tabCat05
        '
        Me.tabCat05.Controls.Add(Me.cmdPicA5C5)
        Me.tabCat05.Controls.Add(Me.cmdPicQ5C5)
        Me.tabCat05.Controls.Add(Me.cmdPicA4C5)
        Me.tabCat05.Controls.Add(Me.cmdPicQ4C5)
        Me.tabCat05.Controls.Add(Me.cmdPicA3C5)
        Me.tabCat05.Controls.Add(Me.cmdPicQ3C5)
        Me.tabCat05.Controls.Add(Me.cmdPicA2C5)
        Me.tabCat05.Controls.Add(Me.cmdPicQ2C5)
        Me.tabCat05.Controls.Add(Me.cmdPicA1C5)
        Me.tabCat05.Controls.Add(Me.cmdPicQ1C5)
        Me.tabCat05.Controls.Add(Me.chkC5Dbl5)
        Me.tabCat05.Controls.Add(Me.oleA05Cat05)
        Me.tabCat05.Controls.Add(Me.oleQ05Cat05)
        Me.tabCat05.Controls.Add(Me.txtA05Cat05)
        Me.tabCat05.Controls.Add(Me.txtQ05Cat05)
        Me.tabCat05.Controls.Add(Me.lblA05Cat05)
        Me.tabCat05.Controls.Add(Me.lblQ05Cat05)
        Me.tabCat05.Controls.Add(Me.dec05Cat05)
        Me.tabCat05.Controls.Add(Me.chkC5Dbl4)
        Me.tabCat05.Controls.Add(Me.oleA04Cat05)
        Me.tabCat05.Controls.Add(Me.oleQ04Cat05)
        Me.tabCat05.Controls.Add(Me.txtA04Cat05)
        Me.tabCat05.Controls.Add(Me.txtQ04Cat05)
        Me.tabCat05.Controls.Add(Me.lblA04Cat05)
        Me.tabCat05.Controls.Add(Me.lblQ04Cat05)
        Me.tabCat05.Controls.Add(Me.dec04Cat05)
        Me.tabCat05.Controls.Add(Me.chkC5Dbl3)
        Me.tabCat05.Controls.Add(Me.oleA03Cat05)
        Me.tabCat05.Controls.Add(Me.oleQ03Cat05)
        Me.tabCat05.Controls.Add(Me.txtA03Cat05)
        Me.tabCat05.Controls.Add(Me.txtQ03Cat05)
        Me.tabCat05.Controls.Add(Me.lblA03Cat05)
        Me.tabCat05.Controls.Add(Me.lblQ03Cat05)
        Me.tabCat05.Controls.Add(Me.dec03Cat05)
        Me.tabCat05.Controls.Add(Me.chkC5Dbl2)
        Me.tabCat05.Controls.Add(Me.oleA02Cat05)
        Me.tabCat05.Controls.Add(Me.oleQ02Cat05)
        Me.tabCat05.Controls.Add(Me.txtA02Cat05)
        Me.tabCat05.Controls.Add(Me.txtQ02Cat05)
        Me.tabCat05.Controls.Add(Me.lblA02Cat05)
        Me.tabCat05.Controls.Add(Me.lblQ02Cat05)
        Me.tabCat05.Controls.Add(Me.dec02Cat05)
        Me.tabCat05.Controls.Add(Me.chkC5Dbl1)
        Me.tabCat05.Controls.Add(Me.oleA01Cat05)
        Me.tabCat05.Controls.Add(Me.oleQ01Cat05)
        Me.tabCat05.Controls.Add(Me.txtA01Cat05)
        Me.tabCat05.Controls.Add(Me.txtQ01Cat05)
        Me.tabCat05.Controls.Add(Me.lblA01Cat05)
        Me.tabCat05.Controls.Add(Me.lblQ01Cat05)
        Me.tabCat05.Controls.Add(Me.dec01Cat05)
        Me.tabCat05.Controls.Add(Me.txtTitleCat05)
        Me.tabCat05.Controls.Add(Me.lblTitleCat05)
        Me.tabCat05.Location = New System.Drawing.Point(4, 25)
        Me.tabCat05.Name = "tabCat05"
        Me.tabCat05.Size = New System.Drawing.Size(808, 583)
        Me.tabCat05.TabIndex = 4
        Me.tabCat05.Text = "Catagory 05"
        '
        'cmdPicA5C5
        '
        Me.cmdPicA5C5.Image = CType(resources.GetObject("cmdPicA5C5.Image"), System.Drawing.Image)
        Me.cmdPicA5C5.Location = New System.Drawing.Point(724, 512)
        Me.cmdPicA5C5.Name = "cmdPicA5C5"
        Me.cmdPicA5C5.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA5C5.TabIndex = 67
        '
        'cmdPicQ5C5
        '
        Me.cmdPicQ5C5.Image = CType(resources.GetObject("cmdPicQ5C5.Image"), System.Drawing.Image)
        Me.cmdPicQ5C5.Location = New System.Drawing.Point(724, 464)
        Me.cmdPicQ5C5.Name = "cmdPicQ5C5"
        Me.cmdPicQ5C5.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ5C5.TabIndex = 66
        '
        'cmdPicA4C5
        '
        Me.cmdPicA4C5.Image = CType(resources.GetObject("cmdPicA4C5.Image"), System.Drawing.Image)
        Me.cmdPicA4C5.Location = New System.Drawing.Point(724, 408)
        Me.cmdPicA4C5.Name = "cmdPicA4C5"
        Me.cmdPicA4C5.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA4C5.TabIndex = 65
        '
        'cmdPicQ4C5
        '
        Me.cmdPicQ4C5.Image = CType(resources.GetObject("cmdPicQ4C5.Image"), System.Drawing.Image)
        Me.cmdPicQ4C5.Location = New System.Drawing.Point(724, 360)
        Me.cmdPicQ4C5.Name = "cmdPicQ4C5"
        Me.cmdPicQ4C5.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ4C5.TabIndex = 64
        '
        'cmdPicA3C5
        '
        Me.cmdPicA3C5.Image = CType(resources.GetObject("cmdPicA3C5.Image"), System.Drawing.Image)
        Me.cmdPicA3C5.Location = New System.Drawing.Point(724, 304)
        Me.cmdPicA3C5.Name = "cmdPicA3C5"
        Me.cmdPicA3C5.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA3C5.TabIndex = 63
        '
        'cmdPicQ3C5
        '
        Me.cmdPicQ3C5.Image = CType(resources.GetObject("cmdPicQ3C5.Image"), System.Drawing.Image)
        Me.cmdPicQ3C5.Location = New System.Drawing.Point(724, 256)
        Me.cmdPicQ3C5.Name = "cmdPicQ3C5"
        Me.cmdPicQ3C5.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ3C5.TabIndex = 62
        '
        'cmdPicA2C5
        '
        Me.cmdPicA2C5.Image = CType(resources.GetObject("cmdPicA2C5.Image"), System.Drawing.Image)
        Me.cmdPicA2C5.Location = New System.Drawing.Point(724, 200)
        Me.cmdPicA2C5.Name = "cmdPicA2C5"
        Me.cmdPicA2C5.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA2C5.TabIndex = 61
        '
        'cmdPicQ2C5
        '
        Me.cmdPicQ2C5.Image = CType(resources.GetObject("cmdPicQ2C5.Image"), System.Drawing.Image)
        Me.cmdPicQ2C5.Location = New System.Drawing.Point(724, 152)
        Me.cmdPicQ2C5.Name = "cmdPicQ2C5"
        Me.cmdPicQ2C5.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ2C5.TabIndex = 60
        '
        'cmdPicA1C5
        '
        Me.cmdPicA1C5.Image = CType(resources.GetObject("cmdPicA1C5.Image"), System.Drawing.Image)
        Me.cmdPicA1C5.Location = New System.Drawing.Point(724, 96)
        Me.cmdPicA1C5.Name = "cmdPicA1C5"
        Me.cmdPicA1C5.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA1C5.TabIndex = 59
        '
        'cmdPicQ1C5
        '
        Me.cmdPicQ1C5.Image = CType(resources.GetObject("cmdPicQ1C5.Image"), System.Drawing.Image)
        Me.cmdPicQ1C5.Location = New System.Drawing.Point(724, 48)
        Me.cmdPicQ1C5.Name = "cmdPicQ1C5"
        Me.cmdPicQ1C5.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ1C5.TabIndex = 58
        '
        'chkC5Dbl5
        '
        Me.chkC5Dbl5.Location = New System.Drawing.Point(144, 536)
        Me.chkC5Dbl5.Name = "chkC5Dbl5"
        Me.chkC5Dbl5.Size = New System.Drawing.Size(48, 17)
        Me.chkC5Dbl5.TabIndex = 53
        Me.chkC5Dbl5.TabStop = False
        Me.chkC5Dbl5.Text = "Dbl"
        '
        'oleA05Cat05
        '
        Me.oleA05Cat05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA05Cat05.ContextMenu = Me.mnuPicture
        Me.oleA05Cat05.Location = New System.Drawing.Point(752, 512)
        Me.oleA05Cat05.Name = "oleA05Cat05"
        Me.oleA05Cat05.Size = New System.Drawing.Size(48, 48)
        Me.oleA05Cat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA05Cat05.TabIndex = 52
        Me.oleA05Cat05.TabStop = False
        '
        'oleQ05Cat05
        '
        Me.oleQ05Cat05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ05Cat05.ContextMenu = Me.mnuPicture
        Me.oleQ05Cat05.Location = New System.Drawing.Point(752, 464)
        Me.oleQ05Cat05.Name = "oleQ05Cat05"
        Me.oleQ05Cat05.Size = New System.Drawing.Size(48, 48)
        Me.oleQ05Cat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ05Cat05.TabIndex = 51
        Me.oleQ05Cat05.TabStop = False
        '
        'txtA05Cat05
        '
        Me.txtA05Cat05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA05Cat05.Location = New System.Drawing.Point(200, 512)
        Me.txtA05Cat05.Multiline = True
        Me.txtA05Cat05.Name = "txtA05Cat05"
        Me.txtA05Cat05.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA05Cat05.Size = New System.Drawing.Size(520, 45)
        Me.txtA05Cat05.TabIndex = 50
        Me.txtA05Cat05.Text = ""
        '
        'txtQ05Cat05
        '
        Me.txtQ05Cat05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ05Cat05.Location = New System.Drawing.Point(200, 464)
        Me.txtQ05Cat05.Multiline = True
        Me.txtQ05Cat05.Name = "txtQ05Cat05"
        Me.txtQ05Cat05.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ05Cat05.Size = New System.Drawing.Size(520, 45)
        Me.txtQ05Cat05.TabIndex = 49
        Me.txtQ05Cat05.Text = ""
        '
        'lblA05Cat05
        '
        Me.lblA05Cat05.Location = New System.Drawing.Point(160, 512)
        Me.lblA05Cat05.Name = "lblA05Cat05"
        Me.lblA05Cat05.Size = New System.Drawing.Size(41, 16)
        Me.lblA05Cat05.TabIndex = 48
        Me.lblA05Cat05.Text = "Ans:"
        '
        'lblQ05Cat05
        '
        Me.lblQ05Cat05.Location = New System.Drawing.Point(144, 472)
        Me.lblQ05Cat05.Name = "lblQ05Cat05"
        Me.lblQ05Cat05.Size = New System.Drawing.Size(52, 14)
        Me.lblQ05Cat05.TabIndex = 47
        Me.lblQ05Cat05.Text = "Quest.:"
        '
        'dec05Cat05
        '
        Me.dec05Cat05.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec05Cat05.Location = New System.Drawing.Point(16, 464)
        Me.dec05Cat05.Name = "dec05Cat05"
        Me.dec05Cat05.Size = New System.Drawing.Size(120, 81)
        Me.dec05Cat05.TabIndex = 46
        Me.dec05Cat05.TabStop = False
        Me.dec05Cat05.Text = "500"
        Me.dec05Cat05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC5Dbl4
        '
        Me.chkC5Dbl4.Location = New System.Drawing.Point(144, 432)
        Me.chkC5Dbl4.Name = "chkC5Dbl4"
        Me.chkC5Dbl4.Size = New System.Drawing.Size(48, 17)
        Me.chkC5Dbl4.TabIndex = 45
        Me.chkC5Dbl4.TabStop = False
        Me.chkC5Dbl4.Text = "Dbl"
        '
        'oleA04Cat05
        '
        Me.oleA04Cat05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA04Cat05.ContextMenu = Me.mnuPicture
        Me.oleA04Cat05.Location = New System.Drawing.Point(752, 408)
        Me.oleA04Cat05.Name = "oleA04Cat05"
        Me.oleA04Cat05.Size = New System.Drawing.Size(48, 48)
        Me.oleA04Cat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA04Cat05.TabIndex = 44
        Me.oleA04Cat05.TabStop = False
        '
        'oleQ04Cat05
        '
        Me.oleQ04Cat05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ04Cat05.ContextMenu = Me.mnuPicture
        Me.oleQ04Cat05.Location = New System.Drawing.Point(752, 360)
        Me.oleQ04Cat05.Name = "oleQ04Cat05"
        Me.oleQ04Cat05.Size = New System.Drawing.Size(48, 48)
        Me.oleQ04Cat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ04Cat05.TabIndex = 43
        Me.oleQ04Cat05.TabStop = False
        '
        'txtA04Cat05
        '
        Me.txtA04Cat05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA04Cat05.Location = New System.Drawing.Point(200, 408)
        Me.txtA04Cat05.Multiline = True
        Me.txtA04Cat05.Name = "txtA04Cat05"
        Me.txtA04Cat05.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA04Cat05.Size = New System.Drawing.Size(520, 45)
        Me.txtA04Cat05.TabIndex = 42
        Me.txtA04Cat05.Text = ""
        '
        'txtQ04Cat05
        '
        Me.txtQ04Cat05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ04Cat05.Location = New System.Drawing.Point(200, 360)
        Me.txtQ04Cat05.Multiline = True
        Me.txtQ04Cat05.Name = "txtQ04Cat05"
        Me.txtQ04Cat05.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ04Cat05.Size = New System.Drawing.Size(520, 45)
        Me.txtQ04Cat05.TabIndex = 41
        Me.txtQ04Cat05.Text = ""
        '
        'lblA04Cat05
        '
        Me.lblA04Cat05.Location = New System.Drawing.Point(160, 408)
        Me.lblA04Cat05.Name = "lblA04Cat05"
        Me.lblA04Cat05.Size = New System.Drawing.Size(41, 16)
        Me.lblA04Cat05.TabIndex = 40
        Me.lblA04Cat05.Text = "Ans:"
        '
        'lblQ04Cat05
        '
        Me.lblQ04Cat05.Location = New System.Drawing.Point(144, 368)
        Me.lblQ04Cat05.Name = "lblQ04Cat05"
        Me.lblQ04Cat05.Size = New System.Drawing.Size(52, 14)
        Me.lblQ04Cat05.TabIndex = 39
        Me.lblQ04Cat05.Text = "Quest.:"
        '
        'dec04Cat05
        '
        Me.dec04Cat05.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec04Cat05.Location = New System.Drawing.Point(16, 360)
        Me.dec04Cat05.Name = "dec04Cat05"
        Me.dec04Cat05.Size = New System.Drawing.Size(120, 81)
        Me.dec04Cat05.TabIndex = 38
        Me.dec04Cat05.TabStop = False
        Me.dec04Cat05.Text = "400"
        Me.dec04Cat05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC5Dbl3
        '
        Me.chkC5Dbl3.Location = New System.Drawing.Point(144, 328)
        Me.chkC5Dbl3.Name = "chkC5Dbl3"
        Me.chkC5Dbl3.Size = New System.Drawing.Size(48, 17)
        Me.chkC5Dbl3.TabIndex = 37
        Me.chkC5Dbl3.TabStop = False
        Me.chkC5Dbl3.Text = "Dbl"
        '
        'oleA03Cat05
        '
        Me.oleA03Cat05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA03Cat05.ContextMenu = Me.mnuPicture
        Me.oleA03Cat05.Location = New System.Drawing.Point(752, 304)
        Me.oleA03Cat05.Name = "oleA03Cat05"
        Me.oleA03Cat05.Size = New System.Drawing.Size(48, 48)
        Me.oleA03Cat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA03Cat05.TabIndex = 36
        Me.oleA03Cat05.TabStop = False
        '
        'oleQ03Cat05
        '
        Me.oleQ03Cat05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ03Cat05.ContextMenu = Me.mnuPicture
        Me.oleQ03Cat05.Location = New System.Drawing.Point(752, 256)
        Me.oleQ03Cat05.Name = "oleQ03Cat05"
        Me.oleQ03Cat05.Size = New System.Drawing.Size(48, 48)
        Me.oleQ03Cat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ03Cat05.TabIndex = 35
        Me.oleQ03Cat05.TabStop = False
        '
        'txtA03Cat05
        '
        Me.txtA03Cat05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA03Cat05.Location = New System.Drawing.Point(200, 304)
        Me.txtA03Cat05.Multiline = True
        Me.txtA03Cat05.Name = "txtA03Cat05"
        Me.txtA03Cat05.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA03Cat05.Size = New System.Drawing.Size(520, 45)
        Me.txtA03Cat05.TabIndex = 34
        Me.txtA03Cat05.Text = ""
        '
        'txtQ03Cat05
        '
        Me.txtQ03Cat05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ03Cat05.Location = New System.Drawing.Point(200, 256)
        Me.txtQ03Cat05.Multiline = True
        Me.txtQ03Cat05.Name = "txtQ03Cat05"
        Me.txtQ03Cat05.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ03Cat05.Size = New System.Drawing.Size(520, 45)
        Me.txtQ03Cat05.TabIndex = 33
        Me.txtQ03Cat05.Text = ""
        '
        'lblA03Cat05
        '
        Me.lblA03Cat05.Location = New System.Drawing.Point(160, 304)
        Me.lblA03Cat05.Name = "lblA03Cat05"
        Me.lblA03Cat05.Size = New System.Drawing.Size(41, 16)
        Me.lblA03Cat05.TabIndex = 32
        Me.lblA03Cat05.Text = "Ans:"
        '
        'lblQ03Cat05
        '
        Me.lblQ03Cat05.Location = New System.Drawing.Point(144, 264)
        Me.lblQ03Cat05.Name = "lblQ03Cat05"
        Me.lblQ03Cat05.Size = New System.Drawing.Size(52, 14)
        Me.lblQ03Cat05.TabIndex = 31
        Me.lblQ03Cat05.Text = "Quest.:"
        '
        'dec03Cat05
        '
        Me.dec03Cat05.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec03Cat05.Location = New System.Drawing.Point(16, 256)
        Me.dec03Cat05.Name = "dec03Cat05"
        Me.dec03Cat05.Size = New System.Drawing.Size(120, 81)
        Me.dec03Cat05.TabIndex = 30
        Me.dec03Cat05.TabStop = False
        Me.dec03Cat05.Text = "300"
        Me.dec03Cat05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC5Dbl2
        '
        Me.chkC5Dbl2.Location = New System.Drawing.Point(144, 224)
        Me.chkC5Dbl2.Name = "chkC5Dbl2"
        Me.chkC5Dbl2.Size = New System.Drawing.Size(48, 17)
        Me.chkC5Dbl2.TabIndex = 29
        Me.chkC5Dbl2.TabStop = False
        Me.chkC5Dbl2.Text = "Dbl"
        '
        'oleA02Cat05
        '
        Me.oleA02Cat05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA02Cat05.ContextMenu = Me.mnuPicture
        Me.oleA02Cat05.Location = New System.Drawing.Point(752, 200)
        Me.oleA02Cat05.Name = "oleA02Cat05"
        Me.oleA02Cat05.Size = New System.Drawing.Size(48, 48)
        Me.oleA02Cat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA02Cat05.TabIndex = 28
        Me.oleA02Cat05.TabStop = False
        '
        'oleQ02Cat05
        '
        Me.oleQ02Cat05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ02Cat05.ContextMenu = Me.mnuPicture
        Me.oleQ02Cat05.Location = New System.Drawing.Point(752, 152)
        Me.oleQ02Cat05.Name = "oleQ02Cat05"
        Me.oleQ02Cat05.Size = New System.Drawing.Size(48, 48)
        Me.oleQ02Cat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ02Cat05.TabIndex = 27
        Me.oleQ02Cat05.TabStop = False
        '
        'txtA02Cat05
        '
        Me.txtA02Cat05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA02Cat05.Location = New System.Drawing.Point(200, 200)
        Me.txtA02Cat05.Multiline = True
        Me.txtA02Cat05.Name = "txtA02Cat05"
        Me.txtA02Cat05.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA02Cat05.Size = New System.Drawing.Size(520, 45)
        Me.txtA02Cat05.TabIndex = 26
        Me.txtA02Cat05.Text = ""
        '
        'txtQ02Cat05
        '
        Me.txtQ02Cat05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ02Cat05.Location = New System.Drawing.Point(200, 152)
        Me.txtQ02Cat05.Multiline = True
        Me.txtQ02Cat05.Name = "txtQ02Cat05"
        Me.txtQ02Cat05.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ02Cat05.Size = New System.Drawing.Size(520, 45)
        Me.txtQ02Cat05.TabIndex = 25
        Me.txtQ02Cat05.Text = ""
        '
        'lblA02Cat05
        '
        Me.lblA02Cat05.Location = New System.Drawing.Point(160, 200)
        Me.lblA02Cat05.Name = "lblA02Cat05"
        Me.lblA02Cat05.Size = New System.Drawing.Size(41, 16)
        Me.lblA02Cat05.TabIndex = 24
        Me.lblA02Cat05.Text = "Ans:"
        '
        'lblQ02Cat05
        '
        Me.lblQ02Cat05.Location = New System.Drawing.Point(144, 160)
        Me.lblQ02Cat05.Name = "lblQ02Cat05"
        Me.lblQ02Cat05.Size = New System.Drawing.Size(52, 14)
        Me.lblQ02Cat05.TabIndex = 23
        Me.lblQ02Cat05.Text = "Quest.:"
        '
        'dec02Cat05
        '
        Me.dec02Cat05.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec02Cat05.Location = New System.Drawing.Point(16, 152)
        Me.dec02Cat05.Name = "dec02Cat05"
        Me.dec02Cat05.Size = New System.Drawing.Size(120, 81)
        Me.dec02Cat05.TabIndex = 22
        Me.dec02Cat05.TabStop = False
        Me.dec02Cat05.Text = "200"
        Me.dec02Cat05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkC5Dbl1
        '
        Me.chkC5Dbl1.Location = New System.Drawing.Point(144, 120)
        Me.chkC5Dbl1.Name = "chkC5Dbl1"
        Me.chkC5Dbl1.Size = New System.Drawing.Size(48, 17)
        Me.chkC5Dbl1.TabIndex = 21
        Me.chkC5Dbl1.TabStop = False
        Me.chkC5Dbl1.Text = "Dbl"
        '
        'oleA01Cat05
        '
        Me.oleA01Cat05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA01Cat05.ContextMenu = Me.mnuPicture
        Me.oleA01Cat05.Location = New System.Drawing.Point(752, 97)
        Me.oleA01Cat05.Name = "oleA01Cat05"
        Me.oleA01Cat05.Size = New System.Drawing.Size(48, 48)
        Me.oleA01Cat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA01Cat05.TabIndex = 20
        Me.oleA01Cat05.TabStop = False
        '
        'oleQ01Cat05
        '
        Me.oleQ01Cat05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ01Cat05.ContextMenu = Me.mnuPicture
        Me.oleQ01Cat05.Location = New System.Drawing.Point(752, 49)
        Me.oleQ01Cat05.Name = "oleQ01Cat05"
        Me.oleQ01Cat05.Size = New System.Drawing.Size(48, 48)
        Me.oleQ01Cat05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ01Cat05.TabIndex = 19
        Me.oleQ01Cat05.TabStop = False
        '
        'txtA01Cat05
        '
        Me.txtA01Cat05.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA01Cat05.Location = New System.Drawing.Point(200, 96)
        Me.txtA01Cat05.Multiline = True
    End Sub

End Class
