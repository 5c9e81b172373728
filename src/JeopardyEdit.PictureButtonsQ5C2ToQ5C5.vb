' Handles clicks on the cmdPic buttons from cmdPicQ5C2 through cmdPicQ5C5 of the JeopardyEdit
' class, and every handler runs the same steps. A handler first checks whether its paired ole
' control, named with the same letters and numbers, already holds an image, and from that picks
' both a side flag and a Left or Right icon path via Icon_Path. It then builds a record key from
' lngSubjectID, the C and Q or A segments and an a or b suffix chosen by strPartSelect, and passes
' the key, a Q-or-A flag and the side flag to Load_Picture. Only a True result from Load_Picture
' makes the handler replace the button's own image with the chosen icon file, and any run-time
' error ends the handler without a message. Option Strict Off lets implicit narrowing conversions
' and late binding compile throughout this file.
Option Strict Off
Option Explicit On

Imports ADODB
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class JeopardyEdit
	
	''' <summary>
	''' Works on oleQ05Cat02 and the key segment C2Q5, and passes True as the second argument of
	''' Load_Picture, as every Q handler in this class does.
	''' </summary>
	Private Sub cmdPicQ5C2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ5C2.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		' One As clause types both names in Visual Basic .NET, so blnIsLeftImage and blnSuccess
		' are both Boolean and start as False.
		Dim blnIsLeftImage, blnSuccess As Boolean
		' Both names are String; strPic stays Nothing until one of the two branches below assigns
		' it.
		Dim strIDField, strPic As String
		' This test runs before Load_Picture, so the icon and the flag reflect whether oleQ05Cat02
		' was empty at the moment of the click, not after loading.
		If oleQ05Cat02.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		' Any value of strPartSelect other than "a", including Nothing or an empty string, selects
		' the b key.
		If strPartSelect = "a" Then
			' Example: with lngSubjectID equal to 12 this gives 12C2Q5a; the C digit comes before
			' the Q segment, the reverse of the order in the control name.
			strIDField = lngSubjectID.ToString & "C2Q5a"
		Else
			strIDField = lngSubjectID.ToString & "C2Q5b"
		End If
		' The rest of the handler depends only on this Boolean; a False return leaves the button
		' image as it was.
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			' Because the image is cleared first, an error raised by FromFile on the next line
			' leaves the button with no image when the handler exits.
			cmdPicQ5C2.Image = Nothing
			cmdPicQ5C2.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		' Exit Sub here keeps the normal path from falling through into ErrorHandler below.
		Exit Sub
		
ErrorHandler: 
		' Resume clears the error state and jumps to ErrorHandlerExit, so an error from Icon_Path,
		' Load_Picture or FromFile is never reported to the caller or the user.
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Same steps as cmdPicQ5C2_Click, but reads oleA05Cat02, builds a key with the A5 segment and
	''' passes False to Load_Picture.
	''' </summary>
	Private Sub cmdPicA5C2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA5C2.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA05Cat02.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 7 with strPartSelect "a" gives 7C2A5a; with any other part value it
			' gives 7C2A5b.
			strIDField = lngSubjectID.ToString & "C2A5a"
		Else
			strIDField = lngSubjectID.ToString & "C2A5b"
		End If
		' Every A handler in this class passes False and every Q handler passes True as the second
		' argument; a new cell must keep that pairing to match its key segment.
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA5C2.Image = Nothing
			cmdPicA5C2.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Opens the C3 run; from here to the end each C group has ten handlers, Q and A alternating
	''' for numbers 1 to 5.
	''' </summary>
	Private Sub cmdPicQ1C3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ1C3.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		' An empty oleQ01Cat03 gives blnIsLeftImage True with the Left icon, otherwise False with
		' the Right icon; the flag and the icon are always set together.
		If oleQ01Cat03.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: lngSubjectID 305 yields 305C3Q1a.
			strIDField = lngSubjectID.ToString & "C3Q1a"
		Else
			strIDField = lngSubjectID.ToString & "C3Q1b"
		End If
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		' The icon file is opened only after Load_Picture succeeds, so a failed load never touches
		' the button.
		If blnSuccess Then
			cmdPicQ1C3.Image = Nothing
			cmdPicQ1C3.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Paired with oleA01Cat03; the key and the Load_Picture flag follow the A pattern of
	''' cmdPicA5C2_Click.
	''' </summary>
	Private Sub cmdPicA1C3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA1C3.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		' The side flag is read from oleA01Cat03, not from the button's own image, so the two
		' controls must stay paired by name.
		If oleA01Cat03.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Long.ToString adds no padding, so a zero subject gives 0C3A1a and subject 45 gives
			' 45C3A1a.
			strIDField = lngSubjectID.ToString & "C3A1a"
		Else
			strIDField = lngSubjectID.ToString & "C3A1b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA1C3.Image = Nothing
			' Image.FromFile keeps the icon file locked until the returned image is disposed.
			cmdPicA1C3.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ02Cat03 and builds the C3Q2 key.
	''' </summary>
	Private Sub cmdPicQ2C3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ2C3.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		' Only the presence of an image in oleQ02Cat03 is tested; which picture it holds plays no
		' part.
		If oleQ02Cat03.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			strIDField = lngSubjectID.ToString & "C3Q2a"
		Else
			strIDField = lngSubjectID.ToString & "C3Q2b"
		End If
		' The handler reads nothing back from Load_Picture except this Boolean; all record work is
		' left to that method.
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ2C3.Image = Nothing
			' Icon_Path was called before Load_Picture, so the path used here was fixed before any
			' loading took place.
			cmdPicQ2C3.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA02Cat03 and builds the C3A2 key, with False for Load_Picture.
	''' </summary>
	Private Sub cmdPicA2C3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA2C3.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA02Cat03.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			strIDField = lngSubjectID.ToString & "C3A2a"
		Else
			' Example: subject 20 with a part value other than "a" gives 20C3A2b.
			strIDField = lngSubjectID.ToString & "C3A2b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		' When blnSuccess is False, control passes straight to ErrorHandlerExit and the button
		' keeps its previous image.
		If blnSuccess Then
			cmdPicA2C3.Image = Nothing
			cmdPicA2C3.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ03Cat03; key segment C3Q3.
	''' </summary>
	Private Sub cmdPicQ3C3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ3C3.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ03Cat03.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Only the last character differs between the two branches, so the a and b keys for
			' one cell share a prefix such as 9C3Q3.
			strIDField = lngSubjectID.ToString & "C3Q3a"
		Else
			strIDField = lngSubjectID.ToString & "C3Q3b"
		End If
		' If Load_Picture raises an error back to this handler, the jump to ErrorHandler skips the
		' image update entirely.
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ3C3.Image = Nothing
			cmdPicQ3C3.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA03Cat03; key segment C3A3, with False as the second argument of Load_Picture.
	''' </summary>
	Private Sub cmdPicA3C3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA3C3.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA03Cat03.Image Is Nothing Then
			blnIsLeftImage = True
			' Icon_Path receives only the literal "Left" or "Right" from the handlers in this
			' class.
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 51 with part a gives 51C3A3a.
			strIDField = lngSubjectID.ToString & "C3A3a"
		Else
			strIDField = lngSubjectID.ToString & "C3A3b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA3C3.Image = Nothing
			cmdPicA3C3.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ04Cat03; key segment C3Q4.
	''' </summary>
	Private Sub cmdPicQ4C3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ4C3.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ04Cat03.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: lngSubjectID 1001 with part a gives 1001C3Q4a.
			strIDField = lngSubjectID.ToString & "C3Q4a"
		Else
			strIDField = lngSubjectID.ToString & "C3Q4b"
		End If
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			' Setting Image to Nothing drops the button's reference to the previous icon before
			' the new one is assigned.
			cmdPicQ4C3.Image = Nothing
			cmdPicQ4C3.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA04Cat03; key segment C3A4, with False for Load_Picture.
	''' </summary>
	Private Sub cmdPicA4C3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA4C3.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA04Cat03.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 3 with part a gives 3C3A4a.
			strIDField = lngSubjectID.ToString & "C3A4a"
		Else
			strIDField = lngSubjectID.ToString & "C3A4b"
		End If
		' blnIsLeftImage was computed from oleA04Cat03 before this call and is not recomputed
		' afterwards.
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA4C3.Image = Nothing
			cmdPicA4C3.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ05Cat03; key segment C3Q5.
	''' </summary>
	Private Sub cmdPicQ5C3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ5C3.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ05Cat03.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		' strPartSelect is read on each click, so changing it between clicks switches the same
		' button between its a and b keys.
		If strPartSelect = "a" Then
			strIDField = lngSubjectID.ToString & "C3Q5a"
		Else
			' Example: subject 14 with part b gives 14C3Q5b.
			strIDField = lngSubjectID.ToString & "C3Q5b"
		End If
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ5C3.Image = Nothing
			cmdPicQ5C3.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Closes the C3 run: reads oleA05Cat03, key segment C3A5, False for Load_Picture.
	''' </summary>
	Private Sub cmdPicA5C3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA5C3.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA05Cat03.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 64 with part a gives 64C3A5a.
			strIDField = lngSubjectID.ToString & "C3A5a"
		Else
			strIDField = lngSubjectID.ToString & "C3A5b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA5C3.Image = Nothing
			' The icon chosen earlier is applied only here, after a successful load.
			cmdPicA5C3.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Opens the C4 run with oleQ01Cat04 and key segment C4Q1.
	''' </summary>
	Private Sub cmdPicQ1C4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ1C4.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ01Cat04.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 88 with part a gives 88C4Q1a.
			strIDField = lngSubjectID.ToString & "C4Q1a"
		Else
			strIDField = lngSubjectID.ToString & "C4Q1b"
		End If
		' True marks this as a Q cell, matching the Q in the key built above.
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ1C4.Image = Nothing
			cmdPicQ1C4.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA01Cat04; key segment C4A1.
	''' </summary>
	Private Sub cmdPicA1C4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA1C4.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA01Cat04.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			strIDField = lngSubjectID.ToString & "C4A1a"
		Else
			' Example: subject 15 with part b gives 15C4A1b.
			strIDField = lngSubjectID.ToString & "C4A1b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		' Nothing on the button changes unless this test passes.
		If blnSuccess Then
			cmdPicA1C4.Image = Nothing
			cmdPicA1C4.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ02Cat04; key segment C4Q2.
	''' </summary>
	Private Sub cmdPicQ2C4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ2C4.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ02Cat04.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' A negative subject keeps its sign in the key, so -5 with part a gives -5C4Q2a.
			strIDField = lngSubjectID.ToString & "C4Q2a"
		Else
			strIDField = lngSubjectID.ToString & "C4Q2b"
		End If
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ2C4.Image = Nothing
			' An unreadable icon path makes FromFile raise an error, which ends the handler
			' through ErrorHandler.
			cmdPicQ2C4.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA02Cat04; key segment C4A2, with False for Load_Picture.
	''' </summary>
	Private Sub cmdPicA2C4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA2C4.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA02Cat04.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 27 with part a gives 27C4A2a.
			strIDField = lngSubjectID.ToString & "C4A2a"
		Else
			strIDField = lngSubjectID.ToString & "C4A2b"
		End If
		' The third argument carries the empty-or-filled state of oleA02Cat04 captured before this
		' call.
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA2C4.Image = Nothing
			cmdPicA2C4.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ03Cat04; key segment C4Q3.
	''' </summary>
	Private Sub cmdPicQ3C4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ3C4.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		' When oleQ03Cat04 already shows an image, the Right icon and a False flag are chosen.
		If oleQ03Cat04.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 6 with part a gives 6C4Q3a.
			strIDField = lngSubjectID.ToString & "C4Q3a"
		Else
			strIDField = lngSubjectID.ToString & "C4Q3b"
		End If
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ3C4.Image = Nothing
			cmdPicQ3C4.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA03Cat04; key segment C4A3.
	''' </summary>
	Private Sub cmdPicA3C4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA3C4.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA03Cat04.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			strIDField = lngSubjectID.ToString & "C4A3a"
		Else
			' Example: subject 41 with part b gives 41C4A3b.
			strIDField = lngSubjectID.ToString & "C4A3b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA3C4.Image = Nothing
			' The new icon replaces whatever the button showed, whether it was the Left or the
			' Right one.
			cmdPicA3C4.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ04Cat04; key segment C4Q4.
	''' </summary>
	Private Sub cmdPicQ4C4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ4C4.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ04Cat04.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 300 with part a gives 300C4Q4a.
			strIDField = lngSubjectID.ToString & "C4Q4a"
		Else
			strIDField = lngSubjectID.ToString & "C4Q4b"
		End If
		' blnSuccess keeps its initial False if an error stops this call, and the handler leaves
		' through ErrorHandler.
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ4C4.Image = Nothing
			cmdPicQ4C4.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA04Cat04; key segment C4A4, with False for Load_Picture.
	''' </summary>
	Private Sub cmdPicA4C4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA4C4.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA04Cat04.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 2 with part a gives 2C4A4a.
			strIDField = lngSubjectID.ToString & "C4A4a"
		Else
			strIDField = lngSubjectID.ToString & "C4A4b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA4C4.Image = Nothing
			' The button ends up with one of only two icon files, whichever Icon_Path returned for
			' the side chosen above.
			cmdPicA4C4.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ05Cat04; key segment C4Q5.
	''' </summary>
	Private Sub cmdPicQ5C4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ5C4.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ05Cat04.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 99 with part a gives 99C4Q5a.
			strIDField = lngSubjectID.ToString & "C4Q5a"
		Else
			strIDField = lngSubjectID.ToString & "C4Q5b"
		End If
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		' Success is judged only by Load_Picture's return, not by whether oleQ05Cat04 now holds an
		' image.
		If blnSuccess Then
			cmdPicQ5C4.Image = Nothing
			cmdPicQ5C4.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Closes the C4 run: reads oleA05Cat04, key segment C4A5.
	''' </summary>
	Private Sub cmdPicA5C4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA5C4.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA05Cat04.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			strIDField = lngSubjectID.ToString & "C4A5a"
		Else
			' Example: subject 10 with part b gives 10C4A5b.
			strIDField = lngSubjectID.ToString & "C4A5b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA5C4.Image = Nothing
			cmdPicA5C4.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Opens the C5 run with oleQ01Cat05 and key segment C5Q1.
	''' </summary>
	Private Sub cmdPicQ1C5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ1C5.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ01Cat05.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 33 with part a gives 33C5Q1a.
			strIDField = lngSubjectID.ToString & "C5Q1a"
		Else
			strIDField = lngSubjectID.ToString & "C5Q1b"
		End If
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ1C5.Image = Nothing
			' Clearing and reassigning happen back to back, so the button is without an image only
			' if FromFile fails.
			cmdPicQ1C5.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA01Cat05; key segment C5A1, with False for Load_Picture.
	''' </summary>
	Private Sub cmdPicA1C5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA1C5.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA01Cat05.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 71 with part a gives 71C5A1a.
			strIDField = lngSubjectID.ToString & "C5A1a"
		Else
			strIDField = lngSubjectID.ToString & "C5A1b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA1C5.Image = Nothing
			cmdPicA1C5.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ02Cat05; key segment C5Q2.
	''' </summary>
	Private Sub cmdPicQ2C5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ2C5.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ02Cat05.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 18 with part a gives 18C5Q2a.
			strIDField = lngSubjectID.ToString & "C5Q2a"
		Else
			strIDField = lngSubjectID.ToString & "C5Q2b"
		End If
		' A repeated click calls Load_Picture again with the same key and a side flag taken from
		' the current state of oleQ02Cat05.
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ2C5.Image = Nothing
			cmdPicQ2C5.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA02Cat05; key segment C5A2.
	''' </summary>
	Private Sub cmdPicA2C5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA2C5.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA02Cat05.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			strIDField = lngSubjectID.ToString & "C5A2a"
		Else
			' Example: subject 18 with part b gives 18C5A2b, the b key of the cell paired with
			' cmdPicQ2C5.
			strIDField = lngSubjectID.ToString & "C5A2b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA2C5.Image = Nothing
			cmdPicA2C5.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ03Cat05; key segment C5Q3.
	''' </summary>
	Private Sub cmdPicQ3C5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ3C5.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ03Cat05.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 4 with part a gives 4C5Q3a.
			strIDField = lngSubjectID.ToString & "C5Q3a"
		Else
			strIDField = lngSubjectID.ToString & "C5Q3b"
		End If
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ3C5.Image = Nothing
			' strPic is never checked for Nothing or existence; FromFile itself raises the error
			' that ends the handler.
			cmdPicQ3C5.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA03Cat05; key segment C5A3, with False for Load_Picture.
	''' </summary>
	Private Sub cmdPicA3C5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA3C5.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA03Cat05.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 120 with part a gives 120C5A3a.
			strIDField = lngSubjectID.ToString & "C5A3a"
		Else
			strIDField = lngSubjectID.ToString & "C5A3b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA3C5.Image = Nothing
			cmdPicA3C5.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleQ04Cat05; key segment C5Q4.
	''' </summary>
	Private Sub cmdPicQ4C5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ4C5.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ04Cat05.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 57 with part a gives 57C5Q4a.
			strIDField = lngSubjectID.ToString & "C5Q4a"
		Else
			strIDField = lngSubjectID.ToString & "C5Q4b"
		End If
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ4C5.Image = Nothing
			cmdPicQ4C5.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Reads oleA04Cat05; key segment C5A4.
	''' </summary>
	Private Sub cmdPicA4C5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicA4C5.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleA04Cat05.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 57 with part a gives 57C5A4a, sharing its subject and number with
			' the cmdPicQ4C5 key.
			strIDField = lngSubjectID.ToString & "C5A4a"
		Else
			strIDField = lngSubjectID.ToString & "C5A4b"
		End If
		blnSuccess = Load_Picture(strIDField, False, blnIsLeftImage)
		If blnSuccess Then
			cmdPicA4C5.Image = Nothing
			cmdPicA4C5.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		Resume ErrorHandlerExit
		
	End Sub
	
	''' <summary>
	''' Last handler in the class: reads oleQ05Cat05 and builds the C5Q5 key.
	''' </summary>
	Private Sub cmdPicQ5C5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPicQ5C5.Click
		'UPGRADE_WARNING: On Error GoTo flag cannot be ignored. Please see more at ms-help://MS.VSCC.2003/commoner/redir/redirect.htm?keyword="6BA9B8D2-2A32-4B6E-8D36-44949974A5B4"'
		On Error GoTo ErrorHandler
		Dim blnIsLeftImage, blnSuccess As Boolean
		Dim strIDField, strPic As String
		If oleQ05Cat05.Image Is Nothing Then
			blnIsLeftImage = True
			strPic = Icon_Path("Left")
		Else
			blnIsLeftImage = False
			strPic = Icon_Path("Right")
		End If
		If strPartSelect = "a" Then
			' Example: subject 200 with part a gives 200C5Q5a.
			strIDField = lngSubjectID.ToString & "C5Q5a"
		Else
			strIDField = lngSubjectID.ToString & "C5Q5b"
		End If
		blnSuccess = Load_Picture(strIDField, True, blnIsLeftImage)
		If blnSuccess Then
			cmdPicQ5C5.Image = Nothing
			' FromFile runs only on success, as in every other handler in this class.
			cmdPicQ5C5.Image = System.Drawing.Bitmap.FromFile(strPic)
		End If
ErrorHandlerExit: 
		Exit Sub
		
ErrorHandler: 
		' The error is discarded here; a caller watching this click sees no difference between a
		' failed and a skipped load.
		Resume ErrorHandlerExit
		
	End Sub
End Class
