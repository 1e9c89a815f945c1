Partial Class form5
    Inherits System.Windows.Forms.Form

    Public WithEvents DinámicoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents SociableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NuloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmocionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TranquilidadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArmoniaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnfadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IrritabilidadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfectoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstintosMaternalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntuicionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacultadesSiquicasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaludToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FatigaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalidadDeSueñoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TranquiloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntranquiloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AntojoDeAlimentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CambiosFisicosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SexualidadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasivaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÉroticaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SensualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExigenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgresivaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NulaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CariñosaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProtectoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LujuriosaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiarioDeSueñosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
