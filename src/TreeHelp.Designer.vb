Partial Class TreeHelp
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Friend WithEvents ctlTreeView As System.Windows.Forms.TreeView
    Friend WithEvents ctlRichText As System.Windows.Forms.RichTextBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ctlTreeView = New System.Windows.Forms.TreeView
        Me.ctlRichText = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'ctlTreeView
        '
        Me.ctlTreeView.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctlTreeView.ImageIndex = -1
        Me.ctlTreeView.Location = New System.Drawing.Point(8, 8)
        Me.ctlTreeView.Name = "ctlTreeView"
        Me.ctlTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("About", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Jeopardy Tutorial")}), New System.Windows.Forms.TreeNode("Data", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Add Questions"), New System.Windows.Forms.TreeNode("Add Pictures"), New System.Windows.Forms.TreeNode("Catagories"), New System.Windows.Forms.TreeNode("Session")}), New System.Windows.Forms.TreeNode("Facilitate", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Groups"), New System.Windows.Forms.TreeNode("Worksheet")}), New System.Windows.Forms.TreeNode("Run Program", New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("JeopardyTut"), New System.Windows.Forms.TreeNode("DoubleJeop"), New System.Windows.Forms.TreeNode("FinalJeop"), New System.Windows.Forms.TreeNode("Score")})})
        Me.ctlTreeView.SelectedImageIndex = -1
        Me.ctlTreeView.Size = New System.Drawing.Size(192, 312)
        Me.ctlTreeView.TabIndex = 0
        '
        'ctlRichText
        '
        Me.ctlRichText.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctlRichText.Location = New System.Drawing.Point(216, 8)
        Me.ctlRichText.Name = "ctlRichText"
        Me.ctlRichText.Size = New System.Drawing.Size(640, 688)
        Me.ctlRichText.TabIndex = 1
        Me.ctlRichText.Text = ""
        '
        'TreeHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(872, 710)
        Me.Controls.Add(ctlRichText)
        Me.Controls.Add(ctlTreeView)
        Me.Name = "TreeHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TreeHelp"
        Me.ResumeLayout(False)

    End Sub
End Class
