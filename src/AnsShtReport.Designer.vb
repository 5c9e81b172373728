Partial Class AnsShtReport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents objAnsSheet As CrystalDecisions.Windows.Forms.CrystalReportViewer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AnsShtReport))
        Me.objAnsSheet = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'objAnsSheet
        '
        Me.objAnsSheet.ActiveViewIndex = -1
        Me.objAnsSheet.DisplayGroupTree = False
        Me.objAnsSheet.Location = New System.Drawing.Point(0, 0)
        Me.objAnsSheet.Name = "objAnsSheet"
        Me.objAnsSheet.ReportSource = Nothing
        Me.objAnsSheet.Size = New System.Drawing.Size(1024, 768)
        Me.objAnsSheet.TabIndex = 0
        '
        'AnsShtReport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.objAnsSheet)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AnsShtReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AnsShtReport"
        Me.ResumeLayout(False)

    End Sub

End Class
