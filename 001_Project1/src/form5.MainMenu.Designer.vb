Partial Class form5
    Inherits System.Windows.Forms.Form

    Public WithEvents BajoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents NivelDeEnergiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents sep2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuOp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
End Class
