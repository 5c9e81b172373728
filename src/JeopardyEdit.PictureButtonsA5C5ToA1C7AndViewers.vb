' Sets up the picture buttons for the A and Q slots of categories 5 to 7, and the double-click
' viewers for the Q pictures of categories 1 to 4 and slot Q1 of category 5. Each button click
' builds a picture key from lngSubjectID, a category and slot code, and the part letter in
' strPartSelect. It passes that key to Load_Picture, together with a Q-or-A flag and whether the
' matching picture box was empty. When Load_Picture returns True, the button shows the icon file
' given by Icon_Path("Left") or Icon_Path("Right"). Each double-click on a filled picture box
' builds the same kind of key, resolves it to a file through Get_PictureName, stores a title and
' the path in clsTeam, and opens a new ViewPicture window. All handlers read the form-level
' lngSubjectID and strPartSelect, so both must be set before any picture button or picture box is
' used.
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing
Imports AxShockwaveFlashObjects


Partial Public Class JeopardyEdit
    ''' <summary>
    ''' Handles the A5 slot of category 5. The key uses C5A5, and False is the second Load_Picture
    ''' argument, as in every A button in this file; the Q buttons pass True.
    ''' </summary>
    Private Sub cmdPicA5C5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicA5C5.Click
        ' Any runtime error, whether from Load_Picture or from reading the icon file, resumes at
        ' ExitHere and the handler just exits. No message reaches the user.
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleA05Cat05.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        ' Any value of strPartSelect other than "a" selects the b key. For example, lngSubjectID
        ' 12 gives 12C5A5a for part "a" and 12C5A5b for any other part.
        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C5A5a"
        Else
            strPicName = lngSubjectID.ToString & "C5A5b"
        End If
        ' The icon path is already fixed at this point, so the result of Load_Picture only decides
        ' whether that icon is applied, not which one.
        bolLoad = Load_Picture(strPicName, False, bolAssign)
        'load cat pic
        If bolLoad = True Then
            ' The button image is cleared before the icon file is read. If Image.FromFile then
            ' throws on a missing or unreadable icon file, the error handler ends the sub and the
            ' button is left with no image.
            cmdPicA5C5.Image = Nothing
            cmdPicA5C5.Image = Image.FromFile(strPicFile)
        End If
' ExitHere is the single exit for both the normal path and the error path.
ExitHere:
        Exit Sub
' Resume ExitHere ends error handling for this call, so the sub returns through the same Exit Sub
' as the normal path.
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the Q1 slot of category 6 with the same steps as the other buttons. The key uses
    ''' C6Q1, and True is passed as the second Load_Picture argument.
    ''' </summary>
    Private Sub cmdPicQ1C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicQ1C6.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleQ01Cat06.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C6Q1a"
        Else
            strPicName = lngSubjectID.ToString & "C6Q1b"
        End If
        ' bolAssign is passed through unchanged as the third argument. Any result other than True
        ' leaves the button icon as it was.
        bolLoad = Load_Picture(strPicName, True, bolAssign)
        'load cat pic
        If bolLoad = True Then
            cmdPicQ1C6.Image = Nothing
            cmdPicQ1C6.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the A1 slot of category 6. The key uses C6A1 and the Q-or-A argument is False.
    ''' </summary>
    Private Sub cmdPicA1C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicA1C6.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleA01Cat06.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        ' Example: lngSubjectID 7 with part "a" gives 7C6A1a. ToString adds no padding, so subject
        ' 70 gives 70C6A1a.
        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C6A1a"
        Else
            strPicName = lngSubjectID.ToString & "C6A1b"
        End If
        bolLoad = Load_Picture(strPicName, False, bolAssign)
        'load cat pic
        If bolLoad = True Then
            ' Like the other buttons, this one loads the icon from disk on every successful click
            ' rather than reusing an image already in memory.
            cmdPicA1C6.Image = Nothing
            cmdPicA1C6.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the Q2 slot of category 6. The key uses C6Q2, and True marks it as a Q slot for
    ''' Load_Picture.
    ''' </summary>
    Private Sub cmdPicQ2C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicQ2C6.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleQ02Cat06.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C6Q2a"
        Else
            strPicName = lngSubjectID.ToString & "C6Q2b"
        End If
        ' Load_Picture receives the full key, for example 12C6Q2b for subject 12 when the part is
        ' not "a".
        bolLoad = Load_Picture(strPicName, True, bolAssign)
        'load cat pic
        If bolLoad = True Then
            ' The icon changes only after Load_Picture reports True, so a failed load keeps the
            ' icon that matches the unchanged picture box.
            cmdPicQ2C6.Image = Nothing
            cmdPicQ2C6.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the A2 slot of category 6. The key uses C6A2 and the second argument is False.
    ''' </summary>
    Private Sub cmdPicA2C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicA2C6.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleA02Cat06.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C6A2a"
        Else
            strPicName = lngSubjectID.ToString & "C6A2b"
        End If
        ' The key string is the only link between this button and the stored picture. A different
        ' key here would make Load_Picture work on another slot's picture.
        bolLoad = Load_Picture(strPicName, False, bolAssign)
        'load cat pic
        If bolLoad = True Then
            ' Image.FromFile reads the icon chosen before the call, so the Right icon follows a
            ' click on a filled box and the Left icon follows a click on an empty one.
            cmdPicA2C6.Image = Nothing
            cmdPicA2C6.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the Q3 slot of category 6. The key uses C6Q3 and the second argument is True.
    ''' </summary>
    Private Sub cmdPicQ3C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicQ3C6.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleQ03Cat06.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C6Q3a"
        Else
            strPicName = lngSubjectID.ToString & "C6Q3b"
        End If
        ' Any error raised inside Load_Picture that reaches this sub jumps to ErrHnd, so the icon
        ' is then left untouched.
        bolLoad = Load_Picture(strPicName, True, bolAssign)
        'load cat pic
        If bolLoad = True Then
            cmdPicQ3C6.Image = Nothing
            cmdPicQ3C6.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the A3 slot of category 6. The key uses C6A3 and the second argument is False.
    ''' </summary>
    Private Sub cmdPicA3C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicA3C6.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleA03Cat06.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        ' The part letter is the last character of the key, so part "a" and any other part keep
        ' separate pictures for the same slot, such as 12C6A3a and 12C6A3b.
        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C6A3a"
        Else
            strPicName = lngSubjectID.ToString & "C6A3b"
        End If
        ' The Q-or-A flag and bolAssign are independent: an A slot can be called with bolAssign
        ' True or False depending only on its picture box.
        bolLoad = Load_Picture(strPicName, False, bolAssign)
        'load cat pic
        If bolLoad = True Then
            cmdPicA3C6.Image = Nothing
            cmdPicA3C6.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the Q4 slot of category 6. The key uses C6Q4 and the second argument is True.
    ''' </summary>
    Private Sub cmdPicQ4C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicQ4C6.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleQ04Cat06.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            ' The Right icon is chosen whenever oleQ04Cat06 already has an image, even if that
            ' image did not come from the current subject.
            strPicFile = Icon_Path("Right")
        End If

        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C6Q4a"
        Else
            strPicName = lngSubjectID.ToString & "C6Q4b"
        End If
        ' Example: subject 5 with part "a" gives 5C6Q4a, and the call is Load_Picture("5C6Q4a",
        ' True, bolAssign).
        bolLoad = Load_Picture(strPicName, True, bolAssign)
        'load cat pic
        If bolLoad = True Then
            ' Clearing and reassigning the image happen together, so the button never keeps the
            ' previous icon after a successful load.
            cmdPicQ4C6.Image = Nothing
            cmdPicQ4C6.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the A4 slot of category 6. The key uses C6A4 and the second argument is False.
    ''' </summary>
    Private Sub cmdPicA4C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicA4C6.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleA04Cat06.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C6A4a"
        Else
            strPicName = lngSubjectID.ToString & "C6A4b"
        End If
        ' bolLoad holds the only outcome used. The picture box itself is not checked again
        ' afterwards.
        bolLoad = Load_Picture(strPicName, False, bolAssign)
        'load cat pic
        If bolLoad = True Then
            cmdPicA4C6.Image = Nothing
            cmdPicA4C6.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the Q5 slot of category 6. The key uses C6Q5 and the second argument is True.
    ''' </summary>
    Private Sub cmdPicQ5C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicQ5C6.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleQ05Cat06.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        ' strPartSelect is read at click time, so changing the part between clicks changes which
        ' key this button works on.
        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C6Q5a"
        Else
            strPicName = lngSubjectID.ToString & "C6Q5b"
        End If
        ' A False result from Load_Picture ends the sub with no change on screen.
        bolLoad = Load_Picture(strPicName, True, bolAssign)
        'load cat pic
        If bolLoad = True Then
            cmdPicQ5C6.Image = Nothing
            cmdPicQ5C6.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the A5 slot of category 6. The key uses C6A5 and the second argument is False.
    ''' </summary>
    Private Sub cmdPicA5C6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicA5C6.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleA05Cat06.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C6A5a"
        Else
            strPicName = lngSubjectID.ToString & "C6A5b"
        End If
        ' Example: subject 3 with part "b" gives 3C6A5b, and False is passed as the Q-or-A
        ' argument.
        bolLoad = Load_Picture(strPicName, False, bolAssign)
        'load cat pic
        If bolLoad = True Then
            ' An icon file that fails to load leaves the button blank, because the old image was
            ' cleared first and the error handler does not restore it.
            cmdPicA5C6.Image = Nothing
            cmdPicA5C6.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the Q1 slot of category 7. It is the only Q button for category 7 in this file, and
    ''' its key uses C7Q1.
    ''' </summary>
    Private Sub cmdPicQ1C7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicQ1C7.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleQ01Cat07.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        ' The category code comes first in the key, then the slot, so this key reads C7Q1 rather
        ' than Q1C7 as in the button name.
        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C7Q1a"
        Else
            strPicName = lngSubjectID.ToString & "C7Q1b"
        End If
        ' True marks the Q slot for Load_Picture, as in every Q button in this file.
        bolLoad = Load_Picture(strPicName, True, bolAssign)
        'load cat pic
        If bolLoad = True Then
            cmdPicQ1C7.Image = Nothing
            cmdPicQ1C7.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Handles the A1 slot of category 7. The key uses C7A1 and the second argument is False.
    ''' </summary>
    Private Sub cmdPicA1C7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicA1C7.Click
        On Error GoTo ErrHnd
        Dim bolAssign, bolLoad As Boolean
        Dim strPicName, strPicFile As String
        'check if assigned
        'assigned and right click the current button
        If oleA01Cat07.Image Is Nothing Then
            bolAssign = True
            strPicFile = Icon_Path("Left")
        Else
            bolAssign = False
            strPicFile = Icon_Path("Right")
        End If

        ' Example: subject 12 with part "a" gives 12C7A1a.
        If strPartSelect = "a" Then
            strPicName = lngSubjectID.ToString & "C7A1a"
        Else
            strPicName = lngSubjectID.ToString & "C7A1b"
        End If
        bolLoad = Load_Picture(strPicName, False, bolAssign)
        'load cat pic
        If bolLoad = True Then
            ' The icon always comes from Icon_Path, never from the slot's own picture.
            cmdPicA1C7.Image = Nothing
            cmdPicA1C7.Image = Image.FromFile(strPicFile)
        End If
ExitHere:
        Exit Sub
ErrHnd:
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Turns a picture key into an existing file path. It tries Pic_Path() plus the key with .bmp,
    ''' then .gif, then .jpg, and returns the first one found. A key with both a .bmp and a .jpg
    ''' file therefore resolves to the .bmp.
    ''' </summary>
    Private Function Get_PictureName(ByVal strOlePic As String) As String
        ' Any error jumps to ErrHnd and resumes at ExitHere. The function's return value is then still
        ' Nothing, so callers see a failure the same way as a missing file.
        On Error GoTo ErrHnd
        Dim strPathFile As String
        ' The key is appended straight to Pic_Path() with no separator added, so the folder string
        ' it returns must already end in one for any file to match.
        strPathFile = Pic_Path() & strOlePic & ".bmp"
        ' File.Exists returns False instead of throwing when the path is invalid or cannot be
        ' accessed, so a bad folder looks the same as a missing picture.
        If File.Exists(strPathFile) = True Then
            Get_PictureName = strPathFile
            Exit Function
        End If
        ' The .gif is tried only when no .bmp exists for the key.
        strPathFile = Pic_Path() & strOlePic & ".gif"
        If File.Exists(strPathFile) = True Then
            Get_PictureName = strPathFile
            Exit Function
        End If
        ' The .jpg is tried last. Other extensions, such as .jpeg or .png, are never probed, so
        ' such files are never found.
        strPathFile = Pic_Path() & strOlePic & ".jpg"
        If File.Exists(strPathFile) = True Then
            Get_PictureName = strPathFile
            Exit Function
        End If
        ' No file with any of the three extensions exists, and the caller receives Nothing. Each
        ' double-click handler tests for this and stops.
        Get_PictureName = Nothing
        Exit Function
ExitHere:
        Exit Function
ErrHnd:
        Resume ExitHere
    End Function

    ''' <summary>
    ''' Opens a viewer for the Q1 picture of category 1 when its picture box holds an image. The key
    ''' follows the same pattern as the buttons, for example 12C1Q1a, and Get_PictureName resolves
    ''' it to a file.
    ''' </summary>
    Private Sub oleQ01Cat01_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ01Cat01.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        ' An empty picture box means there is nothing to show, so neither the file lookup nor the
        ' viewer happens.
        If oleQ01Cat01.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C1Q1a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C1Q1b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        ' A Nothing result means no matching .bmp, .gif or .jpg was found or the lookup failed, so
        ' no viewer window opens.
        If picname = Nothing Then
            Exit Sub
        End If
        ' Title and path are handed over through clsTeam rather than the ViewPicture constructor,
        ' which is called with no arguments. Both are written before the window is created.
        clsTeam.PicTitle = "Catagory 01 Question 01"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        ' Show opens the window modelessly, so the handler returns at once and every further
        ' double-click opens another viewer.
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Same steps for the Q2 picture of category 1; only the key code C1Q2 and the title text
    ''' differ.
    ''' </summary>
    Private Sub oleQ02Cat01_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ02Cat01.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        ' The double-click is ignored while oleQ02Cat01 has no image, even if a file for the key
        ' exists on disk.
        If oleQ02Cat01.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C1Q2a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C1Q2b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        ' clsTeam holds one title and path at a time, so this double-click overwrites whatever the
        ' previous one stored.
        clsTeam.PicTitle = "Catagory 01 Question 02"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q3 picture of category 1, key code C1Q3.
    ''' </summary>
    Private Sub oleQ03Cat01_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ03Cat01.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ03Cat01.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C1Q3a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C1Q3b"
        End If
        Dim picname As String
        ' For subject 12 and part "b" the lookup tries 12C1Q3b.bmp, then .gif, then .jpg in the
        ' picture folder.
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 01 Question 03"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q4 picture of category 1, key code C1Q4.
    ''' </summary>
    Private Sub oleQ04Cat01_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ04Cat01.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ04Cat01.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C1Q4a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C1Q4b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        ' The title is fixed text for this slot and does not depend on the part or the subject.
        clsTeam.PicTitle = "Catagory 01 Question 04"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q5 picture of category 1, key code C1Q5.
    ''' </summary>
    Private Sub oleQ05Cat01_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ05Cat01.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ05Cat01.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C1Q5a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C1Q5b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        ' The path check runs after the image check, so both a filled box and an existing file are
        ' needed before anything opens.
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 01 Question 05"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q1 picture of category 2, key code C2Q1.
    ''' </summary>
    Private Sub oleQ01Cat02_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ01Cat02.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ01Cat02.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C2Q1a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C2Q1b"
        End If
        Dim picname As String
        ' The file is looked up again on every double-click, so a file replaced on disk between
        ' clicks is picked up.
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 02 Question 01"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q2 picture of category 2, key code C2Q2.
    ''' </summary>
    Private Sub oleQ02Cat02_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ02Cat02.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ02Cat02.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C2Q2a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C2Q2b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        ' The title names category 2, slot 2, matching the key C2Q2 built above.
        clsTeam.PicTitle = "Catagory 02 Question 02"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q3 picture of category 2, key code C2Q3.
    ''' </summary>
    Private Sub oleQ03Cat02_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ03Cat02.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ03Cat02.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C2Q3a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C2Q3b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 02 Question 03"
        ' PicPath receives the full path with its extension, as returned by Get_PictureName.
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q4 picture of category 2, key code C2Q4.
    ''' </summary>
    Private Sub oleQ04Cat02_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ04Cat02.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ04Cat02.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C2Q4a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C2Q4b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 02 Question 04"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q5 picture of category 2, key code C2Q5.
    ''' </summary>
    Private Sub oleQ05Cat02_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ05Cat02.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ05Cat02.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C2Q5a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C2Q5b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 02 Question 05"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q1 picture of category 3, key code C3Q1.
    ''' </summary>
    Private Sub oleQ01Cat03_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ01Cat03.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ01Cat03.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C3Q1a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C3Q1b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        ' Example: subject 4 with part "a" and a file 4C3Q1a.gif gives this title and the .gif
        ' path, provided no 4C3Q1a.bmp exists.
        clsTeam.PicTitle = "Catagory 03 Question 01"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q2 picture of category 3, key code C3Q2.
    ''' </summary>
    Private Sub oleQ02Cat03_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ02Cat03.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ02Cat03.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C3Q2a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C3Q2b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 03 Question 02"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q3 picture of category 3, key code C3Q3.
    ''' </summary>
    Private Sub oleQ03Cat03_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ03Cat03.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ03Cat03.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C3Q3a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C3Q3b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 03 Question 03"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q4 picture of category 3, key code C3Q4.
    ''' </summary>
    Private Sub oleQ04Cat03_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ04Cat03.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ04Cat03.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C3Q4a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C3Q4b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 03 Question 04"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q5 picture of category 3, key code C3Q5.
    ''' </summary>
    Private Sub oleQ05Cat03_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ05Cat03.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ05Cat03.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C3Q5a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C3Q5b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 03 Question 05"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q1 picture of category 4, key code C4Q1.
    ''' </summary>
    Private Sub oleQ01Cat04_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ01Cat04.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ01Cat04.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C4Q1a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C4Q1b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 04 Question 01"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q2 picture of category 4, key code C4Q2.
    ''' </summary>
    Private Sub oleQ02Cat04_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ02Cat04.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ02Cat04.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C4Q2a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C4Q2b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 04 Question 02"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q3 picture of category 4, key code C4Q3.
    ''' </summary>
    Private Sub oleQ03Cat04_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ03Cat04.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ03Cat04.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C4Q3a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C4Q3b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 04 Question 03"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q4 picture of category 4, key code C4Q4.
    ''' </summary>
    Private Sub oleQ04Cat04_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ04Cat04.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ04Cat04.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C4Q4a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C4Q4b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 04 Question 04"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q5 picture of category 4, key code C4Q5, with the same steps as the handlers
    ''' above.
    ''' </summary>
    Private Sub oleQ05Cat04_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ05Cat04.DoubleClick
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ05Cat04.Image Is Nothing Then
            Exit Sub
        End If
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C4Q5a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C4Q5b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        ' The title and path pair written here is the one in clsTeam when this viewer is created.
        clsTeam.PicTitle = "Catagory 04 Question 05"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        OLEPIC.Show()
    End Sub

    ''' <summary>
    ''' Viewer for the Q1 picture of category 5, key code C5Q1.
    ''' </summary>
    Private Sub oleQ01Cat05_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles oleQ01Cat05.DoubleClick
        'get correct olepic name
        Dim OLEPIC As New ViewPicture
        Dim strOLEPICName As String
        If oleQ01Cat05.Image Is Nothing Then
            Exit Sub
        End If
        ' As elsewhere, only the value "a" selects the a key; every other value of strPartSelect
        ' selects the b key.
        If strPartSelect = "a" Then
            strOLEPICName = lngSubjectID.ToString & "C5Q1a"
        Else
            strOLEPICName = lngSubjectID.ToString & "C5Q1b"
        End If
        Dim picname As String
        picname = Get_PictureName(strOLEPICName)
        If picname = Nothing Then
            Exit Sub
        End If
        clsTeam.PicTitle = "Catagory 05 Question 01"
        clsTeam.PicPath = picname
        OLEPIC = New ViewPicture()
        ' Each viewer is a new instance, so earlier windows stay open alongside this one.
        OLEPIC.Show()
    End Sub

End Class
