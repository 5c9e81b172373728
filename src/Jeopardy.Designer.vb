Partial Class Jeopardy
    Friend WithEvents cmdCat6Val4 As System.Windows.Forms.Button
    Friend WithEvents cmdCat6Val3 As System.Windows.Forms.Button
    Friend WithEvents cmdCat6Val2 As System.Windows.Forms.Button
    Friend WithEvents cmdCat6Val1 As System.Windows.Forms.Button
    Friend WithEvents lblTeam01 As System.Windows.Forms.Button
    Friend WithEvents lblTeam02 As System.Windows.Forms.Button
    Friend WithEvents lblTeam03 As System.Windows.Forms.Button
    Friend WithEvents lblTeam04 As System.Windows.Forms.Button
End Class
