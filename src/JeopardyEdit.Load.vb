Imports ADODB

Partial Public Class JeopardyEdit
    Private Sub JeopardyEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any failure below, such as opening the connection or the recordset, resumes at
        ' NormalExit, so the form stays open with only the steps done before the error.
        On Error GoTo ErrorHandler

        strQ7 = Nothing
        strA7 = Nothing

        bolDisable = True

        ' Get the current path to the database
        strFilePath = System.IO.Directory.GetCurrentDirectory()

        ' Create the connection to the database - Subject Name table
        Dim strConnect As String
        strConnect = modUtilities.DataConnection
        cnn = New ADODB.Connection
        cnn.Open(strConnect)
        cnn.CursorLocation = ADODB.CursorLocationEnum.adUseClient

        ' Populate the recordset with the current list in the Subject Name Table
        rstSubject = New ADODB.Recordset
        rstSubject.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rstSubject.Open("SELECT lngAutoID, txtSubjectName, chkTwoPart FROM tblSubjectName ORDER BY txtSubjectName", cnn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        ' If the record set is empty, make it ready to create a new record
        bolRecChange = True
        With rstSubject
            ' EOF and BOF are both true only when the table has no rows.
            If .EOF And .BOF Then
                ' Set indicator that a new record is being entered; instead of
                '   an existing one being updated
                bolNewRec = True
                bolTwoPart = False
                cboSubjGroup.Visible = False
                txtSubjGroup.Visible = True
                txtSubjGroup.Focus()
                chkTwoPart.Checked = False
                mnuDeleteRec.Enabled = False
                ' The first subject's rows go in part "a"; their recordset opens once the title
                ' is saved (txtSubjGroup_LostFocus).
                strPartSelect = "a"
                ' This skips the Team form setup, Check_TwoPart and Load_JeopardyEdit, and leaves
                ' bolSaved and bolChkDisable at False.
                GoTo NormalExit
            Else
                ' Reset flag- a new record is not being entered
                bolNewRec = False
            End If
            ' Set the beginning record
            .MoveFirst()
            ' Read the first record's fields before the loop, because the loop leaves the
            ' recordset at EOF, where field values cannot be read.
            lngSubjectID = .Fields("lngAutoID").Value
            strSubjGroup = .Fields("txtSubjectName").Value
            ' A Null in chkTwoPart cannot convert to Boolean, so it raises an error and the
            ' handler ends the load.
            bolTwoPart = .Fields("chkTwoPart").Value

            Do While (.EOF = False)
                ' Load all of the Subject Group names into combobox
                cboSubjGroup.Items.Add(.Fields("txtSubjectName").Value)

                ' Move to the next Subject Group name
                .MoveNext()
            Loop
            ' Show the current Subject Group name (the first one)
            cboSubjGroup.Text = strSubjGroup
            cboSubjGroup.Refresh()
            ' Deleting is allowed only when at least one subject exists.
            mnuDeleteRec.Enabled = True
            mnuDeleteRec.Text = "Delete: " & strSubjGroup

            ' Reset pointer to first Subject Group name
            .MoveFirst()
        End With

        bolSaved = False
        bolChkDisable = True

        ' Set variables for the Team Form for form connectivity
        clsTeam.SubjectIdent = lngSubjectID
        clsTeam.SubjectTitle = strSubjGroup

        chkTwoPart.Checked = bolTwoPart
        Check_TwoPart(bolTwoPart)
        strPartSelect = "a"

        '  Set up form load procedure
        Dim bolOK As Boolean
        bolOK = Load_JeopardyEdit()

NormalExit:
        ' This runs on the normal, empty-table and error paths alike.
        Cursor.Current = Cursors.Default
        Exit Sub

ErrorHandler:
        ' Cannot find the database path
        Resume NormalExit
    End Sub

End Class
