' Displays one picture, taking the window title and the image file from clsTeam.PicTitle and
' clsTeam.PicPath once, on load.
Option Strict Off
Option Explicit On
Public Class ViewPicture

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub ViewPicture_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = clsTeam.PicTitle
        olePicture.Image = System.Drawing.Image.FromFile(clsTeam.PicPath)
        Me.Refresh()

    End Sub
End Class
