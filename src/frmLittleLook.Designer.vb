<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLittleLook
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLittleLook))
        Me.btnBackground = New System.Windows.Forms.Button()
        Me.btnLook = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.picCrafingTable = New System.Windows.Forms.PictureBox()
        Me.cmsLook = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiBigLook = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl1 = New System.Windows.Forms.Panel()
        Me.cms1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl2 = New System.Windows.Forms.Panel()
        Me.cms2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl3 = New System.Windows.Forms.Panel()
        Me.cms3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl4 = New System.Windows.Forms.Panel()
        Me.cms4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl5 = New System.Windows.Forms.Panel()
        Me.cms5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl6 = New System.Windows.Forms.Panel()
        Me.cms6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl7 = New System.Windows.Forms.Panel()
        Me.cms7 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl8 = New System.Windows.Forms.Panel()
        Me.cms8 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnl9 = New System.Windows.Forms.Panel()
        Me.cms9 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlResult = New System.Windows.Forms.Panel()
        Me.cmsResult = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiResult = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.picCrafingTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsLook.SuspendLayout()
        Me.cms1.SuspendLayout()
        Me.cms2.SuspendLayout()
        Me.cms3.SuspendLayout()
        Me.cms4.SuspendLayout()
        Me.cms5.SuspendLayout()
        Me.cms6.SuspendLayout()
        Me.cms7.SuspendLayout()
        Me.cms8.SuspendLayout()
        Me.cms9.SuspendLayout()
        Me.cmsResult.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBackground
        '
        Me.btnBackground.Location = New System.Drawing.Point(12, 114)
        Me.btnBackground.Name = "btnBackground"
        Me.btnBackground.Size = New System.Drawing.Size(114, 23)
        Me.btnBackground.TabIndex = 15
        Me.btnBackground.Text = "Change Background"
        Me.btnBackground.UseVisualStyleBackColor = True
        '
        'btnLook
        '
        Me.btnLook.Location = New System.Drawing.Point(141, 114)
        Me.btnLook.Name = "btnLook"
        Me.btnLook.Size = New System.Drawing.Size(79, 23)
        Me.btnLook.TabIndex = 14
        Me.btnLook.Text = "Change Look"
        Me.btnLook.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 143)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(208, 23)
        Me.btnSave.TabIndex = 13
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'picCrafingTable
        '
        Me.picCrafingTable.Image = CType(resources.GetObject("picCrafingTable.Image"), System.Drawing.Image)
        Me.picCrafingTable.Location = New System.Drawing.Point(0, 0)
        Me.picCrafingTable.Name = "picCrafingTable"
        Me.picCrafingTable.Size = New System.Drawing.Size(232, 108)
        Me.picCrafingTable.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCrafingTable.TabIndex = 16
        Me.picCrafingTable.TabStop = False
        '
        'cmsLook
        '
        Me.cmsLook.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiBigLook})
        Me.cmsLook.Name = "cmsLook"
        Me.cmsLook.Size = New System.Drawing.Size(92, 26)
        '
        'tsmiBigLook
        '
        Me.tsmiBigLook.Name = "tsmiBigLook"
        Me.tsmiBigLook.Size = New System.Drawing.Size(91, 22)
        Me.tsmiBigLook.Text = "Big"
        '
        'pnl1
        '
        Me.pnl1.BackColor = System.Drawing.Color.Transparent
        Me.pnl1.ContextMenuStrip = Me.cms1
        Me.pnl1.Location = New System.Drawing.Point(2, 2)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(32, 32)
        Me.pnl1.TabIndex = 18
        '
        'cms1
        '
        Me.cms1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDelete1})
        Me.cms1.Name = "cmsRightClick"
        Me.cms1.Size = New System.Drawing.Size(108, 26)
        '
        'tsmiDelete1
        '
        Me.tsmiDelete1.Name = "tsmiDelete1"
        Me.tsmiDelete1.Size = New System.Drawing.Size(107, 22)
        Me.tsmiDelete1.Text = "Delete"
        '
        'pnl2
        '
        Me.pnl2.BackColor = System.Drawing.Color.Transparent
        Me.pnl2.ContextMenuStrip = Me.cms2
        Me.pnl2.Location = New System.Drawing.Point(38, 2)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(32, 32)
        Me.pnl2.TabIndex = 19
        '
        'cms2
        '
        Me.cms2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDelete2})
        Me.cms2.Name = "cmsRightClick"
        Me.cms2.Size = New System.Drawing.Size(108, 26)
        '
        'tsmiDelete2
        '
        Me.tsmiDelete2.Name = "tsmiDelete2"
        Me.tsmiDelete2.Size = New System.Drawing.Size(107, 22)
        Me.tsmiDelete2.Text = "Delete"
        '
        'pnl3
        '
        Me.pnl3.BackColor = System.Drawing.Color.Transparent
        Me.pnl3.ContextMenuStrip = Me.cms3
        Me.pnl3.Location = New System.Drawing.Point(74, 2)
        Me.pnl3.Name = "pnl3"
        Me.pnl3.Size = New System.Drawing.Size(32, 32)
        Me.pnl3.TabIndex = 20
        '
        'cms3
        '
        Me.cms3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDelete3})
        Me.cms3.Name = "cmsRightClick"
        Me.cms3.Size = New System.Drawing.Size(108, 26)
        '
        'tsmiDelete3
        '
        Me.tsmiDelete3.Name = "tsmiDelete3"
        Me.tsmiDelete3.Size = New System.Drawing.Size(107, 22)
        Me.tsmiDelete3.Text = "Delete"
        '
        'pnl4
        '
        Me.pnl4.BackColor = System.Drawing.Color.Transparent
        Me.pnl4.ContextMenuStrip = Me.cms4
        Me.pnl4.Location = New System.Drawing.Point(2, 38)
        Me.pnl4.Name = "pnl4"
        Me.pnl4.Size = New System.Drawing.Size(32, 32)
        Me.pnl4.TabIndex = 19
        '
        'cms4
        '
        Me.cms4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDelete4})
        Me.cms4.Name = "cmsRightClick"
        Me.cms4.Size = New System.Drawing.Size(108, 26)
        '
        'tsmiDelete4
        '
        Me.tsmiDelete4.Name = "tsmiDelete4"
        Me.tsmiDelete4.Size = New System.Drawing.Size(107, 22)
        Me.tsmiDelete4.Text = "Delete"
        '
        'pnl5
        '
        Me.pnl5.BackColor = System.Drawing.Color.Transparent
        Me.pnl5.ContextMenuStrip = Me.cms5
        Me.pnl5.Location = New System.Drawing.Point(38, 38)
        Me.pnl5.Name = "pnl5"
        Me.pnl5.Size = New System.Drawing.Size(32, 32)
        Me.pnl5.TabIndex = 20
        '
        'cms5
        '
        Me.cms5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDelete5})
        Me.cms5.Name = "cmsRightClick"
        Me.cms5.Size = New System.Drawing.Size(108, 26)
        '
        'tsmiDelete5
        '
        Me.tsmiDelete5.Name = "tsmiDelete5"
        Me.tsmiDelete5.Size = New System.Drawing.Size(107, 22)
        Me.tsmiDelete5.Text = "Delete"
        '
        'pnl6
        '
        Me.pnl6.BackColor = System.Drawing.Color.Transparent
        Me.pnl6.ContextMenuStrip = Me.cms6
        Me.pnl6.Location = New System.Drawing.Point(74, 38)
        Me.pnl6.Name = "pnl6"
        Me.pnl6.Size = New System.Drawing.Size(32, 32)
        Me.pnl6.TabIndex = 20
        '
        'cms6
        '
        Me.cms6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDelete6})
        Me.cms6.Name = "cmsRightClick"
        Me.cms6.Size = New System.Drawing.Size(108, 26)
        '
        'tsmiDelete6
        '
        Me.tsmiDelete6.Name = "tsmiDelete6"
        Me.tsmiDelete6.Size = New System.Drawing.Size(107, 22)
        Me.tsmiDelete6.Text = "Delete"
        '
        'pnl7
        '
        Me.pnl7.BackColor = System.Drawing.Color.Transparent
        Me.pnl7.ContextMenuStrip = Me.cms7
        Me.pnl7.Location = New System.Drawing.Point(2, 74)
        Me.pnl7.Name = "pnl7"
        Me.pnl7.Size = New System.Drawing.Size(32, 32)
        Me.pnl7.TabIndex = 21
        '
        'cms7
        '
        Me.cms7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDelete7})
        Me.cms7.Name = "cmsRightClick"
        Me.cms7.Size = New System.Drawing.Size(108, 26)
        '
        'tsmiDelete7
        '
        Me.tsmiDelete7.Name = "tsmiDelete7"
        Me.tsmiDelete7.Size = New System.Drawing.Size(107, 22)
        Me.tsmiDelete7.Text = "Delete"
        '
        'pnl8
        '
        Me.pnl8.BackColor = System.Drawing.Color.Transparent
        Me.pnl8.ContextMenuStrip = Me.cms8
        Me.pnl8.Location = New System.Drawing.Point(38, 74)
        Me.pnl8.Name = "pnl8"
        Me.pnl8.Size = New System.Drawing.Size(32, 32)
        Me.pnl8.TabIndex = 22
        '
        'cms8
        '
        Me.cms8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDelete8})
        Me.cms8.Name = "cmsRightClick"
        Me.cms8.Size = New System.Drawing.Size(108, 26)
        '
        'tsmiDelete8
        '
        Me.tsmiDelete8.Name = "tsmiDelete8"
        Me.tsmiDelete8.Size = New System.Drawing.Size(107, 22)
        Me.tsmiDelete8.Text = "Delete"
        '
        'pnl9
        '
        Me.pnl9.BackColor = System.Drawing.Color.Transparent
        Me.pnl9.ContextMenuStrip = Me.cms9
        Me.pnl9.Location = New System.Drawing.Point(74, 74)
        Me.pnl9.Name = "pnl9"
        Me.pnl9.Size = New System.Drawing.Size(32, 32)
        Me.pnl9.TabIndex = 22
        '
        'cms9
        '
        Me.cms9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDelete9})
        Me.cms9.Name = "cmsRightClick"
        Me.cms9.Size = New System.Drawing.Size(108, 26)
        '
        'tsmiDelete9
        '
        Me.tsmiDelete9.Name = "tsmiDelete9"
        Me.tsmiDelete9.Size = New System.Drawing.Size(107, 22)
        Me.tsmiDelete9.Text = "Delete"
        '
        'pnlResult
        '
        Me.pnlResult.BackColor = System.Drawing.Color.Transparent
        Me.pnlResult.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlResult.ContextMenuStrip = Me.cmsResult
        Me.pnlResult.Location = New System.Drawing.Point(182, 30)
        Me.pnlResult.Name = "pnlResult"
        Me.pnlResult.Size = New System.Drawing.Size(48, 48)
        Me.pnlResult.TabIndex = 21
        '
        'cmsResult
        '
        Me.cmsResult.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiResult})
        Me.cmsResult.Name = "cmsRightClick"
        Me.cmsResult.Size = New System.Drawing.Size(108, 26)
        '
        'tsmiResult
        '
        Me.tsmiResult.Name = "tsmiResult"
        Me.tsmiResult.Size = New System.Drawing.Size(107, 22)
        Me.tsmiResult.Text = "Delete"
        '
        'frmLittleLook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(232, 171)
        Me.Controls.Add(Me.pnl9)
        Me.Controls.Add(Me.pnl8)
        Me.Controls.Add(Me.pnl7)
        Me.Controls.Add(Me.pnlResult)
        Me.Controls.Add(Me.pnl6)
        Me.Controls.Add(Me.pnl5)
        Me.Controls.Add(Me.pnl4)
        Me.Controls.Add(Me.pnl3)
        Me.Controls.Add(Me.pnl2)
        Me.Controls.Add(Me.pnl1)
        Me.Controls.Add(Me.picCrafingTable)
        Me.Controls.Add(Me.btnBackground)
        Me.Controls.Add(Me.btnLook)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmLittleLook"
        Me.Text = "jalnerex's Recipe Creator"
        CType(Me.picCrafingTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsLook.ResumeLayout(False)
        Me.cms1.ResumeLayout(False)
        Me.cms2.ResumeLayout(False)
        Me.cms3.ResumeLayout(False)
        Me.cms4.ResumeLayout(False)
        Me.cms5.ResumeLayout(False)
        Me.cms6.ResumeLayout(False)
        Me.cms7.ResumeLayout(False)
        Me.cms8.ResumeLayout(False)
        Me.cms9.ResumeLayout(False)
        Me.cmsResult.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBackground As System.Windows.Forms.Button
    Friend WithEvents btnLook As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents picCrafingTable As System.Windows.Forms.PictureBox
    Friend WithEvents cmsLook As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiBigLook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnl1 As System.Windows.Forms.Panel
    Friend WithEvents pnl2 As System.Windows.Forms.Panel
    Friend WithEvents pnl3 As System.Windows.Forms.Panel
    Friend WithEvents pnl4 As System.Windows.Forms.Panel
    Friend WithEvents pnl5 As System.Windows.Forms.Panel
    Friend WithEvents pnl6 As System.Windows.Forms.Panel
    Friend WithEvents pnl7 As System.Windows.Forms.Panel
    Friend WithEvents pnl8 As System.Windows.Forms.Panel
    Friend WithEvents pnl9 As System.Windows.Forms.Panel
    Friend WithEvents pnlResult As System.Windows.Forms.Panel
    Friend WithEvents cms5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms6 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms7 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms9 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsResult As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiResult As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms8 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete2 As System.Windows.Forms.ToolStripMenuItem
End Class
