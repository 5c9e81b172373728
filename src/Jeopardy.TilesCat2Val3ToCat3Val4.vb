' Click handlers for board tiles in categories 2 and 3 each look up one question row in the shared
' ADO recordset rst and, when the board is not locked, pass that question to clsTeam and open a
' question form. Each handler scans rst from its first record. A row matches when txtTwoPartId
' equals strPhase, the last character of txtCatID equals the handler's category digit, and
' bytSubSort equals its value row; the first such row is copied into the class-level question
' fields. Those fields are then pushed onto clsTeam before JeopardyDouble or JeopardyQuest is
' created, and the tile is blanked, disabled and counted in intQuestCount. Option Strict Off is
' needed because the category test compares a one-character string with an integer, and Object
' field values are assigned to typed variables.
Option Strict Off
Option Explicit On
Imports ADODB
Partial Public Class Jeopardy
    ''' <summary>
    ''' Tile for category digit 2, value row 3. The other handlers differ only in these two numbers
    ''' and in the button they clear.
    ''' </summary>
    Private Sub cmdCat2Val3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCat2Val3.Click
        ' Any runtime error in the lookup or setup jumps to ErrHandler, which leaves silently.
        ' Steps not yet reached are skipped, so an error before the tile update leaves the tile
        ' enabled and intQuestCount unchanged.
        On Error GoTo ErrHandler
        Dim bolFound As Boolean
        Dim strCatID As String
        bolFound = False

        ' The lock is read again on every click rather than cached, so a lock set elsewhere
        ' through clsTeam takes effect at once. While it is True the click does nothing at all.
        bolLock = clsTeam.JeopOptLocked

        If bolLock = False Then

            ' The cursor in rst is shared by all handlers and is left on the matched row after
            ' Exit Do. Rewinding here makes each search start from the first record, whichever
            ' tile was clicked before.
            rst.MoveFirst()
            Do While Not rst.EOF
                strCatID = rst.Fields("txtCatID").Value
                ' strPhase selects which set of questions is on the board; rows of any other phase
                ' are skipped even if category and value match.
                If rst.Fields("txtTwoPartId").Value = strPhase Then
                    ' Only the last character of txtCatID is the category digit, so "C12" and "X2"
                    ' both count as category 2. With Option Strict Off, "2" = 2 is compared as
                    ' numbers. A non-numeric last character fails the conversion, and an empty
                    ' txtCatID makes Substring(-1) throw; either error ends the handler through
                    ' ErrHandler.
                    If strCatID.Substring(strCatID.Length - 1) = 2 Then
                        ' bytSubSort is the row of the value within the category, so 3 here means
                        ' the third value down in category 2.
                        If rst.Fields("bytSubSort").Value = 3 Then
                            strCatagory = rst.Fields("txtCatagory").Value
                            strQuestion = rst.Fields("memQuestion").Value
                            strAnswer = rst.Fields("memAnswer").Value
                            ' Only the two OLE fields are checked for DBNull; a missing picture
                            ' becomes Nothing so clsTeam receives an empty reference rather than
                            ' DBNull.
                            If IsDBNull(rst.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = rst.Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(rst.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = rst.Fields("txtAnsOle").Value
                            End If
                            ' Value and the double flag are read from the same row, so a row
                            ' marked chkDouble keeps its own stored value. The chkDouble value is
                            ' converted implicitly to Boolean.
                            curQuestValue = rst.Fields("curQuestValue").Value
                            bolDouble = rst.Fields("chkDouble").Value
                            bolFound = True
                            ' The first matching row wins; any later duplicate with the same
                            ' phase, category and sort is never reached.
                            Exit Do
                        End If
                    End If
                End If
                ' Reached only for rows that did not match, so the loop ends either on a match or
                ' at EOF.
                rst.MoveNext()
            Loop
            ' If no row matched, the shared question fields keep whatever the previous tile left
            ' in them. Nothing is sent to clsTeam, and the tile stays enabled.
            If bolFound = True Then

                'setup question
                clsTeam.Catagory = strCatagory
                ' All clsTeam properties are set before either form is constructed, so the
                ' question is already on clsTeam when the form is created and shown.
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                ' The double form is shown modeless, so this handler carries on at once. The tile
                ' is blanked and counted while that form is still open.
                If bolDouble = True Then
                    Dim frmDouble As New JeopardyDouble
                    frmDouble.Show()
                Else
                    Dim frmQuest As New JeopardyQuest
                    ' ShowDialog blocks until the question form closes, so the tile update below
                    ' happens only after the question has been dealt with.
                    frmQuest.ShowDialog()
                End If
                ' bolToggle is set only after a question has been opened, never on a lock or a
                ' failed lookup.
                bolToggle = True

                ' Clearing and disabling the tile stops a second click, which would otherwise find
                ' the same row again and count it twice.
                cmdCat2Val3.Text = vbNullString
                cmdCat2Val3.Enabled = False
                ' Incremented once per tile that actually opened a question, so intQuestCount
                ' counts used tiles.
                intQuestCount = intQuestCount + 1
            End If
        End If
ExitHandler:
        Exit Sub
ErrHandler:
        ' Resume ExitHandler clears the pending error before leaving, so the next click starts
        ' with no error state.
        Resume ExitHandler
    End Sub
    ''' <summary>
    ''' Category digit 2, value row 4; the same scan, hand-off and tile update as the row 3 tile.
    ''' </summary>
    Private Sub cmdCat2Val4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCat2Val4.Click
        On Error GoTo ErrHandler
        Dim bolFound As Boolean
        Dim strCatID As String
        bolFound = False

        bolLock = clsTeam.JeopOptLocked

        If bolLock = False Then
            rst.MoveFirst()
            Do While Not rst.EOF
                strCatID = rst.Fields("txtCatID").Value
                If rst.Fields("txtTwoPartId").Value = strPhase Then
                    ' The same last-character test as above. A txtCatID ending in 2 passes,
                    ' whatever precedes it.
                    If strCatID.Substring(strCatID.Length - 1) = 2 Then
                        ' Value row 4 of category 2. If two phases share a category layout, only
                        ' the strPhase filter above tells their rows apart.
                        If rst.Fields("bytSubSort").Value = 4 Then
                            strCatagory = rst.Fields("txtCatagory").Value
                            strQuestion = rst.Fields("memQuestion").Value
                            strAnswer = rst.Fields("memAnswer").Value
                            If IsDBNull(rst.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = rst.Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(rst.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = rst.Fields("txtAnsOle").Value
                            End If
                            curQuestValue = rst.Fields("curQuestValue").Value
                            bolDouble = rst.Fields("chkDouble").Value
                            bolFound = True
                            Exit Do
                        End If
                    End If
                End If
                rst.MoveNext()
            Loop
            If bolFound = True Then

                'setup question
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    Dim frmDouble As New JeopardyDouble
                    ' Modeless again. Clicking another unlocked tile while this form is open
                    ' starts a new lookup and overwrites the shared question fields and clsTeam
                    ' properties.
                    frmDouble.Show()
                Else
                    Dim frmQuest As New JeopardyQuest
                    frmQuest.ShowDialog()
                End If
                bolToggle = True

                cmdCat2Val4.Text = vbNullString
                cmdCat2Val4.Enabled = False
                intQuestCount = intQuestCount + 1
            End If
        End If
ExitHandler:
        Exit Sub
ErrHandler:
        Resume ExitHandler
    End Sub
    ''' <summary>
    ''' Category digit 2, value row 5, the lowest tile handled for that category in this class.
    ''' </summary>
    Private Sub cmdCat2Val5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCat2Val5.Click
        On Error GoTo ErrHandler
        Dim bolFound As Boolean
        Dim strCatID As String
        bolFound = False

        bolLock = clsTeam.JeopOptLocked

        If bolLock = False Then
            rst.MoveFirst()
            Do While Not rst.EOF
                strCatID = rst.Fields("txtCatID").Value
                If rst.Fields("txtTwoPartId").Value = strPhase Then
                    If strCatID.Substring(strCatID.Length - 1) = 2 Then
                        ' With bytSubSort 5, a category whose rows stop at 4 has no match. The
                        ' click then does nothing and the tile keeps its text.
                        If rst.Fields("bytSubSort").Value = 5 Then
                            strCatagory = rst.Fields("txtCatagory").Value
                            strQuestion = rst.Fields("memQuestion").Value
                            strAnswer = rst.Fields("memAnswer").Value
                            If IsDBNull(rst.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = rst.Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(rst.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = rst.Fields("txtAnsOle").Value
                            End If
                            curQuestValue = rst.Fields("curQuestValue").Value
                            bolDouble = rst.Fields("chkDouble").Value
                            bolFound = True
                            Exit Do
                        End If
                    End If
                End If
                rst.MoveNext()
            Loop
            If bolFound = True Then

                'setup question
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    Dim frmDouble As New JeopardyDouble
                    frmDouble.Show()
                Else
                    Dim frmQuest As New JeopardyQuest
                    frmQuest.ShowDialog()
                End If
                bolToggle = True

                cmdCat2Val5.Text = vbNullString
                cmdCat2Val5.Enabled = False
                ' Counted last, after the tile is disabled, so an error while showing the form
                ' leaves the tile and count untouched.
                intQuestCount = intQuestCount + 1
            End If
        End If
ExitHandler:
        Exit Sub
ErrHandler:
        Resume ExitHandler
    End Sub
    ''' <summary>
    ''' Category digit 3, value row 1. From here on the category test uses 3.
    ''' </summary>
    Private Sub cmdCat3Val1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCat3Val1.Click
        On Error GoTo ErrHandler
        Dim bolFound As Boolean
        Dim strCatID As String
        bolFound = False

        bolLock = clsTeam.JeopOptLocked

        If bolLock = False Then
            rst.MoveFirst()
            Do While Not rst.EOF
                strCatID = rst.Fields("txtCatID").Value
                If rst.Fields("txtTwoPartId").Value = strPhase Then
                    ' A txtCatID ending in "3", for example "C3", matches; one ending in "13" also
                    ' matches, since only its final character is read.
                    If strCatID.Substring(strCatID.Length - 1) = 3 Then
                        ' Row 1 of category 3. The query order of rst decides which row is found
                        ' first if more than one qualifies.
                        If rst.Fields("bytSubSort").Value = 1 Then
                            strCatagory = rst.Fields("txtCatagory").Value
                            strQuestion = rst.Fields("memQuestion").Value
                            strAnswer = rst.Fields("memAnswer").Value
                            If IsDBNull(rst.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = rst.Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(rst.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = rst.Fields("txtAnsOle").Value
                            End If
                            curQuestValue = rst.Fields("curQuestValue").Value
                            bolDouble = rst.Fields("chkDouble").Value
                            bolFound = True
                            Exit Do
                        End If
                    End If
                End If
                rst.MoveNext()
            Loop
            If bolFound = True Then

                'setup question
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    Dim frmDouble As New JeopardyDouble
                    frmDouble.Show()
                Else
                    Dim frmQuest As New JeopardyQuest
                    frmQuest.ShowDialog()
                End If
                bolToggle = True

                cmdCat3Val1.Text = vbNullString
                cmdCat3Val1.Enabled = False
                ' This counter is shared with every other tile handler, so it rises by one for
                ' this tile whichever category it belongs to.
                intQuestCount = intQuestCount + 1
            End If
        End If
ExitHandler:
        Exit Sub
ErrHandler:
        Resume ExitHandler
    End Sub
    ''' <summary>
    ''' Category digit 3, value row 2.
    ''' </summary>
    Private Sub cmdCat3Val2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCat3Val2.Click
        On Error GoTo ErrHandler
        Dim bolFound As Boolean
        Dim strCatID As String
        bolFound = False

        bolLock = clsTeam.JeopOptLocked

        If bolLock = False Then
            rst.MoveFirst()
            Do While Not rst.EOF
                strCatID = rst.Fields("txtCatID").Value
                If rst.Fields("txtTwoPartId").Value = strPhase Then
                    If strCatID.Substring(strCatID.Length - 1) = 3 Then
                        ' bytSubSort is compared as a number, so a stored 2 of any numeric type
                        ' matches.
                        If rst.Fields("bytSubSort").Value = 2 Then
                            strCatagory = rst.Fields("txtCatagory").Value
                            strQuestion = rst.Fields("memQuestion").Value
                            strAnswer = rst.Fields("memAnswer").Value
                            If IsDBNull(rst.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = rst.Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(rst.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = rst.Fields("txtAnsOle").Value
                            End If
                            curQuestValue = rst.Fields("curQuestValue").Value
                            bolDouble = rst.Fields("chkDouble").Value
                            bolFound = True
                            Exit Do
                        End If
                    End If
                End If
                rst.MoveNext()
            Loop
            If bolFound = True Then

                'setup question
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    Dim frmDouble As New JeopardyDouble
                    frmDouble.Show()
                Else
                    Dim frmQuest As New JeopardyQuest
                    frmQuest.ShowDialog()
                End If
                bolToggle = True

                cmdCat3Val2.Text = vbNullString
                cmdCat3Val2.Enabled = False
                intQuestCount = intQuestCount + 1
            End If
        End If
ExitHandler:
        Exit Sub
ErrHandler:
        Resume ExitHandler
    End Sub
    ''' <summary>
    ''' Category digit 3, value row 3.
    ''' </summary>
    Private Sub cmdCat3Val3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCat3Val3.Click
        On Error GoTo ErrHandler
        Dim bolFound As Boolean
        Dim strCatID As String
        bolFound = False

        bolLock = clsTeam.JeopOptLocked

        If bolLock = False Then
            rst.MoveFirst()
            Do While Not rst.EOF
                strCatID = rst.Fields("txtCatID").Value
                If rst.Fields("txtTwoPartId").Value = strPhase Then
                    ' Same phase and category filter; only the sort test below separates this tile
                    ' from its neighbours in category 3.
                    If strCatID.Substring(strCatID.Length - 1) = 3 Then
                        If rst.Fields("bytSubSort").Value = 3 Then
                            strCatagory = rst.Fields("txtCatagory").Value
                            strQuestion = rst.Fields("memQuestion").Value
                            strAnswer = rst.Fields("memAnswer").Value
                            If IsDBNull(rst.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = rst.Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(rst.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = rst.Fields("txtAnsOle").Value
                            End If
                            curQuestValue = rst.Fields("curQuestValue").Value
                            bolDouble = rst.Fields("chkDouble").Value
                            bolFound = True
                            Exit Do
                        End If
                    End If
                End If
                rst.MoveNext()
            Loop
            If bolFound = True Then

                'setup question
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    Dim frmDouble As New JeopardyDouble
                    frmDouble.Show()
                Else
                    Dim frmQuest As New JeopardyQuest
                    ' Modal, as for every non-double question, so this handler's tile update waits
                    ' for the dialog to close.
                    frmQuest.ShowDialog()
                End If
                bolToggle = True

                cmdCat3Val3.Text = vbNullString
                cmdCat3Val3.Enabled = False
                intQuestCount = intQuestCount + 1
            End If
        End If
ExitHandler:
        Exit Sub
ErrHandler:
        Resume ExitHandler
    End Sub
    ''' <summary>
    ''' Category digit 3, value row 4, the last tile handled in this class.
    ''' </summary>
    Private Sub cmdCat3Val4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCat3Val4.Click
        On Error GoTo ErrHandler
        Dim bolFound As Boolean
        Dim strCatID As String
        bolFound = False

        bolLock = clsTeam.JeopOptLocked

        If bolLock = False Then
            rst.MoveFirst()
            Do While Not rst.EOF
                strCatID = rst.Fields("txtCatID").Value
                If rst.Fields("txtTwoPartId").Value = strPhase Then
                    If strCatID.Substring(strCatID.Length - 1) = 3 Then
                        ' Row 4 of category 3. If bytSubSort is DBNull on a row, the comparison
                        ' raises an error that ends the click through ErrHandler.
                        If rst.Fields("bytSubSort").Value = 4 Then
                            strCatagory = rst.Fields("txtCatagory").Value
                            strQuestion = rst.Fields("memQuestion").Value
                            strAnswer = rst.Fields("memAnswer").Value
                            If IsDBNull(rst.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = rst.Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(rst.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = rst.Fields("txtAnsOle").Value
                            End If
                            curQuestValue = rst.Fields("curQuestValue").Value
                            bolDouble = rst.Fields("chkDouble").Value
                            bolFound = True
                            Exit Do
                        End If
                    End If
                End If
                rst.MoveNext()
            Loop
            If bolFound = True Then

                'setup question
                clsTeam.Catagory = strCatagory
                clsTeam.Question = strQuestion
                clsTeam.Answer = strAnswer
                clsTeam.QuestOle = oleQuestion
                clsTeam.AnsOle = oleAnswer
                clsTeam.QuestValue = curQuestValue
                clsTeam.DoubleJeopardy = bolDouble
                If bolDouble = True Then
                    Dim frmDouble As New JeopardyDouble
                    frmDouble.Show()
                Else
                    Dim frmQuest As New JeopardyQuest
                    frmQuest.ShowDialog()
                End If
                bolToggle = True

                cmdCat3Val4.Text = vbNullString
                cmdCat3Val4.Enabled = False
                ' The count only moves here once the tile has been blanked and disabled, keeping
                ' it in step with the tiles that can no longer be chosen.
                intQuestCount = intQuestCount + 1
            End If
        End If
ExitHandler:
        Exit Sub
ErrHandler:
        Resume ExitHandler
    End Sub
End Class
