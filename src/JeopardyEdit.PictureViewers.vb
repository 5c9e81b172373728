' Opens a picture viewer when the user double-clicks one of the question or answer picture boxes
' on the Jeopardy editing form. Each handler first returns if its box holds no image. It then
' builds a lookup code from the current subject ID, a fixed category-and-slot tag and the part
' letter taken from strPartSelect, and passes that code to Get_PictureName. When the lookup gives
' a non-empty path, the handler writes a title and that path into clsTeam, then creates and shows
' a new ViewPicture. The viewer is built without arguments, so clsTeam carries the chosen picture
' to it, and the title and path must be set before the viewer is created. The handlers differ only
' in the control they handle, the tag in the code and the title text.
#Region " Imports "

Imports ShockwaveFlashObjects
Imports ADODB

#End Region

Partial Public Class JeopardyEdit
#Region " Category 05 "

    ''' <summary>
    ''' Every handler below repeats the same steps: image check, code build, path lookup, then
    ''' viewer launch. A change to the code format or to the clsTeam fields must therefore be made
    ''' in each handler.
    ''' </summary>
    Private Sub oleQ02Cat05_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleQ02Cat05.DoubleClick

        ' Category 05 Question 02 
        Dim ViewTeamPic As New ViewPicture()
        ' An empty picture box means nothing is loaded for this slot, so the handler returns
        ' before it calls Get_PictureName or writes to clsTeam.
        If oleQ02Cat05.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        ' Only a value equal to "a" picks the a variant. Any other value, including Nothing or an
        ' empty string, falls through to the b variant.
        If strPartSelect = "a" Then
            ' The code is the subject ID text followed directly by the slot tag. For example,
            ' lngSubjectID = 12 with part "a" gives "12C5Q2a", and any other part gives "12C5Q2b".
            ' The tag always begins with the letter C, so subject 1 and subject 11 still get
            ' distinct codes: "1C5Q2a" and "11C5Q2a".
            strPictureCode = lngSubjectID.ToString() & "C5Q2a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C5Q2b"
        End If

        ' Get_PictureName maps the code to a path string. This handler only checks that the result
        ' is non-empty and does not test the path itself.
        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        ' In Visual Basic, comparing a String with Nothing treats Nothing as an empty string. So
        ' both a Nothing result and "" skip the viewer, and the handler ends without any message.
        If strPicturePath <> Nothing Then
            ' The title and path go into clsTeam before the viewer is constructed, because the
            ' ViewPicture constructor here takes no arguments. These two fields are the only data
            ' passed along, and they overwrite whatever an earlier double-click left there.
            clsTeam.PicTitle = "Catagory 05 Question 02"
            clsTeam.PicPath = strPicturePath
            ' Each successful double-click gets its own new ViewPicture instance rather than
            ' reusing an earlier one.
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' The steps are the same with the C5Q3 tag. Subject 4 with part "b" gives the lookup code
    ''' "4C5Q3b".
    ''' </summary>
    Private Sub oleQ03Cat05_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleQ03Cat05.DoubleClick

        ' Category 05 Question 03 
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleQ03Cat05.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        ' strPartSelect and lngSubjectID are read at the moment of the click. Changing the part
        ' between two clicks on the same box therefore looks up a different code.
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C5Q3a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C5Q3b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 05 Question 03"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C5Q4 tag, subject 30 and part "a" give "30C5Q4a". The ID digits come straight from
    ''' ToString, with no padding, so subject 30 is never written as "030".
    ''' </summary>
    Private Sub oleQ04Cat05_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleQ04Cat05.DoubleClick

        ' Category 05 Question 04 
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleQ04Cat05.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C5Q4a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C5Q4b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            ' The title is a fixed literal and is not derived from the code. If this handler is
            ' pointed at another slot, both tag strings and this title must change together.
            clsTeam.PicTitle = "Catagory 05 Question 04"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C5Q5 tag, subject 9 and part "b" give "9C5Q5b". An empty box or an empty lookup
    ''' result leaves clsTeam untouched.
    ''' </summary>
    Private Sub oleQ05Cat05_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleQ05Cat05.DoubleClick

        ' Category 05 Question 05 
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleQ05Cat05.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C5Q5a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C5Q5b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 05 Question 05"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

#End Region

#Region " Category 06 "

    ''' <summary>
    ''' This is the first Category 06 question handler, with tag C6Q1. Subject 7 with part "a" gives
    ''' "7C6Q1a". That differs from the matching answer code "7C6A1a" only in the Q/A letter, so a
    ''' question picture and an answer picture never share a code.
    ''' </summary>
    Private Sub oleQ01Cat06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleQ01Cat06.DoubleClick

        ' Category 06 Question 01 
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleQ01Cat06.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C6Q1a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C6Q1b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 06 Question 01"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' The a and b codes for one slot differ only in their last letter, for example "12C6Q2a" and
    ''' "12C6Q2b". The lookup can therefore return a separate picture for each part.
    ''' </summary>
    Private Sub oleQ02Cat06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleQ02Cat06.DoubleClick

        ' Category 06 Question 02 
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleQ02Cat06.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C6Q2a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C6Q2b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 06 Question 02"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    Private Sub oleQ03Cat06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleQ03Cat06.DoubleClick

        ' Category 06 Question 03 
        Dim ViewTeamPic As New ViewPicture()
        ' Returning here means clsTeam keeps the title and path from the last picture that was
        ' opened, not values for this slot.
        If Me.oleQ03Cat06.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C6Q3a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C6Q3b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 06 Question 03"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C6Q4 tag, subject 15 and part "a" give "15C6Q4a". If Get_PictureName returns an
    ''' empty string for it, no viewer appears and nothing is written.
    ''' </summary>
    Private Sub oleQ04Cat06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleQ04Cat06.DoubleClick

        ' Category 06 Question 04 
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleQ04Cat06.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C6Q4a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C6Q4b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 06 Question 04"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C6Q5 tag, subject 2 and part "b" give "2C6Q5b".
    ''' </summary>
    Private Sub oleQ05Cat06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleQ05Cat06.DoubleClick

        ' Category 06 Question 05 
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleQ05Cat06.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C6Q5a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C6Q5b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            ' PicTitle is set before PicPath. The order between these two lines does not matter
            ' here, but both must come before the ViewPicture is created.
            clsTeam.PicTitle = "Catagory 06 Question 05"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

#End Region

#Region " Category 01 "

    ''' <summary>
    ''' The answer handlers use A instead of Q in the tag, and their titles say Answer. For example,
    ''' subject 3 with part "a" on this box gives "3C1A1a".
    ''' </summary>
    Private Sub oleA01Cat01_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA01Cat01.DoubleClick

        ' Category 01 Answers 01
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA01Cat01.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C1A1a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C1A1b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 01 Answer 01"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C1A2 tag, subject 5 and part "b" give "5C1A2b". Only the category digit, the slot
    ''' digit and the part letter vary between answer codes.
    ''' </summary>
    Private Sub oleA02Cat01_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA02Cat01.DoubleClick

        ' Category 01 Answers 02
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA02Cat01.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C1A2a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C1A2b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 01 Answer 02"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C1A3 tag, subject 20 and part "a" give "20C1A3a".
    ''' </summary>
    Private Sub oleA03Cat01_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA03Cat01.DoubleClick

        ' Category 01 Answers 03
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA03Cat01.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C1A3a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C1A3b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        ' A path of Nothing and a path of "" both fail this test, because the string comparison
        ' treats Nothing as empty.
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 01 Answer 03"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C1A4 tag, subject 8 gives "8C1A4a" or "8C1A4b", depending on whether strPartSelect
    ''' equals "a".
    ''' </summary>
    Private Sub oleA04Cat01_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA04Cat01.DoubleClick

        ' Category 01 Answers 04
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA04Cat01.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C1A4a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C1A4b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 01 Answer 04"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C1A5 tag, subject 1 and part "b" give "1C1A5b".
    ''' </summary>
    Private Sub oleA05Cat01_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA05Cat01.DoubleClick

        ' Category 01 Answers 05
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA05Cat01.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C1A5a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C1A5b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 01 Answer 05"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

#End Region

#Region " Category 02 "

    ''' <summary>
    ''' The Category 02 answers start here with tag C2A1. Subject 6 with part "a" gives "6C2A1a".
    ''' </summary>
    Private Sub oleA01Cat02_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA01Cat02.DoubleClick

        ' Category 02 Answers 01
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA01Cat02.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C2A1a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C2A1b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 02 Answer 01"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C2A2 tag, subject 13 and part "b" give "13C2A2b".
    ''' </summary>
    Private Sub oleA02Cat02_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA02Cat02.DoubleClick

        ' Category 02 Answers 02
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA02Cat02.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C2A2a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C2A2b"
        End If

        ' The lookup result is used directly as PicPath, with no change, so whatever form
        ' Get_PictureName returns is what the viewer's path field holds.
        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 02 Answer 02"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C2A3 tag, subject 40 and part "a" give "40C2A3a".
    ''' </summary>
    Private Sub oleA03Cat02_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA03Cat02.DoubleClick

        ' Category 02 Answers 03
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA03Cat02.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C2A3a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C2A3b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 02 Answer 03"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C2A4 tag, subject 2 and part "b" give "2C2A4b".
    ''' </summary>
    Private Sub oleA04Cat02_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA04Cat02.DoubleClick

        ' Category 02 Answers 04
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA04Cat02.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C2A4a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C2A4b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 02 Answer 04"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C2A5 tag, subject 11 and part "a" give "11C2A5a".
    ''' </summary>
    Private Sub oleA05Cat02_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA05Cat02.DoubleClick

        ' Category 02 Answers 05
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA05Cat02.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C2A5a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C2A5b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 02 Answer 05"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

#End Region

#Region " Category 03 "

    ''' <summary>
    ''' The Category 03 answers start here with tag C3A1. Subject 5 with part "a" gives "5C3A1a".
    ''' </summary>
    Private Sub oleA01Cat03_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA01Cat03.DoubleClick

        ' Category 03 Answers 01
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA01Cat03.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C3A1a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C3A1b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 03 Answer 01"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C3A2 tag, subject 18 and part "b" give "18C3A2b".
    ''' </summary>
    Private Sub oleA02Cat03_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA02Cat03.DoubleClick

        ' Category 03 Answers 02
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA02Cat03.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C3A2a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C3A2b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 03 Answer 02"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C3A3 tag, subject 3 and part "a" give "3C3A3a".
    ''' </summary>
    Private Sub oleA03Cat03_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA03Cat03.DoubleClick

        ' Category 03 Answers 03
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA03Cat03.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C3A3a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C3A3b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 03 Answer 03"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C3A4 tag, subject 25 and part "b" give "25C3A4b".
    ''' </summary>
    Private Sub oleA04Cat03_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA04Cat03.DoubleClick

        ' Category 03 Answers 04
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA04Cat03.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C3A4a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C3A4b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 03 Answer 04"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C3A5 tag, subject 10 and part "a" give "10C3A5a".
    ''' </summary>
    Private Sub oleA05Cat03_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA05Cat03.DoubleClick

        ' Category 03 Answers 05
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA05Cat03.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C3A5a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C3A5b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 03 Answer 05"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

#End Region

#Region " Category 04 "

    ''' <summary>
    ''' The Category 04 answers start here with tag C4A1. Subject 4 with part "b" gives "4C4A1b".
    ''' </summary>
    Private Sub oleA01Cat04_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA01Cat04.DoubleClick

        ' Category 04 Answers 01
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA01Cat04.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C4A1a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C4A1b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 04 Answer 01"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C4A2 tag, subject 16 and part "a" give "16C4A2a".
    ''' </summary>
    Private Sub oleA02Cat04_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA02Cat04.DoubleClick

        ' Category 04 Answers 02
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA02Cat04.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C4A2a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C4A2b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 04 Answer 02"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C4A3 tag, subject 6 and part "b" give "6C4A3b".
    ''' </summary>
    Private Sub oleA03Cat04_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA03Cat04.DoubleClick

        ' Category 04 Answers 03
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA03Cat04.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C4A3a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C4A3b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 04 Answer 03"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C4A4 tag, subject 21 and part "a" give "21C4A4a".
    ''' </summary>
    Private Sub oleA04Cat04_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA04Cat04.DoubleClick

        ' Category 04 Answers 04
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA04Cat04.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C4A4a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C4A4b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 04 Answer 04"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C4A5 tag, subject 9 and part "b" give "9C4A5b".
    ''' </summary>
    Private Sub oleA05Cat04_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA05Cat04.DoubleClick

        ' Category 04 Answers 05
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA05Cat04.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C4A5a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C4A5b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 04 Answer 05"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

#End Region

#Region " Category 05 "

    ''' <summary>
    ''' The Category 05 answers start here with tag C5A1. Subject 12 with part "a" gives "12C5A1a".
    ''' That differs from the question code for the same slot, "12C5Q1a", only in the A.
    ''' </summary>
    Private Sub oleA01Cat05_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA01Cat05.DoubleClick

        ' Category 05 Answers 01
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA01Cat05.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C5A1a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C5A1b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 05 Answer 01"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C5A2 tag, subject 7 and part "b" give "7C5A2b".
    ''' </summary>
    Private Sub oleA02Cat05_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA02Cat05.DoubleClick

        ' Category 05 Answers 02
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA02Cat05.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C5A2a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C5A2b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 05 Answer 02"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C5A3 tag, subject 14 and part "a" give "14C5A3a".
    ''' </summary>
    Private Sub oleA03Cat05_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA03Cat05.DoubleClick

        ' Category 05 Answers 03
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA03Cat05.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C5A3a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C5A3b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 05 Answer 03"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C5A4 tag, subject 2 and part "b" give "2C5A4b".
    ''' </summary>
    Private Sub oleA04Cat05_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA04Cat05.DoubleClick

        ' Category 05 Answers 04
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA04Cat05.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C5A4a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C5A4b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 05 Answer 04"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C5A5 tag, subject 33 and part "a" give "33C5A5a".
    ''' </summary>
    Private Sub oleA05Cat05_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA05Cat05.DoubleClick

        ' Category 05 Answers 05
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA05Cat05.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C5A5a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C5A5b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 05 Answer 05"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

#End Region

#Region " Category 06 "

    ''' <summary>
    ''' The Category 06 answers start here with tag C6A1. Subject 5 with part "b" gives "5C6A1b".
    ''' </summary>
    Private Sub oleA01Cat06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA01Cat06.DoubleClick

        ' Category 06 Answers 01
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA01Cat06.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C6A1a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C6A1b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 06 Answer 01"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C6A2 tag, subject 19 and part "a" give "19C6A2a".
    ''' </summary>
    Private Sub oleA02Cat06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA02Cat06.DoubleClick

        ' Category 06 Answers 02
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA02Cat06.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C6A2a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C6A2b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 06 Answer 02"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C6A3 tag, subject 8 and part "b" give "8C6A3b".
    ''' </summary>
    Private Sub oleA03Cat06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA03Cat06.DoubleClick

        ' Category 06 Answers 03
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA03Cat06.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C6A3a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C6A3b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 06 Answer 03"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

    ''' <summary>
    ''' With the C6A4 tag, subject 27 and part "a" give "27C6A4a". A non-empty lookup result sets
    ''' clsTeam and opens a new viewer in the same way as every handler above.
    ''' </summary>
    Private Sub oleA04Cat06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles oleA04Cat06.DoubleClick

        ' Category 06 Answers 04
        Dim ViewTeamPic As New ViewPicture()
        If Me.oleA04Cat06.Image Is Nothing Then
            Exit Sub
        End If

        Dim strPictureCode As String
        If strPartSelect = "a" Then
            strPictureCode = lngSubjectID.ToString() & "C6A4a"
        Else
            strPictureCode = lngSubjectID.ToString() & "C6A4b"
        End If

        Dim strPicturePath As String = Get_PictureName(strPictureCode)
        If strPicturePath <> Nothing Then
            clsTeam.PicTitle = "Catagory 06 Answer 04"
            clsTeam.PicPath = strPicturePath
            ViewTeamPic = New ViewPicture()

            ViewTeamPic.Show()
        End If

    End Sub

#End Region

End Class
