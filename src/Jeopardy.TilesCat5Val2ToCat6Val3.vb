Imports AxShockwaveFlashObjects.AxShockwaveFlash          'for shockwave flash player
Imports System.IO                                         'allow file manipulation

Partial Public Class Jeopardy


    Private Sub cmdCat5Val2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat5Val2.Click
        'this will determine whether to bring up a question form or double jeopardy form

        On Error GoTo cmdCat5Val2_Click_Err

        Dim fndValue As Boolean = False
        bolLock = clsTeam.JeopOptLocked    'checks whether the options are locked

        ' While clsTeam reports the options locked, the click is ignored entirely, including the
        ' search.
        If bolLock = True Then Exit Sub

        Dim frmP As JeopardyDouble
        Dim frmQ As JeopardyQuest
        Dim txtCatIDval As String

        With rst
            ' rst is shared by every tile handler, and each one leaves the cursor on its match or
            ' at EOF, so the search must rewind first. An empty recordset raises an error here,
            ' and the click ends with nothing shown.
            .MoveFirst()
            Do Until .EOF
                'this determines if the appropriate fields are filled

                txtCatIDval = .Fields("txtCatID").Value
                If .Fields("txtTwoPartId").Value = strPhase Then                                    'only looks at rows of the current phase
                    ' The last character is compared with the number 5, so VB converts it to a
                    ' number first. For a 4-character ID such as "C005", Substring(3) gives "5",
                    ' which matches. Only one character is read, so an ID ending in 15 also counts
                    ' as category 5. A letter in that place raises a conversion error, and the
                    ' handler ends the click with nothing shown.
                    If txtCatIDval.Substring(txtCatIDval.Length - 1) = 5 Then                       'evaluates to true if last char is this
                        ' bytSubSort picks the row within the category, and the Val number in the
                        ' button name matches it. For example, cmdCat5Val2 looks for category 5
                        ' with bytSubSort 2.
                        If .Fields("bytSubSort").Value = 2 Then                                     'since each question has a specific value, this determines which question was clicked
                            ' Only the two OLE fields are checked for null. A null category,
                            ' question, answer, value or double flag raises a conversion error
                            ' when it is stored, and the handler ends the click before any form
                            ' opens.
                            strCatagory = .Fields("txtCatagory").Value
                            strQuestion = .Fields("memQuestion").Value
                            strAnswer = .Fields("memAnswer").Value
                            ' A null OLE field becomes Nothing because assigning DBNull to a
                            ' String raises an error.
                            If IsDBNull(.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = .Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = .Fields("txtAnsOle").Value
                            End If
                            curQuestValue = .Fields("curQuestValue").Value
                            ' chkDouble alone decides which form opens below.
                            bolDouble = .Fields("chkDouble").Value
                            fndValue = True
                            ' The first matching row wins. A second row with the same phase,
                            ' category and bytSubSort is never reached.
                            Exit Do
                        End If
                    End If

                End If
                .MoveNext()
            Loop
        End With

        ' When no row matches, the click does nothing: no form opens, the tile stays enabled and
        ' the count is unchanged.
        If fndValue = True Then

            ' All seven values are set before either form is created.
            clsTeam.Catagory = strCatagory                                                  'assign variables to clsTeam variables
            clsTeam.Question = strQuestion
            clsTeam.Answer = strAnswer
            clsTeam.QuestOle = oleQuestion
            clsTeam.AnsOle = oleAnswer
            clsTeam.QuestValue = curQuestValue
            clsTeam.DoubleJeopardy = bolDouble

            If bolDouble = True Then
                frmP = New JeopardyDouble
                ' Show returns at once, so the tile is blanked and counted while the wager form is
                ' still open. The question form below blocks until it is closed, so its tile is
                ' blanked afterwards.
                frmP.Show()
            Else
                frmQ = New JeopardyQuest
                frmQ.ShowDialog()
            End If
            bolToggle = True                'toggles the lock on the options
            ' The tile is blanked and disabled only when a row was found.
            cmdCat5Val2.Text = Nothing      'erases text and disables the button so the question can't be shown again
            cmdCat5Val2.Enabled = False
            ' Only clicks that found a row are counted. A click that ends in an error or finds no
            ' match leaves intQuestCount unchanged.
            intQuestCount += 1              'increments question count
        End If

cmdCat5Val2_Click_Exit:
        Exit Sub

cmdCat5Val2_Click_Err:
        ' Resume clears the error and leaves through the exit label, skipping every step not yet
        ' reached. A failure during the search leaves the tile enabled and uncounted, so it can be
        ' clicked again.
        Resume cmdCat5Val2_Click_Exit

    End Sub

    ''' <summary>
    ''' Same search as cmdCat5Val2_Click, for category 5 and bytSubSort 3.
    ''' </summary>
    Private Sub cmdCat5Val3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat5Val3.Click
        'this will determine whether to bring up a question form or double jeopardy form
        On Error GoTo cmdCat5Val3_Click_Err

        Dim fndValue As Boolean = False
        bolLock = clsTeam.JeopOptLocked    'checks whether the options are locked

        If bolLock = True Then Exit Sub
        Dim frmP As JeopardyDouble
        Dim frmQ As JeopardyQuest
        Dim txtCatIDval As String

        With rst
            .MoveFirst()
            Do Until .EOF
                'this determines if the appropriate fields are filled
                txtCatIDval = .Fields("txtCatID").Value
                If .Fields("txtTwoPartId").Value = strPhase Then                                    'only looks at rows of the current phase
                    If txtCatIDval.Substring(txtCatIDval.Length - 1) = 5 Then                       'evaluates to true if last char is this
                        If .Fields("bytSubSort").Value = 3 Then                                     'since each question has a specific value, this determines which question was clicked
                            strCatagory = .Fields("txtCatagory").Value
                            strQuestion = .Fields("memQuestion").Value
                            strAnswer = .Fields("memAnswer").Value
                            If IsDBNull(.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = .Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = .Fields("txtAnsOle").Value
                            End If
                            curQuestValue = .Fields("curQuestValue").Value
                            bolDouble = .Fields("chkDouble").Value
                            fndValue = True
                            Exit Do
                        End If
                    End If
                End If
                .MoveNext()
            Loop
        End With

        If fndValue = True Then
            clsTeam.Catagory = strCatagory                              'assign variables to clsTeam variables
            clsTeam.Question = strQuestion
            clsTeam.Answer = strAnswer
            clsTeam.QuestOle = oleQuestion
            clsTeam.AnsOle = oleAnswer
            clsTeam.QuestValue = curQuestValue
            clsTeam.DoubleJeopardy = bolDouble

            If bolDouble = True Then
                frmP = New JeopardyDouble                        'brings up double form if double is true
                frmP.Show()
            Else                                                 'brings up only one form if double is false
                frmQ = New JeopardyQuest
                frmQ.ShowDialog()
            End If
            bolToggle = True                'toggles the lock on the options
            cmdCat5Val3.Text = Nothing      'erases text and disables the button so the question can't be shown again
            cmdCat5Val3.Enabled = False
            intQuestCount += 1              'increments question count
        End If

cmdCat5Val3_Click_Exit:
        Exit Sub

cmdCat5Val3_Click_Err:
        Resume cmdCat5Val3_Click_Exit

    End Sub

    ''' <summary>
    ''' Same search as cmdCat5Val2_Click, for category 5 and bytSubSort 4.
    ''' </summary>
    Private Sub cmdCat5Val4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat5Val4.Click
        'this will determine whether to bring up a question form or double jeopardy form
        On Error GoTo cmdCat5Val4_Click_Err
        Dim fndValue As Boolean = False
        bolLock = clsTeam.JeopOptLocked    'checks whether the options are locked

        If bolLock = True Then Exit Sub
        Dim frmP As JeopardyDouble
        Dim frmQ As JeopardyQuest
        Dim txtCatIDval As String

        With rst
            .MoveFirst()
            Do Until .EOF
                'this determines if the appropriate fields are filled
                txtCatIDval = .Fields("txtCatID").Value
                If .Fields("txtTwoPartId").Value = strPhase Then                                    'only looks at rows of the current phase
                    If txtCatIDval.Substring(txtCatIDval.Length - 1) = 5 Then                       'evaluates to true if last char is this
                        If .Fields("bytSubSort").Value = 4 Then                                     'since each question has a specific value, this determines which question was clicked
                            strCatagory = .Fields("txtCatagory").Value
                            strQuestion = .Fields("memQuestion").Value
                            strAnswer = .Fields("memAnswer").Value
                            If IsDBNull(.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = .Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = .Fields("txtAnsOle").Value
                            End If
                            curQuestValue = .Fields("curQuestValue").Value
                            bolDouble = .Fields("chkDouble").Value
                            fndValue = True
                            Exit Do
                        End If
                    End If
                End If
                .MoveNext()
            Loop
        End With

        If fndValue = True Then
            clsTeam.Catagory = strCatagory                              'assign variables to clsTeam variables
            clsTeam.Question = strQuestion
            clsTeam.Answer = strAnswer
            clsTeam.QuestOle = oleQuestion
            clsTeam.AnsOle = oleAnswer
            clsTeam.QuestValue = curQuestValue
            clsTeam.DoubleJeopardy = bolDouble

            If bolDouble = True Then
                frmP = New JeopardyDouble                        'brings up double form if double is true
                frmP.Show()
            Else                                                 'brings up only one form if double is false
                frmQ = New JeopardyQuest
                frmQ.ShowDialog()
            End If
            bolToggle = True                'toggles the lock on the options
            cmdCat5Val4.Text = Nothing      'erases text and disables the button so the question can't be shown again
            cmdCat5Val4.Enabled = False
            intQuestCount += 1              'increments question count
        End If

cmdCat5Val4_Click_Exit:
        Exit Sub

cmdCat5Val4_Click_Err:
        Resume cmdCat5Val4_Click_Exit

    End Sub

    ''' <summary>
    ''' Same search as cmdCat5Val2_Click, for category 5 and bytSubSort 5.
    ''' </summary>
    Private Sub cmdCat5Val5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat5Val5.Click
        'this will determine whether to bring up a question form or double jeopardy form

        On Error GoTo cmdCat5Val5_Click_Err

        Dim fndValue As Boolean = False
        bolLock = clsTeam.JeopOptLocked    'checks whether the options are locked

        If bolLock = True Then Exit Sub
        Dim frmP As JeopardyDouble
        Dim frmQ As JeopardyQuest
        Dim txtCatIDval As String

        With rst
            .MoveFirst()
            Do Until .EOF
                'this determines if the appropriate fields are filled
                txtCatIDval = .Fields("txtCatID").Value
                If .Fields("txtTwoPartId").Value = strPhase Then                                    'only looks at rows of the current phase
                    If txtCatIDval.Substring(txtCatIDval.Length - 1) = 5 Then                       'evaluates to true if last char is this
                        If .Fields("bytSubSort").Value = 5 Then                                     'since each question has a specific value, this determines which question was clicked
                            strCatagory = .Fields("txtCatagory").Value
                            strQuestion = .Fields("memQuestion").Value
                            strAnswer = .Fields("memAnswer").Value
                            If IsDBNull(.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = .Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = .Fields("txtAnsOle").Value
                            End If
                            curQuestValue = .Fields("curQuestValue").Value
                            bolDouble = .Fields("chkDouble").Value
                            fndValue = True
                            Exit Do
                        End If
                    End If
                End If
                .MoveNext()
            Loop
        End With

        If fndValue = True Then
            clsTeam.Catagory = strCatagory                              'assign variables to clsTeam variables
            clsTeam.Question = strQuestion
            clsTeam.Answer = strAnswer
            clsTeam.QuestOle = oleQuestion
            clsTeam.AnsOle = oleAnswer
            clsTeam.QuestValue = curQuestValue
            clsTeam.DoubleJeopardy = bolDouble

            If bolDouble = True Then
                frmP = New JeopardyDouble                        'brings up double form if double is true
                frmP.Show()
            Else                                                 'brings up only one form if double is false
                frmQ = New JeopardyQuest
                frmQ.ShowDialog()
            End If
            bolToggle = True                'toggles the lock on the options
            cmdCat5Val5.Text = Nothing      'erases text and disables the button so the question can't be shown again
            cmdCat5Val5.Enabled = False
            intQuestCount += 1              'increments question count
        End If

cmdCat5Val5_Click_Exit:
        Exit Sub

cmdCat5Val5_Click_Err:
        Resume cmdCat5Val5_Click_Exit

    End Sub

    ''' <summary>
    ''' Same search as cmdCat5Val2_Click, for category 6 and bytSubSort 1.
    ''' </summary>
    Private Sub cmdCat6Val1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat6Val1.Click
        'this will determine whether to bring up a question form or double jeopardy form
        On Error GoTo cmdCat6Val1_Click_Err

        Dim fndValue As Boolean = False
        bolLock = clsTeam.JeopOptLocked    'checks whether the options are locked

        If bolLock = True Then Exit Sub
        Dim frmP As JeopardyDouble
        Dim frmQ As JeopardyQuest
        Dim txtCatIDval As String

        With rst
            .MoveFirst()
            Do Until .EOF
                'this determines if the appropriate fields are filled
                txtCatIDval = .Fields("txtCatID").Value
                If .Fields("txtTwoPartId").Value = strPhase Then                                    'only looks at rows of the current phase
                    ' Here the last character of the ID must convert to 6, and a letter still
                    ' raises a conversion error.
                    If txtCatIDval.Substring(txtCatIDval.Length - 1) = 6 Then                       'evaluates to true if last char is this
                        If .Fields("bytSubSort").Value = 1 Then                                     'since each question has a specific value, this determines which question was clicked
                            strCatagory = .Fields("txtCatagory").Value
                            strQuestion = .Fields("memQuestion").Value
                            strAnswer = .Fields("memAnswer").Value
                            If IsDBNull(.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = .Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = .Fields("txtAnsOle").Value
                            End If
                            curQuestValue = .Fields("curQuestValue").Value
                            bolDouble = .Fields("chkDouble").Value
                            fndValue = True
                            Exit Do
                        End If
                    End If
                End If
                .MoveNext()
            Loop
        End With

        If fndValue = True Then
            clsTeam.Catagory = strCatagory                              'assign variables to clsTeam variables
            clsTeam.Question = strQuestion
            clsTeam.Answer = strAnswer
            clsTeam.QuestOle = oleQuestion
            clsTeam.AnsOle = oleAnswer
            clsTeam.QuestValue = curQuestValue
            clsTeam.DoubleJeopardy = bolDouble

            If bolDouble = True Then
                frmP = New JeopardyDouble                        'brings up double form if double is true
                frmP.Show()
            Else                                                 'brings up only one form if double is false
                frmQ = New JeopardyQuest
                frmQ.ShowDialog()
            End If
            bolToggle = True                'toggles the lock on the options
            cmdCat6Val1.Text = Nothing      'erases text and disables the button so the question can't be shown again
            cmdCat6Val1.Enabled = False
            intQuestCount += 1              'increments question count
        End If

cmdCat6Val1_Click_Exit:
        Exit Sub

cmdCat6Val1_Click_Err:
        Resume cmdCat6Val1_Click_Exit

    End Sub

    ''' <summary>
    ''' Same search as cmdCat5Val2_Click, for category 6 and bytSubSort 2.
    ''' </summary>
    Private Sub cmdCat6Val2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat6Val2.Click
        'this will determine whether to bring up a question form or double jeopardy form
        On Error GoTo cmdCat6Val2_Click_Err
        Dim fndValue As Boolean = False
        bolLock = clsTeam.JeopOptLocked    'checks whether the options are locked

        If bolLock = True Then Exit Sub
        Dim frmP As JeopardyDouble
        Dim frmQ As JeopardyQuest
        Dim txtCatIDval As String

        With rst
            .MoveFirst()
            Do Until .EOF
                'this determines if the appropriate fields are filled
                txtCatIDval = .Fields("txtCatID").Value
                If .Fields("txtTwoPartId").Value = strPhase Then                                    'only looks at rows of the current phase
                    If txtCatIDval.Substring(txtCatIDval.Length - 1) = 6 Then                       'evaluates to true if last char is this
                        If .Fields("bytSubSort").Value = 2 Then                                     'since each question has a specific value, this determines which question was clicked
                            strCatagory = .Fields("txtCatagory").Value
                            strQuestion = .Fields("memQuestion").Value
                            strAnswer = .Fields("memAnswer").Value
                            If IsDBNull(.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = .Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = .Fields("txtAnsOle").Value
                            End If
                            curQuestValue = .Fields("curQuestValue").Value
                            bolDouble = .Fields("chkDouble").Value
                            fndValue = True
                            Exit Do
                        End If
                    End If
                End If
                .MoveNext()
            Loop
        End With

        If fndValue = True Then
            clsTeam.Catagory = strCatagory                              'assign variables to clsTeam variables
            clsTeam.Question = strQuestion
            clsTeam.Answer = strAnswer
            clsTeam.QuestOle = oleQuestion
            clsTeam.AnsOle = oleAnswer
            clsTeam.QuestValue = curQuestValue
            clsTeam.DoubleJeopardy = bolDouble

            If bolDouble = True Then
                frmP = New JeopardyDouble                        'brings up double form if double is true
                frmP.Show()
            Else                                                 'brings up only one form if double is false
                frmQ = New JeopardyQuest
                frmQ.ShowDialog()
            End If
            bolToggle = True                'toggles the lock on the options
            cmdCat6Val2.Text = Nothing      'erases text and disables the button so the question can't be shown again
            cmdCat6Val2.Enabled = False
            intQuestCount += 1              'increments question count
        End If

cmdCat6Val2_Click_Exit:
        Exit Sub

cmdCat6Val2_Click_Err:
        Resume cmdCat6Val2_Click_Exit

    End Sub

    ''' <summary>
    ''' Same search as cmdCat5Val2_Click, for category 6 and bytSubSort 3.
    ''' </summary>
    Private Sub cmdCat6Val3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCat6Val3.Click
        'this will determine whether to bring up a question form or double jeopardy form
        On Error GoTo cmdCat6Val3_Click_Err
        Dim fndValue As Boolean = False
        bolLock = clsTeam.JeopOptLocked    'checks whether the options are locked

        If bolLock = True Then Exit Sub
        Dim frmP As JeopardyDouble
        Dim frmQ As JeopardyQuest
        Dim txtCatIDval As String

        With rst
            .MoveFirst()
            Do Until .EOF
                'this determines if the appropriate fields are filled
                txtCatIDval = .Fields("txtCatID").Value
                If .Fields("txtTwoPartId").Value = strPhase Then                                    'only looks at rows of the current phase
                    If txtCatIDval.Substring(txtCatIDval.Length - 1) = 6 Then                       'evaluates to true if last char is this
                        If .Fields("bytSubSort").Value = 3 Then                                     'since each question has a specific value, this determines which question was clicked
                            strCatagory = .Fields("txtCatagory").Value
                            strQuestion = .Fields("memQuestion").Value
                            strAnswer = .Fields("memAnswer").Value
                            If IsDBNull(.Fields("txtQuestOle").Value) Then
                                oleQuestion = Nothing
                            Else
                                oleQuestion = .Fields("txtQuestOle").Value
                            End If
                            If IsDBNull(.Fields("txtAnsOle").Value) Then
                                oleAnswer = Nothing
                            Else
                                oleAnswer = .Fields("txtAnsOle").Value
                            End If
                            curQuestValue = .Fields("curQuestValue").Value
                            bolDouble = .Fields("chkDouble").Value
                            fndValue = True
                            Exit Do
                        End If
                    End If
                End If
                .MoveNext()
            Loop
        End With

        If fndValue = True Then
            clsTeam.Catagory = strCatagory                              'assign variables to clsTeam variables
            clsTeam.Question = strQuestion
            clsTeam.Answer = strAnswer
            clsTeam.QuestOle = oleQuestion
            clsTeam.AnsOle = oleAnswer
            clsTeam.QuestValue = curQuestValue
            clsTeam.DoubleJeopardy = bolDouble

            If bolDouble = True Then
                frmP = New JeopardyDouble                        'brings up double form if double is true
                frmP.Show()
            Else                                                 'brings up only one form if double is false
                frmQ = New JeopardyQuest
                frmQ.ShowDialog()
            End If
            bolToggle = True                'toggles the lock on the options
            cmdCat6Val3.Text = Nothing      'erases text and disables the button so the question can't be shown again
            cmdCat6Val3.Enabled = False
            intQuestCount += 1              'increments question count
        End If

cmdCat6Val3_Click_Exit:
        Exit Sub

cmdCat6Val3_Click_Err:
        Resume cmdCat6Val3_Click_Exit

    End Sub

End Class
