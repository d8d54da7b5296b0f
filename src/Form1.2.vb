Imports AxWMPLib


Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    Friend WithEvents YazılımİndirToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents İstanbulToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents İzmirSaatKulesiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents İzmirGümrükToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents İzmirİskeleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents İzmirKarşıyakaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents İzmirBostanlıToolStripMenuItem As ToolStripMenuItem
End Class
