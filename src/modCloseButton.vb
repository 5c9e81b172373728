Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Module modCloseButton
	
	Public Declare Auto Function GetSystemMenu Lib "user32" (ByVal hwnd As IntPtr, ByVal bRevert As Integer) As IntPtr
	Public Declare Auto Function GetMenuItemCount Lib "user32" (ByVal hMenu As IntPtr) As Integer
	
	Public Declare Auto Function RemoveMenu Lib "user32" (ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer
	
	Public Const MF_BYPOSITION As Integer = &H400 '  Takes a menu item's position rather than its command ID.
	
	Public Const MF_DISABLED As Integer = &H2 '  Makes the menu item or popup menu item inactive but does not change its current appearance. When MF_GRAYED is set, it overrides the MF_DISABLED flag.
	
	
	Public Declare Auto Function DrawMenuBar Lib "user32" (ByVal hwnd As IntPtr) As Integer
	
    Public Sub DisableX(ByVal frm As Form)
        Dim hSysMenu As IntPtr
        Dim nPos As Integer

        'Call GetSystemMenu()
        Try
            hSysMenu = GetSystemMenu(frm.Handle, 0)
        Catch ex As Exception When TypeOf ex Is EntryPointNotFoundException OrElse TypeOf ex Is DllNotFoundException
            'No user32 here, so the form drops its own close box
            frm.ControlBox = False
            Exit Sub
        End Try

        'If GetSystemMenu() was successful, Proceed
        If Not hSysMenu.Equals(IntPtr.Zero) Then
            nPos = GetMenuItemCount(hSysMenu)

            If Not nPos <= 0 Then
                ' Removes the last two items, which are the separator and Close in the standard
                ' system menu. Removing the last item first keeps position nPos - 2 valid.
                RemoveMenu(hSysMenu, nPos - 1, MF_BYPOSITION Or MF_DISABLED)
                RemoveMenu(hSysMenu, nPos - 2, MF_BYPOSITION Or MF_DISABLED)
                ' The title bar is redrawn so the X button shows the change.
                DrawMenuBar(frm.Handle)
            End If
        End If
    End Sub
End Module
