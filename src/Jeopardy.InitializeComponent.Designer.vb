Partial Public Class Jeopardy
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Jeopardy))
        Me.pnlCat01 = New System.Windows.Forms.Panel()
        Me.cmdCat1Val5 = New System.Windows.Forms.Button()
        Me.cmdCat1Val4 = New System.Windows.Forms.Button()
        Me.cmdCat1Val3 = New System.Windows.Forms.Button()
        Me.cmdCat1Val2 = New System.Windows.Forms.Button()
        Me.cmdCat1Val1 = New System.Windows.Forms.Button()
        Me.lblCat01 = New System.Windows.Forms.Label()
        Me.pnlCat02 = New System.Windows.Forms.Panel()
        Me.cmdCat2Val5 = New System.Windows.Forms.Button()
        Me.cmdCat2Val4 = New System.Windows.Forms.Button()
        Me.cmdCat2Val3 = New System.Windows.Forms.Button()
        Me.cmdCat2Val2 = New System.Windows.Forms.Button()
        Me.cmdCat2Val1 = New System.Windows.Forms.Button()
        Me.lblCat02 = New System.Windows.Forms.Label()
        Me.pnlCat03 = New System.Windows.Forms.Panel()
        Me.cmdCat3Val5 = New System.Windows.Forms.Button()
        Me.cmdCat3Val4 = New System.Windows.Forms.Button()
        Me.cmdCat3Val3 = New System.Windows.Forms.Button()
        Me.cmdCat3Val2 = New System.Windows.Forms.Button()
        Me.cmdCat3Val1 = New System.Windows.Forms.Button()
        Me.lblCat03 = New System.Windows.Forms.Label()
        Me.pnlCat04 = New System.Windows.Forms.Panel()
        Me.cmdCat4Val5 = New System.Windows.Forms.Button()
        Me.cmdCat4Val4 = New System.Windows.Forms.Button()
        Me.cmdCat4Val3 = New System.Windows.Forms.Button()
        Me.cmdCat4Val2 = New System.Windows.Forms.Button()
        Me.cmdCat4Val1 = New System.Windows.Forms.Button()
        Me.lblCat04 = New System.Windows.Forms.Label()
        Me.pnlCat05 = New System.Windows.Forms.Panel()
        Me.cmdCat5Val5 = New System.Windows.Forms.Button()
        Me.cmdCat5Val4 = New System.Windows.Forms.Button()
        Me.cmdCat5Val3 = New System.Windows.Forms.Button()
        Me.cmdCat5Val2 = New System.Windows.Forms.Button()
        Me.cmdCat5Val1 = New System.Windows.Forms.Button()
        Me.lblCat05 = New System.Windows.Forms.Label()
        Me.pnlCat06 = New System.Windows.Forms.Panel()
        Me.cmdCat6Val5 = New System.Windows.Forms.Button()
        Me.cmdCat6Val4 = New System.Windows.Forms.Button()
        Me.cmdCat6Val3 = New System.Windows.Forms.Button()
        Me.cmdCat6Val2 = New System.Windows.Forms.Button()
        Me.cmdCat6Val1 = New System.Windows.Forms.Button()
        Me.lblCat06 = New System.Windows.Forms.Label()
        Me.lblTeam01 = New System.Windows.Forms.Button()
        Me.lblTeam02 = New System.Windows.Forms.Button()
        Me.lblTeam03 = New System.Windows.Forms.Button()
        Me.lblTeam04 = New System.Windows.Forms.Button()
        Me.pnlCat01.SuspendLayout()
        Me.pnlCat02.SuspendLayout()
        Me.pnlCat03.SuspendLayout()
        Me.pnlCat04.SuspendLayout()
        Me.pnlCat05.SuspendLayout()
        Me.pnlCat06.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCat01
        '
        Me.pnlCat01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCat01.Controls.Add(Me.cmdCat1Val5)
        Me.pnlCat01.Controls.Add(Me.cmdCat1Val4)
        Me.pnlCat01.Controls.Add(Me.cmdCat1Val3)
        Me.pnlCat01.Controls.Add(Me.cmdCat1Val2)
        Me.pnlCat01.Controls.Add(Me.cmdCat1Val1)
        Me.pnlCat01.Controls.Add(Me.lblCat01)
        Me.pnlCat01.Location = New System.Drawing.Point(20, 24)
        Me.pnlCat01.Name = "pnlCat01"
        Me.pnlCat01.Size = New System.Drawing.Size(160, 608)
        Me.pnlCat01.TabIndex = 0
        '
        'cmdCat1Val5
        '
        Me.cmdCat1Val5.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat1Val5.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat1Val5.Location = New System.Drawing.Point(14, 512)
        Me.cmdCat1Val5.Name = "cmdCat1Val5"
        Me.cmdCat1Val5.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat1Val5.TabIndex = 5
        Me.cmdCat1Val5.Text = "$500"
        '
        'cmdCat1Val4
        '
        Me.cmdCat1Val4.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat1Val4.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat1Val4.Location = New System.Drawing.Point(14, 415)
        Me.cmdCat1Val4.Name = "cmdCat1Val4"
        Me.cmdCat1Val4.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat1Val4.TabIndex = 4
        Me.cmdCat1Val4.Text = "$400"
        '
        'cmdCat1Val3
        '
        Me.cmdCat1Val3.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat1Val3.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat1Val3.Location = New System.Drawing.Point(14, 319)
        Me.cmdCat1Val3.Name = "cmdCat1Val3"
        Me.cmdCat1Val3.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat1Val3.TabIndex = 3
        Me.cmdCat1Val3.Text = "$300"
        '
        'cmdCat1Val2
        '
        Me.cmdCat1Val2.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat1Val2.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat1Val2.Location = New System.Drawing.Point(14, 223)
        Me.cmdCat1Val2.Name = "cmdCat1Val2"
        Me.cmdCat1Val2.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat1Val2.TabIndex = 2
        Me.cmdCat1Val2.Text = "$200"
        '
        'cmdCat1Val1
        '
        Me.cmdCat1Val1.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat1Val1.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat1Val1.Location = New System.Drawing.Point(13, 127)
        Me.cmdCat1Val1.Name = "cmdCat1Val1"
        Me.cmdCat1Val1.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat1Val1.TabIndex = 1
        Me.cmdCat1Val1.Text = "$100"
        '
        'lblCat01
        '
        Me.lblCat01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCat01.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat01.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat01.Location = New System.Drawing.Point(-1, -1)
        Me.lblCat01.Name = "lblCat01"
        Me.lblCat01.Size = New System.Drawing.Size(161, 113)
        Me.lblCat01.TabIndex = 0
        Me.lblCat01.Text = "lblCat01"
        Me.lblCat01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCat02
        '
        Me.pnlCat02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCat02.Controls.Add(Me.cmdCat2Val5)
        Me.pnlCat02.Controls.Add(Me.cmdCat2Val4)
        Me.pnlCat02.Controls.Add(Me.cmdCat2Val3)
        Me.pnlCat02.Controls.Add(Me.cmdCat2Val2)
        Me.pnlCat02.Controls.Add(Me.cmdCat2Val1)
        Me.pnlCat02.Controls.Add(Me.lblCat02)
        Me.pnlCat02.Location = New System.Drawing.Point(180, 24)
        Me.pnlCat02.Name = "pnlCat02"
        Me.pnlCat02.Size = New System.Drawing.Size(160, 608)
        Me.pnlCat02.TabIndex = 1
        '
        'cmdCat2Val5
        '
        Me.cmdCat2Val5.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat2Val5.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat2Val5.Location = New System.Drawing.Point(14, 512)
        Me.cmdCat2Val5.Name = "cmdCat2Val5"
        Me.cmdCat2Val5.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat2Val5.TabIndex = 10
        Me.cmdCat2Val5.Text = "$500"
        '
        'cmdCat2Val4
        '
        Me.cmdCat2Val4.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat2Val4.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat2Val4.Location = New System.Drawing.Point(14, 415)
        Me.cmdCat2Val4.Name = "cmdCat2Val4"
        Me.cmdCat2Val4.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat2Val4.TabIndex = 9
        Me.cmdCat2Val4.Text = "$400"
        '
        'cmdCat2Val3
        '
        Me.cmdCat2Val3.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat2Val3.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat2Val3.Location = New System.Drawing.Point(14, 319)
        Me.cmdCat2Val3.Name = "cmdCat2Val3"
        Me.cmdCat2Val3.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat2Val3.TabIndex = 8
        Me.cmdCat2Val3.Text = "$300"
        '
        'cmdCat2Val2
        '
        Me.cmdCat2Val2.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat2Val2.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat2Val2.Location = New System.Drawing.Point(14, 223)
        Me.cmdCat2Val2.Name = "cmdCat2Val2"
        Me.cmdCat2Val2.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat2Val2.TabIndex = 7
        Me.cmdCat2Val2.Text = "$200"
        '
        'cmdCat2Val1
        '
        Me.cmdCat2Val1.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat2Val1.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat2Val1.Location = New System.Drawing.Point(13, 127)
        Me.cmdCat2Val1.Name = "cmdCat2Val1"
        Me.cmdCat2Val1.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat2Val1.TabIndex = 6
        Me.cmdCat2Val1.Text = "$100"
        '
        'lblCat02
        '
        Me.lblCat02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCat02.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat02.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat02.Location = New System.Drawing.Point(-1, -1)
        Me.lblCat02.Name = "lblCat02"
        Me.lblCat02.Size = New System.Drawing.Size(161, 113)
        Me.lblCat02.TabIndex = 1
        Me.lblCat02.Text = "lblCat02"
        Me.lblCat02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCat03
        '
        Me.pnlCat03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCat03.Controls.Add(Me.cmdCat3Val5)
        Me.pnlCat03.Controls.Add(Me.cmdCat3Val4)
        Me.pnlCat03.Controls.Add(Me.cmdCat3Val3)
        Me.pnlCat03.Controls.Add(Me.cmdCat3Val2)
        Me.pnlCat03.Controls.Add(Me.cmdCat3Val1)
        Me.pnlCat03.Controls.Add(Me.lblCat03)
        Me.pnlCat03.Location = New System.Drawing.Point(340, 24)
        Me.pnlCat03.Name = "pnlCat03"
        Me.pnlCat03.Size = New System.Drawing.Size(160, 608)
        Me.pnlCat03.TabIndex = 2
        '
        'cmdCat3Val5
        '
        Me.cmdCat3Val5.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat3Val5.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat3Val5.Location = New System.Drawing.Point(14, 512)
        Me.cmdCat3Val5.Name = "cmdCat3Val5"
        Me.cmdCat3Val5.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat3Val5.TabIndex = 10
        Me.cmdCat3Val5.Text = "$500"
        '
        'cmdCat3Val4
        '
        Me.cmdCat3Val4.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat3Val4.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat3Val4.Location = New System.Drawing.Point(14, 415)
        Me.cmdCat3Val4.Name = "cmdCat3Val4"
        Me.cmdCat3Val4.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat3Val4.TabIndex = 9
        Me.cmdCat3Val4.Text = "$400"
        '
        'cmdCat3Val3
        '
        Me.cmdCat3Val3.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat3Val3.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat3Val3.Location = New System.Drawing.Point(14, 319)
        Me.cmdCat3Val3.Name = "cmdCat3Val3"
        Me.cmdCat3Val3.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat3Val3.TabIndex = 8
        Me.cmdCat3Val3.Text = "$300"
        '
        'cmdCat3Val2
        '
        Me.cmdCat3Val2.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat3Val2.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat3Val2.Location = New System.Drawing.Point(14, 223)
        Me.cmdCat3Val2.Name = "cmdCat3Val2"
        Me.cmdCat3Val2.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat3Val2.TabIndex = 7
        Me.cmdCat3Val2.Text = "$200"
        '
        'cmdCat3Val1
        '
        Me.cmdCat3Val1.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat3Val1.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat3Val1.Location = New System.Drawing.Point(13, 127)
        Me.cmdCat3Val1.Name = "cmdCat3Val1"
        Me.cmdCat3Val1.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat3Val1.TabIndex = 6
        Me.cmdCat3Val1.Text = "$100"
        '
        'lblCat03
        '
        Me.lblCat03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCat03.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat03.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat03.Location = New System.Drawing.Point(-1, -1)
        Me.lblCat03.Name = "lblCat03"
        Me.lblCat03.Size = New System.Drawing.Size(161, 113)
        Me.lblCat03.TabIndex = 1
        Me.lblCat03.Text = "lblCat03"
        Me.lblCat03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCat04
        '
        Me.pnlCat04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCat04.Controls.Add(Me.cmdCat4Val5)
        Me.pnlCat04.Controls.Add(Me.cmdCat4Val4)
        Me.pnlCat04.Controls.Add(Me.cmdCat4Val3)
        Me.pnlCat04.Controls.Add(Me.cmdCat4Val2)
        Me.pnlCat04.Controls.Add(Me.cmdCat4Val1)
        Me.pnlCat04.Controls.Add(Me.lblCat04)
        Me.pnlCat04.Location = New System.Drawing.Point(500, 24)
        Me.pnlCat04.Name = "pnlCat04"
        Me.pnlCat04.Size = New System.Drawing.Size(160, 608)
        Me.pnlCat04.TabIndex = 3
        '
        'cmdCat4Val5
        '
        Me.cmdCat4Val5.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat4Val5.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat4Val5.Location = New System.Drawing.Point(14, 512)
        Me.cmdCat4Val5.Name = "cmdCat4Val5"
        Me.cmdCat4Val5.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat4Val5.TabIndex = 10
        Me.cmdCat4Val5.Text = "$500"
        '
        'cmdCat4Val4
        '
        Me.cmdCat4Val4.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat4Val4.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat4Val4.Location = New System.Drawing.Point(14, 415)
        Me.cmdCat4Val4.Name = "cmdCat4Val4"
        Me.cmdCat4Val4.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat4Val4.TabIndex = 9
        Me.cmdCat4Val4.Text = "$400"
        '
        'cmdCat4Val3
        '
        Me.cmdCat4Val3.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat4Val3.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat4Val3.Location = New System.Drawing.Point(14, 319)
        Me.cmdCat4Val3.Name = "cmdCat4Val3"
        Me.cmdCat4Val3.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat4Val3.TabIndex = 8
        Me.cmdCat4Val3.Text = "$300"
        '
        'cmdCat4Val2
        '
        Me.cmdCat4Val2.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat4Val2.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat4Val2.Location = New System.Drawing.Point(14, 223)
        Me.cmdCat4Val2.Name = "cmdCat4Val2"
        Me.cmdCat4Val2.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat4Val2.TabIndex = 7
        Me.cmdCat4Val2.Text = "$200"
        '
        'cmdCat4Val1
        '
        Me.cmdCat4Val1.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat4Val1.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat4Val1.Location = New System.Drawing.Point(13, 127)
        Me.cmdCat4Val1.Name = "cmdCat4Val1"
        Me.cmdCat4Val1.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat4Val1.TabIndex = 6
        Me.cmdCat4Val1.Text = "$100"
        '
        'lblCat04
        '
        Me.lblCat04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCat04.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat04.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat04.Location = New System.Drawing.Point(-1, -1)
        Me.lblCat04.Name = "lblCat04"
        Me.lblCat04.Size = New System.Drawing.Size(161, 113)
        Me.lblCat04.TabIndex = 1
        Me.lblCat04.Text = "lblCat04"
        Me.lblCat04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCat05
        '
        Me.pnlCat05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCat05.Controls.Add(Me.cmdCat5Val5)
        Me.pnlCat05.Controls.Add(Me.cmdCat5Val4)
        Me.pnlCat05.Controls.Add(Me.cmdCat5Val3)
        Me.pnlCat05.Controls.Add(Me.cmdCat5Val2)
        Me.pnlCat05.Controls.Add(Me.cmdCat5Val1)
        Me.pnlCat05.Controls.Add(Me.lblCat05)
        Me.pnlCat05.Location = New System.Drawing.Point(660, 24)
        Me.pnlCat05.Name = "pnlCat05"
        Me.pnlCat05.Size = New System.Drawing.Size(160, 608)
        Me.pnlCat05.TabIndex = 4
        '
        'cmdCat5Val5
        '
        Me.cmdCat5Val5.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat5Val5.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat5Val5.Location = New System.Drawing.Point(14, 512)
        Me.cmdCat5Val5.Name = "cmdCat5Val5"
        Me.cmdCat5Val5.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat5Val5.TabIndex = 10
        Me.cmdCat5Val5.Text = "$500"
        '
        'cmdCat5Val4
        '
        Me.cmdCat5Val4.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat5Val4.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat5Val4.Location = New System.Drawing.Point(14, 415)
        Me.cmdCat5Val4.Name = "cmdCat5Val4"
        Me.cmdCat5Val4.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat5Val4.TabIndex = 9
        Me.cmdCat5Val4.Text = "$400"
        '
        'cmdCat5Val3
        '
        Me.cmdCat5Val3.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat5Val3.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat5Val3.Location = New System.Drawing.Point(14, 319)
        Me.cmdCat5Val3.Name = "cmdCat5Val3"
        Me.cmdCat5Val3.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat5Val3.TabIndex = 8
        Me.cmdCat5Val3.Text = "$300"
        '
        'cmdCat5Val2
        '
        Me.cmdCat5Val2.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat5Val2.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat5Val2.Location = New System.Drawing.Point(14, 223)
        Me.cmdCat5Val2.Name = "cmdCat5Val2"
        Me.cmdCat5Val2.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat5Val2.TabIndex = 7
        Me.cmdCat5Val2.Text = "$200"
        '
        'cmdCat5Val1
        '
        Me.cmdCat5Val1.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat5Val1.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat5Val1.Location = New System.Drawing.Point(13, 127)
        Me.cmdCat5Val1.Name = "cmdCat5Val1"
        Me.cmdCat5Val1.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat5Val1.TabIndex = 6
        Me.cmdCat5Val1.Text = "$100"
        '
        'lblCat05
        '
        Me.lblCat05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCat05.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat05.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat05.Location = New System.Drawing.Point(-1, -1)
        Me.lblCat05.Name = "lblCat05"
        Me.lblCat05.Size = New System.Drawing.Size(161, 113)
        Me.lblCat05.TabIndex = 1
        Me.lblCat05.Text = "lblCat05"
        Me.lblCat05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCat06
        '
        Me.pnlCat06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCat06.Controls.Add(Me.cmdCat6Val5)
        Me.pnlCat06.Controls.Add(Me.cmdCat6Val4)
        Me.pnlCat06.Controls.Add(Me.cmdCat6Val3)
        Me.pnlCat06.Controls.Add(Me.cmdCat6Val2)
        Me.pnlCat06.Controls.Add(Me.cmdCat6Val1)
        Me.pnlCat06.Controls.Add(Me.lblCat06)
        Me.pnlCat06.Location = New System.Drawing.Point(820, 24)
        Me.pnlCat06.Name = "pnlCat06"
        Me.pnlCat06.Size = New System.Drawing.Size(160, 608)
        Me.pnlCat06.TabIndex = 5
        '
        'cmdCat6Val5
        '
        Me.cmdCat6Val5.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat6Val5.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat6Val5.Location = New System.Drawing.Point(14, 512)
        Me.cmdCat6Val5.Name = "cmdCat6Val5"
        Me.cmdCat6Val5.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat6Val5.TabIndex = 10
        Me.cmdCat6Val5.Text = "$500"
        '
        'cmdCat6Val4
        '
        Me.cmdCat6Val4.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat6Val4.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat6Val4.Location = New System.Drawing.Point(14, 415)
        Me.cmdCat6Val4.Name = "cmdCat6Val4"
        Me.cmdCat6Val4.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat6Val4.TabIndex = 9
        Me.cmdCat6Val4.Text = "$400"
        '
        'cmdCat6Val3
        '
        Me.cmdCat6Val3.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat6Val3.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat6Val3.Location = New System.Drawing.Point(14, 319)
        Me.cmdCat6Val3.Name = "cmdCat6Val3"
        Me.cmdCat6Val3.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat6Val3.TabIndex = 8
        Me.cmdCat6Val3.Text = "$300"
        '
        'cmdCat6Val2
        '
        Me.cmdCat6Val2.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat6Val2.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat6Val2.Location = New System.Drawing.Point(14, 223)
        Me.cmdCat6Val2.Name = "cmdCat6Val2"
        Me.cmdCat6Val2.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat6Val2.TabIndex = 7
        Me.cmdCat6Val2.Text = "$200"
        '
        'cmdCat6Val1
        '
        Me.cmdCat6Val1.Font = New System.Drawing.Font("Arial Narrow", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCat6Val1.ForeColor = System.Drawing.Color.Lime
        Me.cmdCat6Val1.Location = New System.Drawing.Point(13, 127)
        Me.cmdCat6Val1.Name = "cmdCat6Val1"
        Me.cmdCat6Val1.Size = New System.Drawing.Size(131, 82)
        Me.cmdCat6Val1.TabIndex = 6
        Me.cmdCat6Val1.Text = "$100"
        '
        'lblCat06
        '
        Me.lblCat06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCat06.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat06.ForeColor = System.Drawing.Color.Yellow
        Me.lblCat06.Location = New System.Drawing.Point(-1, -1)
        Me.lblCat06.Name = "lblCat06"
        Me.lblCat06.Size = New System.Drawing.Size(161, 113)
        Me.lblCat06.TabIndex = 1
        Me.lblCat06.Text = "lblCat06"
        Me.lblCat06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTeam01
        '
        Me.lblTeam01.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.lblTeam01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTeam01.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeam01.Location = New System.Drawing.Point(21, 649)
        Me.lblTeam01.Name = "lblTeam01"
        Me.lblTeam01.Size = New System.Drawing.Size(220, 64)
        Me.lblTeam01.TabIndex = 14
        Me.lblTeam01.Text = "Team 01:  Winnings"
        '
        'lblTeam02
        '
        Me.lblTeam02.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.lblTeam02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTeam02.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeam02.Location = New System.Drawing.Point(269, 649)
        Me.lblTeam02.Name = "lblTeam02"
        Me.lblTeam02.Size = New System.Drawing.Size(220, 64)
        Me.lblTeam02.TabIndex = 15
        Me.lblTeam02.Text = "Team 02 : Winnings"
        '
        'lblTeam03
        '
        Me.lblTeam03.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.lblTeam03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTeam03.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeam03.Location = New System.Drawing.Point(512, 649)
        Me.lblTeam03.Name = "lblTeam03"
        Me.lblTeam03.Size = New System.Drawing.Size(220, 64)
        Me.lblTeam03.TabIndex = 16
        Me.lblTeam03.Text = "Team 03 : Winnings"
        '
        'lblTeam04
        '
        Me.lblTeam04.BackColor = System.Drawing.Color.MediumSpringGreen
        Me.lblTeam04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTeam04.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeam04.Location = New System.Drawing.Point(760, 649)
        Me.lblTeam04.Name = "lblTeam04"
        Me.lblTeam04.Size = New System.Drawing.Size(220, 64)
        Me.lblTeam04.TabIndex = 17
        Me.lblTeam04.Text = "Team 42 : Winnings"
        '
        'Jeopardy
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(0, Byte), CType(0, Byte), CType(192, Byte))
        Me.ClientSize = New System.Drawing.Size(1000, 734)
        Me.Controls.Add(Me.lblTeam04)
        Me.Controls.Add(Me.lblTeam03)
        Me.Controls.Add(Me.lblTeam02)
        Me.Controls.Add(Me.lblTeam01)
        Me.Controls.Add(Me.pnlCat06)
        Me.Controls.Add(Me.pnlCat05)
        Me.Controls.Add(Me.pnlCat04)
        Me.Controls.Add(Me.pnlCat03)
        Me.Controls.Add(Me.pnlCat02)
        Me.Controls.Add(Me.pnlCat01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Jeopardy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jeopardy"
        Me.pnlCat01.ResumeLayout(False)
        Me.pnlCat02.ResumeLayout(False)
        Me.pnlCat03.ResumeLayout(False)
        Me.pnlCat04.ResumeLayout(False)
        Me.pnlCat05.ResumeLayout(False)
        Me.pnlCat06.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
