<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFurnace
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFurnace))
        Me.picFurnace = New System.Windows.Forms.PictureBox()
        Me.btnBackground = New System.Windows.Forms.Button()
        Me.btnLook = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.pnlOne = New System.Windows.Forms.Panel()
        Me.cms1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlTwo = New System.Windows.Forms.Panel()
        Me.cms2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlResult = New System.Windows.Forms.Panel()
        Me.cmsResult = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiResult = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsLook = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiCraftingTable = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.picFurnace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms1.SuspendLayout()
        Me.cms2.SuspendLayout()
        Me.cmsResult.SuspendLayout()
        Me.cmsLook.SuspendLayout()
        Me.SuspendLayout()
        '
        'picFurnace
        '
        Me.picFurnace.Image = CType(resources.GetObject("picFurnace.Image"), System.Drawing.Image)
        Me.picFurnace.Location = New System.Drawing.Point(0, 0)
        Me.picFurnace.Name = "picFurnace"
        Me.picFurnace.Size = New System.Drawing.Size(328, 216)
        Me.picFurnace.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picFurnace.TabIndex = 1
        Me.picFurnace.TabStop = False
        '
        'btnBackground
        '
        Me.btnBackground.Location = New System.Drawing.Point(203, 222)
        Me.btnBackground.Name = "btnBackground"
        Me.btnBackground.Size = New System.Drawing.Size(113, 23)
        Me.btnBackground.TabIndex = 15
        Me.btnBackground.Text = "Change Background"
        Me.btnBackground.UseVisualStyleBackColor = True
        '
        'btnLook
        '
        Me.btnLook.Location = New System.Drawing.Point(103, 222)
        Me.btnLook.Name = "btnLook"
        Me.btnLook.Size = New System.Drawing.Size(82, 23)
        Me.btnLook.TabIndex = 14
        Me.btnLook.Text = "Change Look"
        Me.btnLook.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 222)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 13
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'pnlOne
        '
        Me.pnlOne.AllowDrop = True
        Me.pnlOne.BackColor = System.Drawing.Color.Transparent
        Me.pnlOne.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pnlOne.ContextMenuStrip = Me.cms1
        Me.pnlOne.Location = New System.Drawing.Point(4, 4)
        Me.pnlOne.Name = "pnlOne"
        Me.pnlOne.Size = New System.Drawing.Size(64, 64)
        Me.pnlOne.TabIndex = 16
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
        'pnlTwo
        '
        Me.pnlTwo.AllowDrop = True
        Me.pnlTwo.BackColor = System.Drawing.Color.Transparent
        Me.pnlTwo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pnlTwo.ContextMenuStrip = Me.cms2
        Me.pnlTwo.Location = New System.Drawing.Point(4, 148)
        Me.pnlTwo.Name = "pnlTwo"
        Me.pnlTwo.Size = New System.Drawing.Size(64, 64)
        Me.pnlTwo.TabIndex = 17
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
        'pnlResult
        '
        Me.pnlResult.AllowDrop = True
        Me.pnlResult.BackColor = System.Drawing.Color.Transparent
        Me.pnlResult.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlResult.ContextMenuStrip = Me.cmsResult
        Me.pnlResult.Location = New System.Drawing.Point(228, 60)
        Me.pnlResult.Name = "pnlResult"
        Me.pnlResult.Size = New System.Drawing.Size(96, 96)
        Me.pnlResult.TabIndex = 18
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
        'cmsLook
        '
        Me.cmsLook.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiCraftingTable})
        Me.cmsLook.Name = "cmsLook"
        Me.cmsLook.Size = New System.Drawing.Size(150, 26)
        '
        'tsmiCraftingTable
        '
        Me.tsmiCraftingTable.Name = "tsmiCraftingTable"
        Me.tsmiCraftingTable.Size = New System.Drawing.Size(149, 22)
        Me.tsmiCraftingTable.Text = "Crafting Table"
        '
        'frmFurnace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(328, 251)
        Me.Controls.Add(Me.pnlResult)
        Me.Controls.Add(Me.pnlTwo)
        Me.Controls.Add(Me.pnlOne)
        Me.Controls.Add(Me.btnBackground)
        Me.Controls.Add(Me.btnLook)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.picFurnace)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmFurnace"
        Me.Text = "jalnerex's Recipe Creator"
        CType(Me.picFurnace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms1.ResumeLayout(False)
        Me.cms2.ResumeLayout(False)
        Me.cmsResult.ResumeLayout(False)
        Me.cmsLook.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picFurnace As System.Windows.Forms.PictureBox
    Friend WithEvents btnBackground As System.Windows.Forms.Button
    Friend WithEvents btnLook As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents pnlOne As System.Windows.Forms.Panel
    Friend WithEvents pnlTwo As System.Windows.Forms.Panel
    Friend WithEvents pnlResult As System.Windows.Forms.Panel
    Friend WithEvents cmsLook As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiCraftingTable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsResult As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiResult As System.Windows.Forms.ToolStripMenuItem
End Class
