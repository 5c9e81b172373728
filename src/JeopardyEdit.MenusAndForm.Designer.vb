Partial Public Class JeopardyEdit
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeMenusAndForm()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JeopardyEdit))
        '
        'oleQ01Cat07
        '
        Me.oleQ01Cat07.Size = New System.Drawing.Size(229, 229)
        Me.oleQ01Cat07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.oleQ01Cat07.TabIndex = 18
        Me.oleQ01Cat07.TabStop = False
        '
        'txtA01Cat07
        '
        Me.txtA01Cat07.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA01Cat07.Location = New System.Drawing.Point(117, 296)
        Me.txtA01Cat07.Multiline = True
        Me.txtA01Cat07.Name = "txtA01Cat07"
        Me.txtA01Cat07.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtA01Cat07.Size = New System.Drawing.Size(405, 229)
        Me.txtA01Cat07.TabIndex = 17
        Me.txtA01Cat07.Text = ""
        '
        'txtQ01Cat07
        '
        Me.txtQ01Cat07.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ01Cat07.Location = New System.Drawing.Point(117, 57)
        Me.txtQ01Cat07.Multiline = True
        Me.txtQ01Cat07.Name = "txtQ01Cat07"
        Me.txtQ01Cat07.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQ01Cat07.Size = New System.Drawing.Size(405, 229)
        Me.txtQ01Cat07.TabIndex = 16
        Me.txtQ01Cat07.Text = ""
        '
        'lblA01Cat07
        '
        Me.lblA01Cat07.Location = New System.Drawing.Point(63, 299)
        Me.lblA01Cat07.Name = "lblA01Cat07"
        Me.lblA01Cat07.Size = New System.Drawing.Size(35, 17)
        Me.lblA01Cat07.TabIndex = 15
        Me.lblA01Cat07.Text = "Ans:"
        '
        'lblQ01Cat07
        '
        Me.lblQ01Cat07.Location = New System.Drawing.Point(46, 62)
        Me.lblQ01Cat07.Name = "lblQ01Cat07"
        Me.lblQ01Cat07.Size = New System.Drawing.Size(52, 14)
        Me.lblQ01Cat07.TabIndex = 14
        Me.lblQ01Cat07.Text = "Quest.:"
        '
        'txtTitleCat07
        '
        Me.txtTitleCat07.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.txtTitleCat07.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitleCat07.Location = New System.Drawing.Point(200, 13)
        Me.txtTitleCat07.Name = "txtTitleCat07"
        Me.txtTitleCat07.Size = New System.Drawing.Size(511, 26)
        Me.txtTitleCat07.TabIndex = 13
        Me.txtTitleCat07.Text = ""
        '
        'lblTitleCat07
        '
        Me.lblTitleCat07.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleCat07.Location = New System.Drawing.Point(67, 15)
        Me.lblTitleCat07.Name = "lblTitleCat07"
        Me.lblTitleCat07.Size = New System.Drawing.Size(128, 23)
        Me.lblTitleCat07.TabIndex = 12
        Me.lblTitleCat07.Text = "Catagory Title:"
        '
        'mnuMainEdit
        '
        Me.mnuMainEdit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuEdit, Me.mnuView, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNew, Me.mnuFileLine01, Me.mnuSave, Me.MenuItem2, Me.mnuClose, Me.mnuFileLine02, Me.mnuPrint, Me.mnuFileLine03, Me.mnuExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuNew
        '
        Me.mnuNew.Index = 0
        Me.mnuNew.Text = "&New"
        '
        'mnuFileLine01
        '
        Me.mnuFileLine01.Index = 1
        Me.mnuFileLine01.Text = "-"
        '
        'mnuSave
        '
        Me.mnuSave.Index = 2
        Me.mnuSave.Text = "&Save"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 3
        Me.MenuItem2.Text = "-"
        '
        'mnuClose
        '
        Me.mnuClose.Index = 4
        Me.mnuClose.Text = "&Close"
        '
        'mnuFileLine02
        '
        Me.mnuFileLine02.Index = 5
        Me.mnuFileLine02.Text = "-"
        '
        'mnuPrint
        '
        Me.mnuPrint.Index = 6
        Me.mnuPrint.Text = "Print Preview"
        '
        'mnuFileLine03
        '
        Me.mnuFileLine03.Index = 7
        Me.mnuFileLine03.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 8
        Me.mnuExit.Text = "Exit"
        '
        'mnuEdit
        '
        Me.mnuEdit.Index = 1
        Me.mnuEdit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuUndo, Me.mnuEditLine01, Me.mnuCut, Me.mnuCopy, Me.mnuPaste, Me.mnuEditLine2, Me.mnuDeleteRec})
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuUndo
        '
        Me.mnuUndo.Index = 0
        Me.mnuUndo.Text = "Undo"
        '
        'mnuEditLine01
        '
        Me.mnuEditLine01.Index = 1
        Me.mnuEditLine01.Text = "-"
        '
        'mnuCut
        '
        Me.mnuCut.Index = 2
        Me.mnuCut.Text = "Cut"
        '
        'mnuCopy
        '
        Me.mnuCopy.Index = 3
        Me.mnuCopy.Text = "Copy"
        '
        'mnuPaste
        '
        Me.mnuPaste.Index = 4
        Me.mnuPaste.Text = "Paste"
        '
        'mnuEditLine2
        '
        Me.mnuEditLine2.Index = 5
        Me.mnuEditLine2.Text = "-"
        '
        'mnuDeleteRec
        '
        Me.mnuDeleteRec.Index = 6
        Me.mnuDeleteRec.Text = "&Delete:"
        '
        'mnuView
        '
        Me.mnuView.Index = 2
        Me.mnuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIndex})
        Me.mnuView.Text = "&View"
        '
        'mnuIndex
        '
        Me.mnuIndex.Index = 0
        Me.mnuIndex.Text = "Subject"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 3
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuInstructions, Me.mnuAbout})
        Me.mnuHelp.Text = "&Help"
        '
        'mnuInstructions
        '
        Me.mnuInstructions.Index = 0
        Me.mnuInstructions.Text = "Instructions"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 1
        Me.mnuAbout.Text = "About"
        '
        'lblTwoPart
        '
        Me.lblTwoPart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTwoPart.Location = New System.Drawing.Point(420, 16)
        Me.lblTwoPart.Name = "lblTwoPart"
        Me.lblTwoPart.Size = New System.Drawing.Size(124, 23)
        Me.lblTwoPart.TabIndex = 2
        Me.lblTwoPart.Text = "Two Part Mode"
        '
        'lblSubjGroup
        '
        Me.lblSubjGroup.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubjGroup.Location = New System.Drawing.Point(26, 16)
        Me.lblSubjGroup.Name = "lblSubjGroup"
        Me.lblSubjGroup.Size = New System.Drawing.Size(128, 24)
        Me.lblSubjGroup.TabIndex = 6
        Me.lblSubjGroup.Text = "Subject Title:"
        '
        'cboSubjGroup
        '
        Me.cboSubjGroup.Location = New System.Drawing.Point(157, 16)
        Me.cboSubjGroup.Name = "cboSubjGroup"
        Me.cboSubjGroup.Size = New System.Drawing.Size(245, 21)
        Me.cboSubjGroup.TabIndex = 7
        '
        'txtSubjGroup
        '
        Me.txtSubjGroup.BackColor = System.Drawing.Color.Yellow
        Me.txtSubjGroup.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubjGroup.Location = New System.Drawing.Point(156, 16)
        Me.txtSubjGroup.Name = "txtSubjGroup"
        Me.txtSubjGroup.Size = New System.Drawing.Size(245, 22)
        Me.txtSubjGroup.TabIndex = 0
        Me.txtSubjGroup.Text = ""
        Me.txtSubjGroup.Visible = False
        '
        'chkTwoPart
        '
        Me.chkTwoPart.Location = New System.Drawing.Point(550, 14)
        Me.chkTwoPart.Name = "chkTwoPart"
        Me.chkTwoPart.Size = New System.Drawing.Size(16, 24)
        Me.chkTwoPart.TabIndex = 3
        '
        'lblPartIdent
        '
        Me.lblPartIdent.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartIdent.Location = New System.Drawing.Point(605, 16)
        Me.lblPartIdent.Name = "lblPartIdent"
        Me.lblPartIdent.TabIndex = 4
        Me.lblPartIdent.Text = "Part One"
        Me.lblPartIdent.Visible = False
        '
        'cmdViewPart
        '
        Me.cmdViewPart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdViewPart.Location = New System.Drawing.Point(733, 15)
        Me.cmdViewPart.Name = "cmdViewPart"
        Me.cmdViewPart.Size = New System.Drawing.Size(107, 23)
        Me.cmdViewPart.TabIndex = 5
        Me.cmdViewPart.Text = "View Part 2"
        Me.cmdViewPart.Visible = False
        '
        'JeopardyEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(872, 689)
        Me.Controls.Add(Me.cmdViewPart)
        Me.Controls.Add(Me.lblPartIdent)
        Me.Controls.Add(Me.chkTwoPart)
        Me.Controls.Add(Me.lblSubjGroup)
        Me.Controls.Add(Me.lblTwoPart)
        Me.Controls.Add(Me.tabJeopardy)
        Me.Controls.Add(Me.txtSubjGroup)
        Me.Controls.Add(Me.cboSubjGroup)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mnuMainEdit
        Me.Name = "JeopardyEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JeopardyEdit"
        Me.tabJeopardy.ResumeLayout(False)
        Me.tabCat01.ResumeLayout(False)
        Me.tabCat02.ResumeLayout(False)
        Me.tabCat03.ResumeLayout(False)
        Me.tabCat04.ResumeLayout(False)
        Me.tabCat05.ResumeLayout(False)
        Me.tabCat06.ResumeLayout(False)
        Me.tabFinalJeop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
