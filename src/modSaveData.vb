Option Strict Off
Option Explicit On
Module modSaveData
	
	''' <summary>
	''' Writes one tblMatch row for the finished match, then adds or updates one tblTeamWinnings row
	''' per playing team. Any error jumps to LocalError, which shows it and ends the sub. Rows
	''' already written stay saved.
	''' </summary>
	Public Sub Save_Data()
        Dim strConnString As String
        Dim cn As ADODB.Connection
        Dim rs As ADODB.Recordset
        Dim intMatchCount As Integer
        Dim intTeam As Integer
        Dim bolFound As Boolean

        On Error GoTo LocalError

        'SET THE CONNECTION STRING
        strConnString = DataConnection()
        ' Must be False before each team's search. Once a team is found, the Else at the bottom
        ' sets it back.
        bolFound = False


        cn = New ADODB.Connection
        cn.Open(strConnString)
        cn.CursorLocation = ADODB.CursorLocationEnum.adUseClient

        'MATCH TABLE
        rs = New ADODB.Recordset
        rs.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rs.Open("SELECT lngAutoIdent, dtmDate, txtTeam01, txtTeam02, txtTeam03, txtTeam04, curTeam01, curTeam02, curTeam03, curTeam04, bytTeamCount, txtCatagory FROM tblMatch ORDER BY lngAutoIdent ", cn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        With rs
            .AddNew()
            .Fields("dtmDate").Value = Today
            .Fields("txtTeam01").Value = clsTeam.TeamMember(1)
            .Fields("txtTeam02").Value = clsTeam.TeamMember(2)
            .Fields("txtTeam03").Value = clsTeam.TeamMember(3)
            .Fields("txtTeam04").Value = clsTeam.TeamMember(4)
            .Fields("curTeam01").Value = clsTeam.TeamScore(1)
            .Fields("curTeam02").Value = clsTeam.TeamScore(2)
            .Fields("curTeam03").Value = clsTeam.TeamScore(3)
            .Fields("curTeam04").Value = clsTeam.TeamScore(4)
            ' All four team slots are written whatever the count; the setup form clears the names
            ' of the unused ones.
            .Fields("bytTeamCount").Value = clsTeam.TeamCount
            .Fields("txtCatagory").Value = clsTeam.SubjectTitle
            .Update()
        End With
        rs.Close()


        'TEAM WINNINGS TABLE
        rs = New ADODB.Recordset
        rs.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rs.Open("SELECT lngAutoIdent, txtTeam, curTotal, dtmDate, bolWon FROM tblTeamWinnings ORDER BY lngAutoIdent ", cn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        'GET THE AMOUNT OF TEAMS
        intMatchCount = clsTeam.TeamCount


        With rs

            ' EOF and BOF are both True only when the recordset has no rows.
            If .EOF And .BOF Then
                'THIS SECTION IS FOR IF THE TABLE IS EMPTY AND THE TEAMS ARE BEING ADDED
                For intTeam = 1 To intMatchCount
                    .AddNew()
                    .Fields("txtTeam").Value = clsTeam.TeamMember(CByte(intTeam))
                    .Fields("curTotal").Value = clsTeam.TeamScore(CByte(intTeam))
                    .Fields("dtmDate").Value = Today
                    ' A TeamWinners value above zero marks the team as a winner of this match.
                    If clsTeam.TeamWinners(CByte(intTeam)) > 0 Then
                        .Fields("bolWon").Value = True
                    Else
                        .Fields("bolWon").Value = False
                    End If
                    .Update()
                Next intTeam
            Else
                'THIS SECTION IS FOR IF THE TEAM MAY ALREADY EXIST
                For intTeam = 1 To intMatchCount
                    'SEARCH FOR IT
                    .MoveFirst()
                    Do While Not .EOF
                        ' Matches by team name and updates only the first match. curTotal is
                        ' replaced with this match's score, not added to it.
                        If .Fields("txtTeam").Value = clsTeam.TeamMember(CByte(intTeam)) Then
                            .Fields("txtTeam").Value = clsTeam.TeamMember(CByte(intTeam))
                            .Fields("curTotal").Value = clsTeam.TeamScore(CByte(intTeam))
                            .Fields("dtmDate").Value = Today
                            If clsTeam.TeamWinners(CByte(intTeam)) > 0 Then
                                .Fields("bolWon").Value = True
                            Else
                                .Fields("bolWon").Value = False
                            End If
                            .Update()
                            bolFound = True
                            Exit Do 'FOUND THE TEAM, MOVE TO THE NEXT
                        Else
                            .MoveNext()
                        End If
                    Loop

                    'TEAM NOT FOUND
                    If Not bolFound Then
                        ' Reached only when the search ran to EOF without a name match.
                        .AddNew()
                        .Fields("txtTeam").Value = clsTeam.TeamMember(CByte(intTeam))
                        .Fields("curTotal").Value = clsTeam.TeamScore(CByte(intTeam))
                        .Fields("dtmDate").Value = Today
                        If clsTeam.TeamWinners(CByte(intTeam)) > 0 Then
                            .Fields("bolWon").Value = True
                        Else
                            .Fields("bolWon").Value = False
                        End If
                        .Update()
                    Else
                        bolFound = False
                    End If

                Next intTeam
            End If
        End With

LocalClose:
        rs = Nothing
        cn = Nothing
        Exit Sub

LocalError:
        MessageBox.Show("Err # " & CStr(Err.Number) & "  Err Desc:  " & Err.Description, "Error")
        ' Resume clears the error state, so the error path also leaves through LocalClose.
        Resume LocalClose
        
    End Sub
End Module
