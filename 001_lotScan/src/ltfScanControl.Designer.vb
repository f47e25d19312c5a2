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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.panelTop = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsScan = New System.Windows.Forms.ToolStripButton()
        Me.tsSave = New System.Windows.Forms.ToolStripButton()
        Me.panelMain = New System.Windows.Forms.Panel()
        Me.panelMain2 = New System.Windows.Forms.Panel()
        Me.picScan = New System.Windows.Forms.PictureBox()
        Me.panelPicFooter = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnFirstPage = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnLastPage = New System.Windows.Forms.Button()
        Me.btnLeftRotate = New System.Windows.Forms.Button()
        Me.btnRightRotate = New System.Windows.Forms.Button()
        Me.btnSavePage = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.SplitterRight = New System.Windows.Forms.Splitter()
        Me.panelRight = New System.Windows.Forms.Panel()
        Me.panelTop2 = New System.Windows.Forms.Panel()
        Me.SplitterLeft = New System.Windows.Forms.Splitter()
        Me.panelLeft = New System.Windows.Forms.Panel()
        Me.lsvScannedPage = New System.Windows.Forms.ListView()
        Me.ImageListPage = New System.Windows.Forms.ImageList(Me.components)
        Me.panelFooter = New System.Windows.Forms.Panel()
        Me.panelTop.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.panelMain.SuspendLayout()
        Me.panelMain2.SuspendLayout()
        CType(Me.picScan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPicFooter.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.panelLeft.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.ToolStrip1)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(0, 0)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(640, 25)
        Me.panelTop.TabIndex = 1
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsScan, Me.tsSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(640, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'tsScan
        '
        Me.tsScan.Name = "tsScan"
        Me.tsScan.Text = "Numériser"
        '
        'tsSave
        '
        Me.tsSave.Name = "tsSave"
        Me.tsSave.Text = "Enregistrer"
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.panelMain2)
        Me.panelMain.Controls.Add(Me.SplitterLeft)
        Me.panelMain.Controls.Add(Me.panelLeft)
        Me.panelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMain.Location = New System.Drawing.Point(0, 25)
        Me.panelMain.Name = "panelMain"
        Me.panelMain.Size = New System.Drawing.Size(640, 365)
        Me.panelMain.TabIndex = 0
        '
        'panelMain2
        '
        Me.panelMain2.Controls.Add(Me.picScan)
        Me.panelMain2.Controls.Add(Me.panelPicFooter)
        Me.panelMain2.Controls.Add(Me.SplitterRight)
        Me.panelMain2.Controls.Add(Me.panelRight)
        Me.panelMain2.Controls.Add(Me.panelTop2)
        Me.panelMain2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMain2.Location = New System.Drawing.Point(123, 0)
        Me.panelMain2.Name = "panelMain2"
        Me.panelMain2.Size = New System.Drawing.Size(517, 365)
        Me.panelMain2.TabIndex = 2
        '
        'picScan
        '
        Me.picScan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picScan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picScan.Location = New System.Drawing.Point(0, 5)
        Me.picScan.Name = "picScan"
        Me.picScan.Size = New System.Drawing.Size(394, 296)
        Me.picScan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picScan.TabIndex = 0
        Me.picScan.TabStop = False
        '
        'panelPicFooter
        '
        Me.panelPicFooter.Controls.Add(Me.FlowLayoutPanel1)
        Me.panelPicFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelPicFooter.Location = New System.Drawing.Point(0, 301)
        Me.panelPicFooter.Name = "panelPicFooter"
        Me.panelPicFooter.Size = New System.Drawing.Size(394, 64)
        Me.panelPicFooter.TabIndex = 1
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnFirstPage)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPrevious)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNext)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnLastPage)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnLeftRotate)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnRightRotate)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSavePage)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPrint)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(394, 64)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'btnFirstPage
        '
        Me.btnFirstPage.Name = "btnFirstPage"
        Me.btnFirstPage.Size = New System.Drawing.Size(40, 25)
        Me.btnFirstPage.TabIndex = 0
        Me.btnFirstPage.Text = "|<"
        '
        'btnPrevious
        '
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(40, 25)
        Me.btnPrevious.TabIndex = 1
        Me.btnPrevious.Text = "<"
        '
        'btnNext
        '
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(40, 25)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = ">"
        '
        'btnLastPage
        '
        Me.btnLastPage.Name = "btnLastPage"
        Me.btnLastPage.Size = New System.Drawing.Size(40, 25)
        Me.btnLastPage.TabIndex = 3
        Me.btnLastPage.Text = ">|"
        '
        'btnLeftRotate
        '
        Me.btnLeftRotate.Name = "btnLeftRotate"
        Me.btnLeftRotate.Size = New System.Drawing.Size(100, 25)
        Me.btnLeftRotate.TabIndex = 4
        Me.btnLeftRotate.Text = "Pivoter à gauche"
        '
        'btnRightRotate
        '
        Me.btnRightRotate.Name = "btnRightRotate"
        Me.btnRightRotate.Size = New System.Drawing.Size(100, 25)
        Me.btnRightRotate.TabIndex = 5
        Me.btnRightRotate.Text = "Pivoter à droite"
        '
        'btnSavePage
        '
        Me.btnSavePage.Name = "btnSavePage"
        Me.btnSavePage.Size = New System.Drawing.Size(100, 25)
        Me.btnSavePage.TabIndex = 6
        Me.btnSavePage.Text = "Enregistrer"
        '
        'btnPrint
        '
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(100, 25)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "Imprimer"
        '
        'SplitterRight
        '
        Me.SplitterRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterRight.Location = New System.Drawing.Point(394, 5)
        Me.SplitterRight.Name = "SplitterRight"
        Me.SplitterRight.Size = New System.Drawing.Size(3, 360)
        Me.SplitterRight.TabIndex = 2
        Me.SplitterRight.TabStop = False
        '
        'panelRight
        '
        Me.panelRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.panelRight.Location = New System.Drawing.Point(397, 5)
        Me.panelRight.Name = "panelRight"
        Me.panelRight.Size = New System.Drawing.Size(120, 360)
        Me.panelRight.TabIndex = 3
        '
        'panelTop2
        '
        Me.panelTop2.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop2.Location = New System.Drawing.Point(0, 0)
        Me.panelTop2.Name = "panelTop2"
        Me.panelTop2.Size = New System.Drawing.Size(517, 5)
        Me.panelTop2.TabIndex = 4
        '
        'SplitterLeft
        '
        Me.SplitterLeft.Location = New System.Drawing.Point(120, 0)
        Me.SplitterLeft.Name = "SplitterLeft"
        Me.SplitterLeft.Size = New System.Drawing.Size(3, 365)
        Me.SplitterLeft.TabIndex = 1
        Me.SplitterLeft.TabStop = False
        '
        'panelLeft
        '
        Me.panelLeft.Controls.Add(Me.lsvScannedPage)
        Me.panelLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelLeft.Location = New System.Drawing.Point(0, 0)
        Me.panelLeft.Name = "panelLeft"
        Me.panelLeft.Size = New System.Drawing.Size(120, 365)
        Me.panelLeft.TabIndex = 0
        '
        'lsvScannedPage
        '
        Me.lsvScannedPage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvScannedPage.LargeImageList = Me.ImageListPage
        Me.lsvScannedPage.Location = New System.Drawing.Point(0, 0)
        Me.lsvScannedPage.Name = "lsvScannedPage"
        Me.lsvScannedPage.Size = New System.Drawing.Size(120, 365)
        Me.lsvScannedPage.TabIndex = 0
        '
        'ImageListPage
        '
        Me.ImageListPage.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListPage.ImageSize = New System.Drawing.Size(64, 80)
        '
        'panelFooter
        '
        Me.panelFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelFooter.Location = New System.Drawing.Point(0, 390)
        Me.panelFooter.Name = "panelFooter"
        Me.panelFooter.Size = New System.Drawing.Size(640, 10)
        Me.panelFooter.TabIndex = 2
        '
        'ltfScanControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.panelMain)
        Me.Controls.Add(Me.panelTop)
        Me.Controls.Add(Me.panelFooter)
        Me.Name = "ltfScanControl"
        Me.Size = New System.Drawing.Size(640, 400)
        Me.panelTop.ResumeLayout(False)
        Me.panelTop.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.panelMain.ResumeLayout(False)
        Me.panelMain2.ResumeLayout(False)
        CType(Me.picScan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPicFooter.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.panelLeft.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
