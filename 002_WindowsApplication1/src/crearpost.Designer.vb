Partial Public Class crearpost
    Inherits System.Windows.Forms.Form

    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tamaño As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MiniaturaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PequeñoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrandeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiganteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents color As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RojoOscuroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RojoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NaranjaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarronToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmarilloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OlivaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CyanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AzulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AzulOscuroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndigoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VioletaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NegroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents letra As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ArialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CourierNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeorgiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimesNewRomanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerdanaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrebuchetMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LucidaSansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComicSansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
