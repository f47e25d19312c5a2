<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ltfScanControl
    Inherits System.Windows.Forms.UserControl

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents panelMain2 As System.Windows.Forms.Panel
    Friend WithEvents panelTop2 As System.Windows.Forms.Panel
    Friend WithEvents SplitterRight As System.Windows.Forms.Splitter
    Friend WithEvents panelRight As System.Windows.Forms.Panel
    Friend WithEvents SplitterLeft As System.Windows.Forms.Splitter
    Friend WithEvents panelLeft As System.Windows.Forms.Panel
    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents picScan As System.Windows.Forms.PictureBox
    Friend WithEvents panelPicFooter As System.Windows.Forms.Panel
    Friend WithEvents lsvScannedPage As System.Windows.Forms.ListView
    Friend WithEvents ImageListPage As System.Windows.Forms.ImageList
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnSavePage As System.Windows.Forms.Button
    Friend WithEvents btnLeftRotate As System.Windows.Forms.Button
    Friend WithEvents btnRightRotate As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnFirstPage As System.Windows.Forms.Button
    Friend WithEvents btnLastPage As System.Windows.Forms.Button
    Friend WithEvents tsScan As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSave As System.Windows.Forms.ToolStripButton
End Class
