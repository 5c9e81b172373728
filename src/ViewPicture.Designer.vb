Partial Class ViewPicture
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Friend WithEvents olePicture As System.Windows.Forms.PictureBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.olePicture = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'olePicture
        '
        Me.olePicture.Location = New System.Drawing.Point(0, 0)
        Me.olePicture.Name = "olePicture"
        Me.olePicture.Size = New System.Drawing.Size(448, 416)
        ' Normal, not AutoSize: Mono does not paint a picture box that AutoSize has resized.
        Me.olePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
        Me.olePicture.TabIndex = 0
        Me.olePicture.TabStop = False
        '
        'ViewPicture
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(442, 416)
        Me.Controls.Add(olePicture)
        Me.Name = "ViewPicture"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ViewPicture"
        Me.ResumeLayout(False)

    End Sub
End Class
