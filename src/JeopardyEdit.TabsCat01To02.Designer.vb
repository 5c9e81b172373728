Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports ADODB

Partial Public Class JeopardyEdit
#Region " Windows Form Designer generated code "
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeTabsCat01To02()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JeopardyEdit))
        Me.oleQ02Cat01.Location = New System.Drawing.Point(752, 152)
        Me.oleQ02Cat01.Name = "oleQ02Cat01"
        Me.oleQ02Cat01.Size = New System.Drawing.Size(48, 48)
        Me.oleQ02Cat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ02Cat01.TabIndex = 21
        Me.oleQ02Cat01.TabStop = False
        Me.txtA02Cat01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA02Cat01.Location = New System.Drawing.Point(200, 200)
        Me.txtA02Cat01.Multiline = True
        Me.txtA02Cat01.Name = "txtA02Cat01"
        Me.txtA02Cat01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA02Cat01.Size = New System.Drawing.Size(520, 45)
        Me.txtA02Cat01.TabIndex = 4
        Me.txtA02Cat01.Text = ""
        Me.txtQ02Cat01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ02Cat01.Location = New System.Drawing.Point(200, 152)
        Me.txtQ02Cat01.Multiline = True
        Me.txtQ02Cat01.Name = "txtQ02Cat01"
        Me.txtQ02Cat01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ02Cat01.Size = New System.Drawing.Size(520, 45)
        Me.txtQ02Cat01.TabIndex = 3
        Me.txtQ02Cat01.Text = ""
        Me.lblA02Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA02Cat01.Location = New System.Drawing.Point(160, 200)
        Me.lblA02Cat01.Name = "lblA02Cat01"
        Me.lblA02Cat01.Size = New System.Drawing.Size(41, 16)
        Me.lblA02Cat01.TabIndex = 18
        Me.lblA02Cat01.Text = "Ans:"
        Me.lblQ02Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ02Cat01.Location = New System.Drawing.Point(144, 160)
        Me.lblQ02Cat01.Name = "lblQ02Cat01"
        Me.lblQ02Cat01.Size = New System.Drawing.Size(52, 14)
        Me.lblQ02Cat01.TabIndex = 17
        Me.lblQ02Cat01.Text = "Quest.:"
        Me.dec02Cat01.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec02Cat01.Location = New System.Drawing.Point(16, 152)
        Me.dec02Cat01.Name = "dec02Cat01"
        Me.dec02Cat01.Size = New System.Drawing.Size(120, 81)
        Me.dec02Cat01.TabIndex = 12
        Me.dec02Cat01.TabStop = False
        Me.dec02Cat01.Text = "200"
        Me.dec02Cat01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chkC1Dbl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkC1Dbl1.Location = New System.Drawing.Point(144, 120)
        Me.chkC1Dbl1.Name = "chkC1Dbl1"
        Me.chkC1Dbl1.Size = New System.Drawing.Size(48, 17)
        Me.chkC1Dbl1.TabIndex = 15
        Me.chkC1Dbl1.TabStop = False
        Me.chkC1Dbl1.Text = "Dbl"
        Me.oleA01Cat01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA01Cat01.ContextMenu = Me.mnuPicture
        Me.oleA01Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oleA01Cat01.Location = New System.Drawing.Point(752, 96)
        Me.oleA01Cat01.Name = "oleA01Cat01"
        Me.oleA01Cat01.Size = New System.Drawing.Size(48, 48)
        Me.oleA01Cat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA01Cat01.TabIndex = 14
        Me.oleA01Cat01.TabStop = False
        Me.oleQ01Cat01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ01Cat01.ContextMenu = Me.mnuPicture
        Me.oleQ01Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oleQ01Cat01.Location = New System.Drawing.Point(752, 48)
        Me.oleQ01Cat01.Name = "oleQ01Cat01"
        Me.oleQ01Cat01.Size = New System.Drawing.Size(48, 48)
        Me.oleQ01Cat01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ01Cat01.TabIndex = 13
        Me.oleQ01Cat01.TabStop = False
        Me.txtA01Cat01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA01Cat01.Location = New System.Drawing.Point(200, 96)
        Me.txtA01Cat01.Multiline = True
        Me.txtA01Cat01.Name = "txtA01Cat01"
        Me.txtA01Cat01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA01Cat01.Size = New System.Drawing.Size(520, 45)
        Me.txtA01Cat01.TabIndex = 2
        Me.txtA01Cat01.Text = ""
        Me.txtQ01Cat01.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ01Cat01.Location = New System.Drawing.Point(200, 48)
        Me.txtQ01Cat01.Multiline = True
        Me.txtQ01Cat01.Name = "txtQ01Cat01"
        Me.txtQ01Cat01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ01Cat01.Size = New System.Drawing.Size(520, 45)
        Me.txtQ01Cat01.TabIndex = 1
        Me.txtQ01Cat01.Text = ""
        Me.lblA01Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA01Cat01.Location = New System.Drawing.Point(160, 96)
        Me.lblA01Cat01.Name = "lblA01Cat01"
        Me.lblA01Cat01.Size = New System.Drawing.Size(41, 16)
        Me.lblA01Cat01.TabIndex = 10
        Me.lblA01Cat01.Text = "Ans:"
        Me.lblQ01Cat01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ01Cat01.Location = New System.Drawing.Point(144, 56)
        Me.lblQ01Cat01.Name = "lblQ01Cat01"
        Me.lblQ01Cat01.Size = New System.Drawing.Size(52, 14)
        Me.lblQ01Cat01.TabIndex = 9
        Me.lblQ01Cat01.Text = "Quest.:"
        Me.dec01Cat01.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec01Cat01.Location = New System.Drawing.Point(16, 48)
        Me.dec01Cat01.Name = "dec01Cat01"
        Me.dec01Cat01.Size = New System.Drawing.Size(120, 81)
        Me.dec01Cat01.TabIndex = 11
        Me.dec01Cat01.TabStop = False
        Me.dec01Cat01.Text = "100"
        Me.dec01Cat01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTitleCat01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTitleCat01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitleCat01.Location = New System.Drawing.Point(200, 13)
        Me.txtTitleCat01.Name = "txtTitleCat01"
        Me.txtTitleCat01.Size = New System.Drawing.Size(511, 26)
        Me.txtTitleCat01.TabIndex = 0
        Me.txtTitleCat01.Text = ""
        Me.lblTitleCat01.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCat01.Location = New System.Drawing.Point(67, 15)
        Me.lblTitleCat01.Name = "lblTitleCat01"
        Me.lblTitleCat01.Size = New System.Drawing.Size(128, 23)
        Me.lblTitleCat01.TabIndex = 5
        Me.lblTitleCat01.Text = "Catagory Title:"
        '
        'tabCat02
        '
        Me.tabCat02.Controls.Add(Me.cmdPicA5C2)
        Me.tabCat02.Controls.Add(Me.cmdPicQ5C2)
        Me.tabCat02.Controls.Add(Me.cmdPicA4C2)
        Me.tabCat02.Controls.Add(Me.cmdPicQ4C2)
        Me.tabCat02.Controls.Add(Me.cmdPicA3C2)
        Me.tabCat02.Controls.Add(Me.cmdPicQ3C2)
        Me.tabCat02.Controls.Add(Me.cmdPicA2C2)
        Me.tabCat02.Controls.Add(Me.cmdPicQ2C2)
        Me.tabCat02.Controls.Add(Me.cmdPicA1C2)
        Me.tabCat02.Controls.Add(Me.cmdPicQ1C2)
        Me.tabCat02.Controls.Add(Me.chkC2Dbl5)
        Me.tabCat02.Controls.Add(Me.oleA05Cat02)
        Me.tabCat02.Controls.Add(Me.oleQ05Cat02)
        Me.tabCat02.Controls.Add(Me.txtA05Cat02)
        Me.tabCat02.Controls.Add(Me.txtQ05Cat02)
        Me.tabCat02.Controls.Add(Me.lblA05Cat02)
        Me.tabCat02.Controls.Add(Me.lblQ05Cat02)
        Me.tabCat02.Controls.Add(Me.dec05Cat02)
        Me.tabCat02.Controls.Add(Me.chkC2Dbl4)
        Me.tabCat02.Controls.Add(Me.oleA04Cat02)
        Me.tabCat02.Controls.Add(Me.oleQ04Cat02)
        Me.tabCat02.Controls.Add(Me.txtA04Cat02)
        Me.tabCat02.Controls.Add(Me.txtQ04Cat02)
        Me.tabCat02.Controls.Add(Me.lblA04Cat02)
        Me.tabCat02.Controls.Add(Me.lblQ04Cat02)
        Me.tabCat02.Controls.Add(Me.dec04Cat02)
        Me.tabCat02.Controls.Add(Me.chkC2Dbl3)
        Me.tabCat02.Controls.Add(Me.oleA03Cat02)
        Me.tabCat02.Controls.Add(Me.oleQ03Cat02)
        Me.tabCat02.Controls.Add(Me.txtA03Cat02)
        Me.tabCat02.Controls.Add(Me.txtQ03Cat02)
        Me.tabCat02.Controls.Add(Me.lblA03Cat02)
        Me.tabCat02.Controls.Add(Me.lblQ03Cat02)
        Me.tabCat02.Controls.Add(Me.dec03Cat02)
        Me.tabCat02.Controls.Add(Me.chkC2Dbl2)
        Me.tabCat02.Controls.Add(Me.oleA02Cat02)
        Me.tabCat02.Controls.Add(Me.oleQ02Cat02)
        Me.tabCat02.Controls.Add(Me.txtA02Cat02)
        Me.tabCat02.Controls.Add(Me.txtQ02Cat02)
        Me.tabCat02.Controls.Add(Me.lblA02Cat02)
        Me.tabCat02.Controls.Add(Me.lblQ02Cat02)
        Me.tabCat02.Controls.Add(Me.dec02Cat02)
        Me.tabCat02.Controls.Add(Me.chkC2Dbl1)
        Me.tabCat02.Controls.Add(Me.oleA01Cat02)
        Me.tabCat02.Controls.Add(Me.oleQ01Cat02)
        Me.tabCat02.Controls.Add(Me.txtA01Cat02)
        Me.tabCat02.Controls.Add(Me.txtQ01Cat02)
        Me.tabCat02.Controls.Add(Me.lblA01Cat02)
        Me.tabCat02.Controls.Add(Me.lblQ01Cat02)
        Me.tabCat02.Controls.Add(Me.dec01Cat02)
        Me.tabCat02.Controls.Add(Me.txtTitleCat02)
        Me.tabCat02.Controls.Add(Me.lblTitleCat02)
        Me.tabCat02.Location = New System.Drawing.Point(4, 25)
        Me.tabCat02.Name = "tabCat02"
        Me.tabCat02.Size = New System.Drawing.Size(808, 583)
        Me.tabCat02.TabIndex = 1
        Me.tabCat02.Text = "Catagory 02"
        Me.cmdPicA5C2.Image = CType(resources.GetObject("cmdPicA5C2.Image"), System.Drawing.Image)
        Me.cmdPicA5C2.Location = New System.Drawing.Point(724, 512)
        Me.cmdPicA5C2.Name = "cmdPicA5C2"
        Me.cmdPicA5C2.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA5C2.TabIndex = 67
        Me.cmdPicQ5C2.Image = CType(resources.GetObject("cmdPicQ5C2.Image"), System.Drawing.Image)
        Me.cmdPicQ5C2.Location = New System.Drawing.Point(724, 464)
        Me.cmdPicQ5C2.Name = "cmdPicQ5C2"
        Me.cmdPicQ5C2.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ5C2.TabIndex = 66
        Me.cmdPicA4C2.Image = CType(resources.GetObject("cmdPicA4C2.Image"), System.Drawing.Image)
        Me.cmdPicA4C2.Location = New System.Drawing.Point(724, 408)
        Me.cmdPicA4C2.Name = "cmdPicA4C2"
        Me.cmdPicA4C2.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA4C2.TabIndex = 65
        Me.cmdPicQ4C2.Image = CType(resources.GetObject("cmdPicQ4C2.Image"), System.Drawing.Image)
        Me.cmdPicQ4C2.Location = New System.Drawing.Point(724, 360)
        Me.cmdPicQ4C2.Name = "cmdPicQ4C2"
        Me.cmdPicQ4C2.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ4C2.TabIndex = 64
        Me.cmdPicA3C2.Image = CType(resources.GetObject("cmdPicA3C2.Image"), System.Drawing.Image)
        Me.cmdPicA3C2.Location = New System.Drawing.Point(724, 304)
        Me.cmdPicA3C2.Name = "cmdPicA3C2"
        Me.cmdPicA3C2.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA3C2.TabIndex = 63
        Me.cmdPicQ3C2.Image = CType(resources.GetObject("cmdPicQ3C2.Image"), System.Drawing.Image)
        Me.cmdPicQ3C2.Location = New System.Drawing.Point(724, 256)
        Me.cmdPicQ3C2.Name = "cmdPicQ3C2"
        Me.cmdPicQ3C2.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ3C2.TabIndex = 62
        Me.cmdPicA2C2.Image = CType(resources.GetObject("cmdPicA2C2.Image"), System.Drawing.Image)
        Me.cmdPicA2C2.Location = New System.Drawing.Point(724, 200)
        Me.cmdPicA2C2.Name = "cmdPicA2C2"
        Me.cmdPicA2C2.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA2C2.TabIndex = 61
        Me.cmdPicQ2C2.Image = CType(resources.GetObject("cmdPicQ2C2.Image"), System.Drawing.Image)
        Me.cmdPicQ2C2.Location = New System.Drawing.Point(724, 152)
        Me.cmdPicQ2C2.Name = "cmdPicQ2C2"
        Me.cmdPicQ2C2.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ2C2.TabIndex = 60
        Me.cmdPicA1C2.Image = CType(resources.GetObject("cmdPicA1C2.Image"), System.Drawing.Image)
        Me.cmdPicA1C2.Location = New System.Drawing.Point(724, 96)
        Me.cmdPicA1C2.Name = "cmdPicA1C2"
        Me.cmdPicA1C2.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicA1C2.TabIndex = 59
        Me.cmdPicQ1C2.Image = CType(resources.GetObject("cmdPicQ1C2.Image"), System.Drawing.Image)
        Me.cmdPicQ1C2.Location = New System.Drawing.Point(724, 48)
        Me.cmdPicQ1C2.Name = "cmdPicQ1C2"
        Me.cmdPicQ1C2.Size = New System.Drawing.Size(24, 24)
        Me.cmdPicQ1C2.TabIndex = 58
        Me.chkC2Dbl5.Location = New System.Drawing.Point(144, 536)
        Me.chkC2Dbl5.Name = "chkC2Dbl5"
        Me.chkC2Dbl5.Size = New System.Drawing.Size(48, 17)
        Me.chkC2Dbl5.TabIndex = 53
        Me.chkC2Dbl5.TabStop = False
        Me.chkC2Dbl5.Text = "Dbl"
        Me.oleA05Cat02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA05Cat02.ContextMenu = Me.mnuPicture
        Me.oleA05Cat02.Location = New System.Drawing.Point(752, 512)
        Me.oleA05Cat02.Name = "oleA05Cat02"
        Me.oleA05Cat02.Size = New System.Drawing.Size(48, 48)
        Me.oleA05Cat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA05Cat02.TabIndex = 52
        Me.oleA05Cat02.TabStop = False
        Me.oleQ05Cat02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ05Cat02.ContextMenu = Me.mnuPicture
        Me.oleQ05Cat02.Location = New System.Drawing.Point(752, 464)
        Me.oleQ05Cat02.Name = "oleQ05Cat02"
        Me.oleQ05Cat02.Size = New System.Drawing.Size(48, 48)
        Me.oleQ05Cat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ05Cat02.TabIndex = 51
        Me.oleQ05Cat02.TabStop = False
        Me.txtA05Cat02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA05Cat02.Location = New System.Drawing.Point(200, 512)
        Me.txtA05Cat02.Multiline = True
        Me.txtA05Cat02.Name = "txtA05Cat02"
        Me.txtA05Cat02.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA05Cat02.Size = New System.Drawing.Size(520, 45)
        Me.txtA05Cat02.TabIndex = 50
        Me.txtA05Cat02.Text = ""
        Me.txtQ05Cat02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ05Cat02.Location = New System.Drawing.Point(200, 464)
        Me.txtQ05Cat02.Multiline = True
        Me.txtQ05Cat02.Name = "txtQ05Cat02"
        Me.txtQ05Cat02.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ05Cat02.Size = New System.Drawing.Size(520, 45)
        Me.txtQ05Cat02.TabIndex = 49
        Me.txtQ05Cat02.Text = ""
        Me.lblA05Cat02.Location = New System.Drawing.Point(160, 512)
        Me.lblA05Cat02.Name = "lblA05Cat02"
        Me.lblA05Cat02.Size = New System.Drawing.Size(41, 16)
        Me.lblA05Cat02.TabIndex = 48
        Me.lblA05Cat02.Text = "Ans:"
        Me.lblQ05Cat02.Location = New System.Drawing.Point(144, 464)
        Me.lblQ05Cat02.Name = "lblQ05Cat02"
        Me.lblQ05Cat02.Size = New System.Drawing.Size(52, 14)
        Me.lblQ05Cat02.TabIndex = 47
        Me.lblQ05Cat02.Text = "Quest.:"
        Me.dec05Cat02.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec05Cat02.Location = New System.Drawing.Point(16, 464)
        Me.dec05Cat02.Name = "dec05Cat02"
        Me.dec05Cat02.Size = New System.Drawing.Size(120, 81)
        Me.dec05Cat02.TabIndex = 46
        Me.dec05Cat02.TabStop = False
        Me.dec05Cat02.Text = "500"
        Me.dec05Cat02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chkC2Dbl4.Location = New System.Drawing.Point(144, 432)
        Me.chkC2Dbl4.Name = "chkC2Dbl4"
        Me.chkC2Dbl4.Size = New System.Drawing.Size(48, 17)
        Me.chkC2Dbl4.TabIndex = 45
        Me.chkC2Dbl4.TabStop = False
        Me.chkC2Dbl4.Text = "Dbl"
        Me.oleA04Cat02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA04Cat02.ContextMenu = Me.mnuPicture
        Me.oleA04Cat02.Location = New System.Drawing.Point(752, 408)
        Me.oleA04Cat02.Name = "oleA04Cat02"
        Me.oleA04Cat02.Size = New System.Drawing.Size(48, 48)
        Me.oleA04Cat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA04Cat02.TabIndex = 44
        Me.oleA04Cat02.TabStop = False
        Me.oleQ04Cat02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ04Cat02.ContextMenu = Me.mnuPicture
        Me.oleQ04Cat02.Location = New System.Drawing.Point(752, 360)
        Me.oleQ04Cat02.Name = "oleQ04Cat02"
        Me.oleQ04Cat02.Size = New System.Drawing.Size(48, 48)
        Me.oleQ04Cat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ04Cat02.TabIndex = 43
        Me.oleQ04Cat02.TabStop = False
        Me.txtA04Cat02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA04Cat02.Location = New System.Drawing.Point(200, 408)
        Me.txtA04Cat02.Multiline = True
        Me.txtA04Cat02.Name = "txtA04Cat02"
        Me.txtA04Cat02.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA04Cat02.Size = New System.Drawing.Size(520, 45)
        Me.txtA04Cat02.TabIndex = 42
        Me.txtA04Cat02.Text = ""
        Me.txtQ04Cat02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ04Cat02.Location = New System.Drawing.Point(200, 360)
        Me.txtQ04Cat02.Multiline = True
        Me.txtQ04Cat02.Name = "txtQ04Cat02"
        Me.txtQ04Cat02.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ04Cat02.Size = New System.Drawing.Size(520, 45)
        Me.txtQ04Cat02.TabIndex = 41
        Me.txtQ04Cat02.Text = ""
        Me.lblA04Cat02.Location = New System.Drawing.Point(160, 408)
        Me.lblA04Cat02.Name = "lblA04Cat02"
        Me.lblA04Cat02.Size = New System.Drawing.Size(41, 16)
        Me.lblA04Cat02.TabIndex = 40
        Me.lblA04Cat02.Text = "Ans:"
        Me.lblQ04Cat02.Location = New System.Drawing.Point(144, 368)
        Me.lblQ04Cat02.Name = "lblQ04Cat02"
        Me.lblQ04Cat02.Size = New System.Drawing.Size(52, 14)
        Me.lblQ04Cat02.TabIndex = 39
        Me.lblQ04Cat02.Text = "Quest.:"
        Me.dec04Cat02.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec04Cat02.Location = New System.Drawing.Point(16, 360)
        Me.dec04Cat02.Name = "dec04Cat02"
        Me.dec04Cat02.Size = New System.Drawing.Size(120, 81)
        Me.dec04Cat02.TabIndex = 38
        Me.dec04Cat02.TabStop = False
        Me.dec04Cat02.Text = "400"
        Me.dec04Cat02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chkC2Dbl3.Location = New System.Drawing.Point(144, 328)
        Me.chkC2Dbl3.Name = "chkC2Dbl3"
        Me.chkC2Dbl3.Size = New System.Drawing.Size(48, 17)
        Me.chkC2Dbl3.TabIndex = 37
        Me.chkC2Dbl3.TabStop = False
        Me.chkC2Dbl3.Text = "Dbl"
        Me.oleA03Cat02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA03Cat02.ContextMenu = Me.mnuPicture
        Me.oleA03Cat02.Location = New System.Drawing.Point(752, 304)
        Me.oleA03Cat02.Name = "oleA03Cat02"
        Me.oleA03Cat02.Size = New System.Drawing.Size(48, 48)
        Me.oleA03Cat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA03Cat02.TabIndex = 36
        Me.oleA03Cat02.TabStop = False
        Me.oleQ03Cat02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ03Cat02.ContextMenu = Me.mnuPicture
        Me.oleQ03Cat02.Location = New System.Drawing.Point(752, 256)
        Me.oleQ03Cat02.Name = "oleQ03Cat02"
        Me.oleQ03Cat02.Size = New System.Drawing.Size(48, 48)
        Me.oleQ03Cat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ03Cat02.TabIndex = 35
        Me.oleQ03Cat02.TabStop = False
        Me.txtA03Cat02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA03Cat02.Location = New System.Drawing.Point(200, 304)
        Me.txtA03Cat02.Multiline = True
        Me.txtA03Cat02.Name = "txtA03Cat02"
        Me.txtA03Cat02.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA03Cat02.Size = New System.Drawing.Size(520, 45)
        Me.txtA03Cat02.TabIndex = 34
        Me.txtA03Cat02.Text = ""
        Me.txtQ03Cat02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ03Cat02.Location = New System.Drawing.Point(200, 256)
        Me.txtQ03Cat02.Multiline = True
        Me.txtQ03Cat02.Name = "txtQ03Cat02"
        Me.txtQ03Cat02.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ03Cat02.Size = New System.Drawing.Size(520, 45)
        Me.txtQ03Cat02.TabIndex = 33
        Me.txtQ03Cat02.Text = ""
        Me.lblA03Cat02.Location = New System.Drawing.Point(160, 304)
        Me.lblA03Cat02.Name = "lblA03Cat02"
        Me.lblA03Cat02.Size = New System.Drawing.Size(41, 16)
        Me.lblA03Cat02.TabIndex = 32
        Me.lblA03Cat02.Text = "Ans:"
        Me.lblQ03Cat02.Location = New System.Drawing.Point(144, 264)
        Me.lblQ03Cat02.Name = "lblQ03Cat02"
        Me.lblQ03Cat02.Size = New System.Drawing.Size(52, 14)
        Me.lblQ03Cat02.TabIndex = 31
        Me.lblQ03Cat02.Text = "Quest.:"
        Me.dec03Cat02.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec03Cat02.Location = New System.Drawing.Point(16, 256)
        Me.dec03Cat02.Name = "dec03Cat02"
        Me.dec03Cat02.Size = New System.Drawing.Size(120, 81)
        Me.dec03Cat02.TabIndex = 30
        Me.dec03Cat02.TabStop = False
        Me.dec03Cat02.Text = "300"
        Me.dec03Cat02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chkC2Dbl2.Location = New System.Drawing.Point(144, 224)
        Me.chkC2Dbl2.Name = "chkC2Dbl2"
        Me.chkC2Dbl2.Size = New System.Drawing.Size(48, 17)
        Me.chkC2Dbl2.TabIndex = 29
        Me.chkC2Dbl2.TabStop = False
        Me.chkC2Dbl2.Text = "Dbl"
        Me.oleA02Cat02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA02Cat02.ContextMenu = Me.mnuPicture
        Me.oleA02Cat02.Location = New System.Drawing.Point(752, 200)
        Me.oleA02Cat02.Name = "oleA02Cat02"
        Me.oleA02Cat02.Size = New System.Drawing.Size(48, 48)
        Me.oleA02Cat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA02Cat02.TabIndex = 28
        Me.oleA02Cat02.TabStop = False
        Me.oleQ02Cat02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ02Cat02.ContextMenu = Me.mnuPicture
        Me.oleQ02Cat02.Location = New System.Drawing.Point(752, 152)
        Me.oleQ02Cat02.Name = "oleQ02Cat02"
        Me.oleQ02Cat02.Size = New System.Drawing.Size(48, 48)
        Me.oleQ02Cat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ02Cat02.TabIndex = 27
        Me.oleQ02Cat02.TabStop = False
        Me.txtA02Cat02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA02Cat02.Location = New System.Drawing.Point(200, 200)
        Me.txtA02Cat02.Multiline = True
        Me.txtA02Cat02.Name = "txtA02Cat02"
        Me.txtA02Cat02.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA02Cat02.Size = New System.Drawing.Size(520, 45)
        Me.txtA02Cat02.TabIndex = 26
        Me.txtA02Cat02.Text = ""
        Me.txtQ02Cat02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ02Cat02.Location = New System.Drawing.Point(200, 152)
        Me.txtQ02Cat02.Multiline = True
        Me.txtQ02Cat02.Name = "txtQ02Cat02"
        Me.txtQ02Cat02.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ02Cat02.Size = New System.Drawing.Size(520, 45)
        Me.txtQ02Cat02.TabIndex = 25
        Me.txtQ02Cat02.Text = ""
        Me.lblA02Cat02.Location = New System.Drawing.Point(160, 200)
        Me.lblA02Cat02.Name = "lblA02Cat02"
        Me.lblA02Cat02.Size = New System.Drawing.Size(41, 16)
        Me.lblA02Cat02.TabIndex = 24
        Me.lblA02Cat02.Text = "Ans:"
        Me.lblQ02Cat02.Location = New System.Drawing.Point(144, 160)
        Me.lblQ02Cat02.Name = "lblQ02Cat02"
        Me.lblQ02Cat02.Size = New System.Drawing.Size(52, 14)
        Me.lblQ02Cat02.TabIndex = 23
        Me.lblQ02Cat02.Text = "Quest.:"
        Me.dec02Cat02.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec02Cat02.Location = New System.Drawing.Point(16, 152)
        Me.dec02Cat02.Name = "dec02Cat02"
        Me.dec02Cat02.Size = New System.Drawing.Size(120, 81)
        Me.dec02Cat02.TabIndex = 22
        Me.dec02Cat02.TabStop = False
        Me.dec02Cat02.Text = "200"
        Me.dec02Cat02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chkC2Dbl1.Location = New System.Drawing.Point(144, 120)
        Me.chkC2Dbl1.Name = "chkC2Dbl1"
        Me.chkC2Dbl1.Size = New System.Drawing.Size(48, 17)
        Me.chkC2Dbl1.TabIndex = 21
        Me.chkC2Dbl1.TabStop = False
        Me.chkC2Dbl1.Text = "Dbl"
        Me.oleA01Cat02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleA01Cat02.ContextMenu = Me.mnuPicture
        Me.oleA01Cat02.Location = New System.Drawing.Point(752, 96)
        Me.oleA01Cat02.Name = "oleA01Cat02"
        Me.oleA01Cat02.Size = New System.Drawing.Size(48, 48)
        Me.oleA01Cat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleA01Cat02.TabIndex = 20
        Me.oleA01Cat02.TabStop = False
        Me.oleQ01Cat02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oleQ01Cat02.ContextMenu = Me.mnuPicture
        Me.oleQ01Cat02.Location = New System.Drawing.Point(752, 48)
        Me.oleQ01Cat02.Name = "oleQ01Cat02"
        Me.oleQ01Cat02.Size = New System.Drawing.Size(48, 48)
        Me.oleQ01Cat02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oleQ01Cat02.TabIndex = 19
        Me.oleQ01Cat02.TabStop = False
        Me.txtA01Cat02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA01Cat02.Location = New System.Drawing.Point(200, 96)
        Me.txtA01Cat02.Multiline = True
        Me.txtA01Cat02.Name = "txtA01Cat02"
        Me.txtA01Cat02.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA01Cat02.Size = New System.Drawing.Size(520, 45)
        Me.txtA01Cat02.TabIndex = 18
        Me.txtA01Cat02.Text = ""
        Me.txtQ01Cat02.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ01Cat02.Location = New System.Drawing.Point(200, 48)
        Me.txtQ01Cat02.Multiline = True
        Me.txtQ01Cat02.Name = "txtQ01Cat02"
        Me.txtQ01Cat02.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ01Cat02.Size = New System.Drawing.Size(520, 45)
        Me.txtQ01Cat02.TabIndex = 17
        Me.txtQ01Cat02.Text = ""
        Me.lblA01Cat02.Location = New System.Drawing.Point(160, 96)
        Me.lblA01Cat02.Name = "lblA01Cat02"
        Me.lblA01Cat02.Size = New System.Drawing.Size(41, 16)
        Me.lblA01Cat02.TabIndex = 16
        Me.lblA01Cat02.Text = "Ans:"
        Me.lblQ01Cat02.Location = New System.Drawing.Point(144, 56)
        Me.lblQ01Cat02.Name = "lblQ01Cat02"
        Me.lblQ01Cat02.Size = New System.Drawing.Size(52, 14)
        Me.lblQ01Cat02.TabIndex = 15
        Me.lblQ01Cat02.Text = "Quest.:"
        Me.dec01Cat02.Font = New System.Drawing.Font("Arial Narrow", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dec01Cat02.Location = New System.Drawing.Point(16, 48)
        Me.dec01Cat02.Name = "dec01Cat02"
        Me.dec01Cat02.Size = New System.Drawing.Size(120, 81)
        Me.dec01Cat02.TabIndex = 14
        Me.dec01Cat02.TabStop = False
        Me.dec01Cat02.Text = "100"
        Me.dec01Cat02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTitleCat02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTitleCat02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitleCat02.Location = New System.Drawing.Point(200, 13)
        Me.txtTitleCat02.Name = "txtTitleCat02"
        Me.txtTitleCat02.Size = New System.Drawing.Size(511, 26)
        Me.txtTitleCat02.TabIndex = 13
        Me.txtTitleCat02.Text = ""
        Me.lblTitleCat02.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCat02.Location = New System.Drawing.Point(67, 15)
        Me.lblTitleCat02.Name = "lblTitleCat02"
        Me.lblTitleCat02.Size = New System.Drawing.Size(128, 23)
        Me.lblTitleCat02.TabIndex = 12
        Me.lblTitleCat02.Text = "Catagory Title:"
        '
        'tabCat03
        '
        Me.tabCat03.Controls.Add(Me.cmdPicA5C3)
        Me.tabCat03.Controls.Add(Me.cmdPicQ5C3)
        Me.tabCat03.Controls.Add(Me.cmdPicA4C3)
        Me.tabCat03.Controls.Add(Me.cmdPicQ4C3)
        Me.tabCat03.Controls.Add(Me.cmdPicA3C3)
        Me.tabCat03.Controls.Add(Me.cmdPicQ3C3)
        Me.tabCat03.Controls.Add(Me.cmdPicA2C3)
        Me.tabCat03.Controls.Add(Me.cmdPicQ2C3)
        Me.tabCat03.Controls.Add(Me.cmdPicA1C3)
        Me.tabCat03.Controls.Add(Me.cmdPicQ1C3)
        Me.tabCat03.Controls.Add(Me.chkC3Dbl5)
        Me.tabCat03.Controls.Add(Me.oleA05Cat03)
        Me.tabCat03.Controls.Add(Me.oleQ05Cat03)
        Me.tabCat03.Controls.Add(Me.txtA05Cat03)
        Me.tabCat03.Controls.Add(Me.txtQ05Cat03)
        Me.tabCat03.Controls.Add(Me.lblA05Cat03)
        Me.tabCat03.Controls.Add(Me.lblQ05Cat03)
        Me.tabCat03.Controls.Add(Me.dec05Cat03)
        Me.tabCat03.Controls.Add(Me.chkC3Dbl4)
        Me.tabCat03.Controls.Add(Me.oleA04Cat03)
        Me.tabCat03.Controls.Add(Me.oleQ04Cat03)
        Me.tabCat03.Controls.Add(Me.txtA04Cat03)
        Me.tabCat03.Controls.Add(Me.txtQ04Cat03)
        Me.tabCat03.Controls.Add(Me.lblA04Cat03)
        Me.tabCat03.Controls.Add(Me.lblQ04Cat03)
        Me.tabCat03.Controls.Add(Me.dec04Cat03)
        Me.tabCat03.Controls.Add(Me.chkC3Dbl3)
        Me.tabCat03.Controls.Add(Me.oleA03Cat03)
        Me.tabCat03.Controls.Add(Me.oleQ03Cat03)
        Me.tabCat03.Controls.Add(Me.txtA03Cat03)
        Me.tabCat03.Controls.Add(Me.txtQ03Cat03)
        Me.tabCat03.Controls.Add(Me.lblA03Cat03)
        Me.tabCat03.Controls.Add(Me.lblQ03Cat03)
        Me.tabCat03.Controls.Add(Me.dec03Cat03)
        Me.tabCat03.Controls.Add(Me.chkC3Dbl2)
        Me.tabCat03.Controls.Add(Me.oleA02Cat03)
        Me.tabCat03.Controls.Add(Me.oleQ02Cat03)
        Me.tabCat03.Controls.Add(Me.txtA02Cat03)
    End Sub

#End Region

End Class
