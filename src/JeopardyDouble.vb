Option Strict Off
Option Explicit On

''' <summary>
''' Takes the wager of one team on a doubled clue. On Continue it stores the team and the wager on
''' clsTeam, opens JeopardyQuest and closes itself.
''' </summary>
Public Class JeopardyDouble
	''' <summary>
	''' bolLoaded makes sure the radio button array is filled only once. bolChecked becomes True
	''' when any team button is checked, and Load resets it to False.
	''' </summary>
	Dim bolLoaded As Boolean
	Dim bolChecked As Boolean
	''' <summary>
	''' Index 0 to 3 maps to optTeam01 to optTeam04, which are team numbers 1 to 4.
	''' </summary>
	Dim radioButtons(3) As System.Windows.Forms.RadioButton
	
	Dim strTeam01 As String
	Dim strTeam02 As String
	Dim strTeam03 As String
	Dim strTeam04 As String
	
	''' <summary>
	''' Holds team number 1 to 4. It stays 0 until a team button is checked.
	''' </summary>
	Dim bytTeamSelect As Byte
	
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
    End Sub

	Private Sub JeopardyDouble_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'This Forms shows a picture, tests if it is a Double Jeopardy, that triggers it,
        'takes values from the user, for the amount the wager taht was placed with the Jeoparyd
        'control object.  The user is shown the name of the active Player, and can change it
        'using the TeamSelect control.

        Dim bytTeamCount As Byte

        ' Any runtime error skips the rest of the setup, but the form still shows.
        On Error GoTo Double_ERROR

        DisableX(Me)
        'Return form to original state
        bolChecked = False

        'Check how many teams are currently active with the Game
        bytTeamCount = clsTeam.TeamCount

        ' Only team counts of 2, 3 or 4 fill in names. Any other count leaves the names empty and
        ' keeps optTeam03 and optTeam04 hidden.
        Select Case bytTeamCount

            Case 2 '2 Teams

                strTeam01 = clsTeam.TeamMember(1)
                strTeam02 = clsTeam.TeamMember(2)
                optTeam01.Text = strTeam01
                optTeam02.Text = strTeam02

            Case 3 '3 Teams

                optTeam03.Visible = True
                strTeam01 = clsTeam.TeamMember(1)
                strTeam02 = clsTeam.TeamMember(2)
                strTeam03 = clsTeam.TeamMember(3)
                optTeam01.Text = strTeam01
                optTeam02.Text = strTeam02
                optTeam03.Text = strTeam03

            Case 4 '4 Teams
                optTeam03.Visible = True
                optTeam04.Visible = True

                strTeam01 = clsTeam.TeamMember(1)
                strTeam02 = clsTeam.TeamMember(2)
                strTeam03 = clsTeam.TeamMember(3)
                strTeam04 = clsTeam.TeamMember(4)
                optTeam01.Text = strTeam01
                optTeam02.Text = strTeam02
                optTeam03.Text = strTeam03
                optTeam04.Text = strTeam04

        End Select

' Setting Checked raises CheckedChanged, and that handler sets bolChecked. So the preselected team
' passes the check in cmdContinue. A value outside 1 to 4 checks no button, and the user must pick
' a team.
Double_Start:
        'Check which Team caused the Control event.
        Select Case clsTeam.ActiveTeamSelect

            Case 1 'Team 1 caused the event
                lblDollarAmount.Text = "Enter the Dollar amount for: " & strTeam01
                bytTeamSelect = 1
                Me.optTeam01.Checked = True 'Team Radio Button

            Case 2 'Team 2 caused the event
                lblDollarAmount.Text = "Enter the Dollar amount for: " & strTeam02
                bytTeamSelect = 2
                Me.optTeam02.Checked = True 'Team Radio Button

            Case 3 'Team 3 caused the event
                lblDollarAmount.Text = "Enter the Dollar amount for: " & strTeam03
                bytTeamSelect = 3
                Me.optTeam03.Checked = True 'Team Radio Button

            Case 4 'Team 4 caused the event
                lblDollarAmount.Text = "Enter the Dollar amount for: " & strTeam04
                bytTeamSelect = 4
                Me.optTeam04.Checked = True 'Team Radio Button

        End Select

        Me.Refresh()

Double_EXIT:
        Exit Sub
Double_ERROR:
        Resume Double_EXIT

    End Sub

    Private Sub Initialize_RadioButtons()
        radioButtons(0) = Me.optTeam01
        radioButtons(1) = Me.optTeam02
        radioButtons(2) = Me.optTeam03
        radioButtons(3) = Me.optTeam04
    End Sub

    Private Sub optTeam01_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTeam01.CheckedChanged, optTeam02.CheckedChanged, optTeam03.CheckedChanged, optTeam04.CheckedChanged
        'It wasn't working correctly, so it was changed to a similar method used on the CATAGORY Screen
        'This event CAN fire when the form is initialized.

        Dim intCount As Integer

        ' This event can fire before any user action, so the array is filled on its first call
        ' rather than in New.
        If bolLoaded = False Then 'Is this the first time through
            Initialize_RadioButtons()
            bolLoaded = True
        End If

        ' Scans all four buttons instead of using the sender. The event fires for both the button
        ' being unchecked and the one being checked, and the scan gives the same result each time.
        intCount = 0
        Do
            If radioButtons(intCount).Checked Then
                'The checked property changed event of this particular item fired this event
                Select Case intCount
                    Case 0
                        lblDollarAmount.Text = "Enter the Dollar amount for: " & strTeam01
                        bytTeamSelect = 1
                    Case 1
                        lblDollarAmount.Text = "Enter the Dollar amount for: " & strTeam02
                        bytTeamSelect = 2
                    Case 2
                        lblDollarAmount.Text = "Enter the Dollar amount for: " & strTeam03
                        bytTeamSelect = 3
                    Case 3
                        lblDollarAmount.Text = "Enter the Dollar amount for: " & strTeam04
                        bytTeamSelect = 4
                End Select
                bolChecked = True
            End If
            intCount = intCount + 1
        Loop Until intCount > 3

        Me.Refresh()

        Me.curDollarAmount.Focus()

    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' Use the temp variable for the lngTeam# and hold that
        'until we know whether or not, this is a Double or Final Jeopardy

Double_PickTeam:
        Dim lngDblJeopValue As Decimal
        Dim decTeamScore As Decimal

        On Error GoTo DC_ERROR

        ' Stops here unless a team button has been checked since Load.
        If Me.bolChecked = False Then
            MessageBox.Show("You must first select which Team is playing the Double Jeopardy", "Select Team", MessageBoxButtons.OK)
            grpTeamSelect.Focus()
            GoTo DC_EXIT
        End If

        'RE-Declare temporary variable of correct data type.
        If curDollarAmount.Text <> String.Empty Then
            ' Text that is not a number raises an error. That leaves the sub through DC_ERROR with
            ' nothing stored and the dialog still open.
            lngDblJeopValue = CType(curDollarAmount.Text, Decimal)
        End If
        Select Case bytTeamSelect
            Case 1
                decTeamScore = clsTeam.TeamScore(1, True)
            Case 2
                decTeamScore = clsTeam.TeamScore(2, True)
            Case 3
                decTeamScore = clsTeam.TeamScore(3, True)
            Case 4
                decTeamScore = clsTeam.TeamScore(4, True)
        End Select

        ' An empty box counts as a $0 wager and gets the same confirmation as a typed 0.
        If curDollarAmount.Text = String.Empty Then
            lngDblJeopValue = 0
        End If

        If lngDblJeopValue = 0 Then
            If MessageBox.Show("The Dollar amount you have selected is $0 dollars are you sure your wish to continue?", "Your wager is $0", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.No Then
                curDollarAmount.Focus()
                GoTo DC_EXIT
            End If
        End If

        ' These values are stored before JeopardyQuest is created, so they are already set when
        ' that form loads.
        clsTeam.ActiveTeamSelect = bytTeamSelect
        clsTeam.DblJeopValue = lngDblJeopValue
        Dim myForm As New JeopardyQuest()
        myForm.Show()
        Me.Close()
        myForm.Focus()

DC_EXIT:
        Exit Sub

DC_ERROR:
        Resume DC_EXIT

    End Sub

End Class
