' Resolves file locations from the process's current working directory and fills the report
' holding table in the Data.dat Access database. DataConnection and Data_Path both name the same
' Data.dat file; DataConnection wraps it in a Jet OLEDB connection string, and Load_Report opens
' its connection with that string. Load_Report empties tblTEMP and reads one subject and its
' category rows. It then reshapes those rows so each tblTEMP row holds categories 1 to 6 side by
' side, and copies the first category-7 entry onto every row. Every path is built from the current
' directory at call time, so changing that directory between calls changes which files are used.
Option Strict Off
Option Explicit On
Module modUtilities

    ''' <summary>
    ''' Builds a Jet 4.0 OLEDB connection string for Data.dat in the current working directory; it
    ''' names the same file that Data_Path returns.
    ''' </summary>
    Public Function DataConnection() As String
        Dim sFile As String
        sFile = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "Data.dat"
        DataConnection = "PROVIDER=Microsoft.Jet.OLEDB.4.0;Data Source=" & sFile & ";"
    End Function
    ''' <summary>
    ''' Returns the same Data.dat path that DataConnection embeds, without the provider prefix, for
    ''' callers that need the file itself.
    ''' </summary>
    Public Function Data_Path() As String
        Dim sFile As String
        sFile = System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "Data.dat"
        Return sFile
    End Function


    ''' <summary>
    ''' Derives the report file location from the current directory with its last three characters
    ''' removed; for example a directory ending in bin loses those three letters, and then a
    ''' separator and AnswerSht.rpt are appended.
    ''' </summary>
    Public Function Report_Path() As String
        Dim sReport, sSub As String
        sReport = System.IO.Directory.GetCurrentDirectory
        ' The cut is by character count, not by folder name, so any directory is trimmed the same
        ' way; a current directory shorter than three characters makes the length negative and
        ' Substring throws.
        sSub = sReport.Substring(0, sReport.Length - 3)
        Return sSub & System.IO.Path.DirectorySeparatorChar & "AnswerSht.rpt"
    End Function
    Public Function Pic_Path() As String

        ' The trailing separator lets callers append a file name directly.
        Return System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "Pictures" & System.IO.Path.DirectorySeparatorChar

    End Function
    Public Function Doc_Path() As String

        ' The trailing separator lets callers append a document name directly.
        Return System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "Tutorial" & System.IO.Path.DirectorySeparatorChar

    End Function

    ''' <summary>
    ''' Chooses between two icon files in the working directory based on strArrow.
    ''' </summary>
    Public Function Icon_Path(ByVal strArrow As String) As String

        ' Only the exact text Left selects Left.ico; any other value, including Nothing, falls to
        ' Right.ico.
        If strArrow = "Left" Then
            Return System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "Left.ico"
        Else
            Return System.IO.Directory.GetCurrentDirectory() & System.IO.Path.DirectorySeparatorChar & "Right.ico"
        End If

    End Function

    ''' <summary>
    ''' Copies strPath to strNewPath, replacing any existing target by deleting it first, and
    ''' reports success as a Boolean instead of letting exceptions escape to the caller.
    ''' </summary>
    Public Function Copy_File(ByVal strPath As String, ByVal strNewPath As String) As Boolean
        Try
            ' Ensure that the target does not exist.
            If System.IO.File.Exists(strNewPath) = True Then
                System.IO.File.Delete(strNewPath)
            End If
            ' Copy the file. 
            System.IO.File.Copy(strPath, strNewPath)
            ' Reached only when the copy has completed, so True is set after the log line.
            Console.WriteLine("{0} copied to {1}", strPath, strNewPath)
            Copy_File = True
        Catch ex As Exception
            Console.WriteLine("Double copying is not allowed, which was not expected.")
            Copy_File = False
        End Try
    End Function


    ''' <summary>
    ''' Rebuilds tblTEMP for one subject. Each category row whose txtCatID ends in 1 to 6 becomes
    ''' one column group of a wide tblTEMP row, and the first category ending in 7 is then written
    ''' onto every row. Returns True on success and False when any step raises an error. strSubject
    ''' is passed ByVal, so the subject name read from the database replaces only the local copy and
    ''' never reaches the caller.
    ''' </summary>
    Public Function Load_Report(ByVal strSubject As String, ByVal lngSubjID As Long) As Boolean
        ' Any runtime error jumps to procError, skipping the rest of the work and the Load_Report
        ' = True assignment, so the result stays at its default of False.
        On Error GoTo procError

        Const strDeleteTempCmd = "DELETE tblTEMP.* FROM tblTEMP "
        Dim bTwoPart, bErrInForm As Boolean
        Dim lPartCount As Integer
        Dim strCS, strTemp, strSQLSelect As String
        Dim cnnDATA As ADODB.Connection
        Dim rstDATA As ADODB.Recordset
        Dim iRecordsAffected, lCount, lRow As Integer
        Dim rstSubjOnlyTemp As ADODB.Recordset
        Dim rstBothTemp As ADODB.Recordset
        Dim rstSingleTemp As ADODB.Recordset
        Dim strNumber As String

        'Delete contents of holding table
        strTemp = strDeleteTempCmd
        bErrInForm = False
        bTwoPart = False
        'Run the maintenance query to delete the contents of the TEMP Table
        strCS = DataConnection()
        ' This one connection serves the delete and every recordset below; it is closed only on
        ' the success path, before procError.
        cnnDATA = New ADODB.Connection
        cnnDATA.Open(strCS)
        cnnDATA.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        ' Empties tblTEMP before it is rebuilt, so rows from an earlier call for another subject
        ' are not mixed in.
        cnnDATA.Execute(strTemp, iRecordsAffected)
        lCount = 0
        'Does user desire two part Jeopardy
        strSQLSelect = "SELECT lngAutoID, txtSubjectName, chkTwoPart FROM tblSubjectName WHERE lngAutoID = " & CStr(lngSubjID)
        rstDATA = New ADODB.Recordset
        rstDATA.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rstDATA.Open(strSQLSelect, cnnDATA, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        ' If no subject row matches lngSubjID, the recordset has no current row, and reading its
        ' fields raises an error that ends the method through procError.
        bTwoPart = rstDATA.Fields("chkTwoPart").Value
        ' Get the subject name for the SQL fields list
        strSubject = rstDATA.Fields("txtSubjectName").Value
        rstDATA.Close()
        ' load the data in the appropriate manner (single or both ) tinto a a recordset
        strSQLSelect = "SELECT lngAutoID, lngFamKey, txtTwoPartId, bytSubSort, txtCatId, txtCatagory, curQuestValue, " & _
            "memQuestion, txtQuestOle, memAnswer, txtAnsOle, chkDouble FROM(tblCatagories) WHERE lngFamKey = " & CStr(lngSubjID) & _
             " ORDER BY  txtTwoPartId, bytSubSort, txtCatId"
        ' The ORDER BY puts each group's category rows in txtCatId order. The first loop relies on
        ' this: the row ending in 1 must arrive before the rows ending in 2 to 6 of the same
        ' group.
        rstDATA = New ADODB.Recordset
        rstDATA.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rstDATA.Open(strSQLSelect, cnnDATA, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        'Set the new open command so the temp table can be initialized
        strSQLSelect = "SELECT intSort, txtSubjectName, lngSubjIdent, qselCat1_txtTwoPartId, " & _
              "qselCat1_txtCatId, qselCat1_txtCatagory, qselCat1_curQuestValue, qselCat1_memQuestion, " & _
              "qselCat1_memAnswer, qselCat1_chkDouble, qselCat2_txtTwoPartId, qselCat2_txtCatId, " & _
              "qselCat2_txtCatagory, qselCat2_curQuestValue, qselCat2_memQuestion, qselCat2_memAnswer, " & _
              "qselCat2_chkDouble, qselCat3_txtTwoPartId, qselCat3_txtCatId, qselCat3_txtCatagory, " & _
              "qselCat3_curQuestValue, qselCat3_memQuestion, qselCat3_memAnswer, qselCat3_chkDouble, " & _
              "qselCat4_txtTwoPartId, qselCat4_txtCatId, qselCat4_txtCatagory, qselCat4_curQuestValue, " & _
              "qselCat4_memQuestion, qselCat4_memAnswer, qselCat4_chkDouble, qselCat5_txtTwoPartId, " & _
              "qselCat5_txtCatId, qselCat5_txtCatagory, qselCat5_curQuestValue, qselCat5_memQuestion, " & _
              "qselCat5_memAnswer, qselCat5_chkDouble, qselCat6_txtTwoPartId, qselCat6_txtCatId, qselCat6_txtCatagory, " & _
              "qselCat6_curQuestValue, qselCat6_memQuestion, qselCat6_memAnswer, qselCat6_chkDouble, qselCat7_txtCatId, " & _
              "qselCat7_txtCatagory, qselCat7_memQuestion, qselCat7_memAnswer FROM(tblTEMP) ORDER BY intSort;"
        ' New wide rows are added through this recordset over tblTEMP. The column list has six
        ' full category groups and a reduced seventh group that has no value, double flag or
        ' two-part id.
        rstSubjOnlyTemp = New ADODB.Recordset
        rstSubjOnlyTemp.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        rstSubjOnlyTemp.Open(strSQLSelect, cnnDATA, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        If bTwoPart Then
            lPartCount = 10
        Else
            lPartCount = 5
        End If
        lCount = 0

        ' rstBothTemp and rstDATA refer to the same recordset object, so reading rstDATA.Fields
        ' inside the loop reads the row the loop is positioned on.
        rstBothTemp = rstDATA
        With rstBothTemp
            If .EOF And .BOF Then
            Else
                .MoveFirst()

                Do While Not .EOF
                    strNumber = rstBothTemp.Fields("txtCatID").Value
                    ' The last character of txtCatID picks the column group. With Option Strict
                    ' Off, that character is compared numerically with each Case, so 1 through 6
                    ' match and 7 or any other digit matches nothing here. A non-digit raises a
                    ' conversion error that goes to procError.
                    Select Case strNumber.Substring(strNumber.Length - 1)
                        ' Starts a new tblTEMP row, and lCount numbers the rows in creation order
                        ' into intSort. For example, ids ending 1,2,3,4,5,6 followed by another
                        ' run ending 1 to 6 give intSort 1 for the first row and 2 for the second.
                        Case 1
                            With rstSubjOnlyTemp
                                lCount = lCount + 1
                                .AddNew()
                                .Fields("intSort").Value = lCount
                                .Fields("txtSubjectName").Value = strSubject
                                .Fields("lngSubjIdent").Value = lngSubjID
                                .Fields("qselCat1_txtTwoPartId").Value = rstDATA.Fields("txtTwoPartId").Value
                                .Fields("qselCat1_txtCatId").Value = rstDATA.Fields("txtCatId").Value
                                ' Null source values are skipped, leaving the matching tblTEMP
                                ' column at whatever a new row holds; the two id columns above are
                                ' copied without a null check.
                                If Not IsDBNull(rstDATA.Fields("txtCatagory").Value) Then
                                    .Fields("qselCat1_txtCatagory").Value = rstDATA.Fields("txtCatagory").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("curQuestValue").Value) Then
                                    .Fields("qselCat1_curQuestValue").Value = rstDATA.Fields("curQuestValue").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memQuestion").Value) Then
                                    .Fields("qselCat1_memQuestion").Value = rstDATA.Fields("memQuestion").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memAnswer").Value) Then
                                    .Fields("qselCat1_memAnswer").Value = rstDATA.Fields("memAnswer").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("chkDouble").Value) Then
                                    .Fields("qselCat1_chkDouble").Value = CStr(rstDATA.Fields("chkDouble").Value)
                                End If
                            End With
                        ' Cases 2 to 5 fill the pending row opened by the last case 1 without
                        ' saving it; with no earlier case 1 they would write to whatever tblTEMP
                        ' row is current.
                        Case 2
                            With rstSubjOnlyTemp
                                .Fields("qselCat2_txtTwoPartId").Value = rstDATA.Fields("txtTwoPartId").Value
                                .Fields("qselCat2_txtCatId").Value = rstDATA.Fields("txtCatId").Value
                                If Not IsDBNull(rstDATA.Fields("txtCatagory").Value) Then
                                    .Fields("qselCat2_txtCatagory").Value = rstDATA.Fields("txtCatagory").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("curQuestValue").Value) Then
                                    .Fields("qselCat2_curQuestValue").Value = rstDATA.Fields("curQuestValue").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memQuestion").Value) Then
                                    .Fields("qselCat2_memQuestion").Value = rstDATA.Fields("memQuestion").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memAnswer").Value) Then
                                    .Fields("qselCat2_memAnswer").Value = rstDATA.Fields("memAnswer").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("chkDouble").Value) Then
                                    .Fields("qselCat2_chkDouble").Value = CStr(rstDATA.Fields("chkDouble").Value)
                                End If
                            End With

                        Case 3
                            With rstSubjOnlyTemp
                                .Fields("qselCat3_txtTwoPartId").Value = rstDATA.Fields("txtTwoPartId").Value
                                .Fields("qselCat3_txtCatId").Value = rstDATA.Fields("txtCatId").Value
                                If Not IsDBNull(rstDATA.Fields("txtCatagory").Value) Then
                                    .Fields("qselCat3_txtCatagory").Value = rstDATA.Fields("txtCatagory").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("curQuestValue").Value) Then
                                    .Fields("qselCat3_curQuestValue").Value = rstDATA.Fields("curQuestValue").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memQuestion").Value) Then
                                    .Fields("qselCat3_memQuestion").Value = rstDATA.Fields("memQuestion").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memAnswer").Value) Then
                                    .Fields("qselCat3_memAnswer").Value = rstDATA.Fields("memAnswer").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("chkDouble").Value) Then
                                    .Fields("qselCat3_chkDouble").Value = CStr(rstDATA.Fields("chkDouble").Value)
                                End If
                            End With
                        Case 4
                            With rstSubjOnlyTemp
                                .Fields("qselCat4_txtTwoPartId").Value = rstDATA.Fields("txtTwoPartId").Value
                                .Fields("qselCat4_txtCatId").Value = rstDATA.Fields("txtCatId").Value
                                If Not IsDBNull(rstDATA.Fields("txtCatagory").Value) Then
                                    .Fields("qselCat4_txtCatagory").Value = rstDATA.Fields("txtCatagory").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("curQuestValue").Value) Then
                                    .Fields("qselCat4_curQuestValue").Value = rstDATA.Fields("curQuestValue").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memQuestion").Value) Then
                                    .Fields("qselCat4_memQuestion").Value = rstDATA.Fields("memQuestion").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memAnswer").Value) Then
                                    .Fields("qselCat4_memAnswer").Value = rstDATA.Fields("memAnswer").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("chkDouble").Value) Then
                                    .Fields("qselCat4_chkDouble").Value = CStr(rstDATA.Fields("chkDouble").Value)
                                End If
                            End With
                        Case 5
                            With rstSubjOnlyTemp
                                .Fields("qselCat5_txtTwoPartId").Value = rstDATA.Fields("txtTwoPartId").Value
                                .Fields("qselCat5_txtCatId").Value = rstDATA.Fields("txtCatId").Value
                                If Not IsDBNull(rstDATA.Fields("txtCatagory").Value) Then
                                    .Fields("qselCat5_txtCatagory").Value = rstDATA.Fields("txtCatagory").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("curQuestValue").Value) Then
                                    .Fields("qselCat5_curQuestValue").Value = rstDATA.Fields("curQuestValue").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memQuestion").Value) Then
                                    .Fields("qselCat5_memQuestion").Value = rstDATA.Fields("memQuestion").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memAnswer").Value) Then
                                    .Fields("qselCat5_memAnswer").Value = rstDATA.Fields("memAnswer").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("chkDouble").Value) Then
                                    .Fields("qselCat5_chkDouble").Value = CStr(rstDATA.Fields("chkDouble").Value)
                                End If
                            End With

                        Case 6
                            With rstSubjOnlyTemp
                                .Fields("qselCat6_txtTwoPartId").Value = rstDATA.Fields("txtTwoPartId").Value
                                .Fields("qselCat6_txtCatId").Value = rstDATA.Fields("txtCatId").Value
                                If Not IsDBNull(rstDATA.Fields("txtCatagory").Value) Then
                                    .Fields("qselCat6_txtCatagory").Value = rstDATA.Fields("txtCatagory").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("curQuestValue").Value) Then
                                    .Fields("qselCat6_curQuestValue").Value = rstDATA.Fields("curQuestValue").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memQuestion").Value) Then
                                    .Fields("qselCat6_memQuestion").Value = rstDATA.Fields("memQuestion").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("memAnswer").Value) Then
                                    .Fields("qselCat6_memAnswer").Value = rstDATA.Fields("memAnswer").Value
                                End If
                                If Not IsDBNull(rstDATA.Fields("chkDouble").Value) Then
                                    .Fields("qselCat6_chkDouble").Value = CStr(rstDATA.Fields("chkDouble").Value)
                                End If
                                ' Saving happens only here, after the sixth group is filled; a
                                ' group with no category ending in 6 is never saved by this
                                ' Update.
                                .Update()
                            End With
                    End Select
                    ' Rows ending in 7, or in any other unmatched digit, are passed over here and
                    ' are handled by the second loop.
                    .MoveNext()
                Loop
            End If
        End With
        ' An empty category recordset has no first row to go back to; the loop below then skips.
        If Not (rstBothTemp.EOF And rstBothTemp.BOF) Then rstBothTemp.MoveFirst()
        ' A second pass over the same category rows, looking only for a row whose txtCatID ends in
        ' 7.
        Do While Not rstBothTemp.EOF
            strNumber = rstBothTemp.Fields("txtCatID").Value
            ' CDbl makes the numeric conversion explicit here; a non-digit last character still
            ' raises an error and goes to procError.
            Select Case CDbl(strNumber.Substring(strNumber.Length - 1))
                Case 7
                    rstSingleTemp = rstSubjOnlyTemp
                    ' rstSingleTemp is another reference to the tblTEMP recordset, and MoveFirst
                    ' returns to the first wide row added in the first loop.
                    rstSingleTemp.MoveFirst()
                    ' Writes the same category-7 values into each of the lCount rows. For example,
                    ' with two wide rows both get identical qselCat7 columns; Update then MoveNext
                    ' saves each row before moving on.
                    For lRow = 1 To lCount
                        rstSingleTemp.Fields("qselCat7_txtCatId").Value = rstDATA.Fields("txtCatId").Value
                        If Not IsDBNull(rstDATA.Fields("txtCatagory").Value) Then
                            rstSingleTemp.Fields("qselCat7_txtCatagory").Value = rstDATA.Fields("txtCatagory").Value
                        End If
                        If Not IsDBNull(rstDATA.Fields("memQuestion").Value) Then
                            rstSingleTemp.Fields("qselCat7_memQuestion").Value = rstDATA.Fields("memQuestion").Value
                        End If
                        If Not IsDBNull(rstDATA.Fields("memAnswer").Value) Then
                            rstSingleTemp.Fields("qselCat7_memAnswer").Value = rstDATA.Fields("memAnswer").Value
                        End If
                        rstSingleTemp.Update()
                        rstSingleTemp.MoveNext()
                    Next
                    rstSingleTemp = Nothing
                    ' Only the first category row ending in 7 is used; leaving the loop here skips
                    ' any later ones.
                    Exit Do
            End Select
            rstBothTemp.MoveNext()
        Loop
        ' If no row ends in 7, the loop above runs to EOF and the qselCat7 columns stay unset.
        rstBothTemp = Nothing
        rstDATA.Close()
        rstSubjOnlyTemp.Close()
        cnnDATA.Close()
        ' The success path falls through into procError, so the cleanup below runs after both
        ' success and error.
        Load_Report = True
' Shared cleanup sets every reference to Nothing; the Close calls above run only when no error
' occurred.
procError:
        rstDATA = Nothing
        rstSubjOnlyTemp = Nothing
        cnnDATA = Nothing
        Exit Function
    End Function

End Module
