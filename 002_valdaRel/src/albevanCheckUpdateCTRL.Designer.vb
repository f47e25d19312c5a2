<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanCheckUpdateCTRL
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AlbevanMenuItem1 As albevanControls.albevanMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AlbevanMenuItem1 = New albevanControls.albevanMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'AlbevanMenuItem1
        '
        Me.AlbevanMenuItem1.Comment = "Rechercher les mises à jour du produit"
        Me.AlbevanMenuItem1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AlbevanMenuItem1.Location = New System.Drawing.Point(0, 0)
        Me.AlbevanMenuItem1.Name = "AlbevanMenuItem1"
        Me.AlbevanMenuItem1.Size = New System.Drawing.Size(300, 60)
        Me.AlbevanMenuItem1.TabIndex = 0
        Me.AlbevanMenuItem1.Text = "Mises à jour"
        '
        'albevanCheckUpdateCTRL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.AlbevanMenuItem1)
        Me.Name = "albevanCheckUpdateCTRL"
        Me.Size = New System.Drawing.Size(300, 60)
        Me.ResumeLayout(False)

    End Sub

End Class
