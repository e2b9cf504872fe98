<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.picCrafingTable = New System.Windows.Forms.PictureBox()
        Me.pnlOne = New System.Windows.Forms.Panel()
        Me.cms1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlTwo = New System.Windows.Forms.Panel()
        Me.cms2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlThree = New System.Windows.Forms.Panel()
        Me.cms3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlFour = New System.Windows.Forms.Panel()
        Me.cms4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlFive = New System.Windows.Forms.Panel()
        Me.cms5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlSix = New System.Windows.Forms.Panel()
        Me.cms6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlSeven = New System.Windows.Forms.Panel()
        Me.cms7 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlEight = New System.Windows.Forms.Panel()
        Me.cms8 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlNine = New System.Windows.Forms.Panel()
        Me.cms9 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiDelete9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlResult = New System.Windows.Forms.Panel()
        Me.cmsResult = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiResult = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblWhite = New System.Windows.Forms.Label()
        Me.lblGray = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.sfdImg = New System.Windows.Forms.SaveFileDialog()
        Me.ofdImg = New System.Windows.Forms.OpenFileDialog()
        Me.btnLook = New System.Windows.Forms.Button()
        Me.btnBackground = New System.Windows.Forms.Button()
        Me.cmsLook = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiFurnace = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiLittleLook = New System.Windows.Forms.ToolStripMenuItem()
        Me.numItemCount = New System.Windows.Forms.NumericUpDown()
        CType(Me.picCrafingTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms1.SuspendLayout()
        Me.cms2.SuspendLayout()
        Me.cms3.SuspendLayout()
        Me.cms4.SuspendLayout()
        Me.cms5.SuspendLayout()
        Me.cms6.SuspendLayout()
        Me.cms7.SuspendLayout()
        Me.cms8.SuspendLayout()
        Me.cms9.SuspendLayout()
        Me.pnlResult.SuspendLayout()
        Me.cmsResult.SuspendLayout()
        Me.cmsLook.SuspendLayout()
        CType(Me.numItemCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picCrafingTable
        '
        Me.picCrafingTable.Image = CType(resources.GetObject("picCrafingTable.Image"), System.Drawing.Image)
        Me.picCrafingTable.Location = New System.Drawing.Point(0, 0)
        Me.picCrafingTable.Name = "picCrafingTable"
        Me.picCrafingTable.Size = New System.Drawing.Size(348, 162)
        Me.picCrafingTable.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCrafingTable.TabIndex = 0
        Me.picCrafingTable.TabStop = False
        '
        'pnlOne
        '
        Me.pnlOne.AllowDrop = True
        Me.pnlOne.BackColor = System.Drawing.Color.Transparent
        Me.pnlOne.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pnlOne.ContextMenuStrip = Me.cms1
        Me.pnlOne.Location = New System.Drawing.Point(3, 3)
        Me.pnlOne.Name = "pnlOne"
        Me.pnlOne.Size = New System.Drawing.Size(48, 48)
        Me.pnlOne.TabIndex = 1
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
        Me.pnlTwo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlTwo.ContextMenuStrip = Me.cms2
        Me.pnlTwo.Location = New System.Drawing.Point(57, 3)
        Me.pnlTwo.Name = "pnlTwo"
        Me.pnlTwo.Size = New System.Drawing.Size(48, 48)
        Me.pnlTwo.TabIndex = 2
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
        'pnlThree
        '
        Me.pnlThree.AllowDrop = True
        Me.pnlThree.BackColor = System.Drawing.Color.Transparent
        Me.pnlThree.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlThree.ContextMenuStrip = Me.cms3
        Me.pnlThree.Location = New System.Drawing.Point(111, 3)
        Me.pnlThree.Name = "pnlThree"
        Me.pnlThree.Size = New System.Drawing.Size(48, 48)
        Me.pnlThree.TabIndex = 3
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
        'pnlFour
        '
        Me.pnlFour.AllowDrop = True
        Me.pnlFour.BackColor = System.Drawing.Color.Transparent
        Me.pnlFour.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlFour.ContextMenuStrip = Me.cms4
        Me.pnlFour.Location = New System.Drawing.Point(3, 57)
        Me.pnlFour.Name = "pnlFour"
        Me.pnlFour.Size = New System.Drawing.Size(48, 48)
        Me.pnlFour.TabIndex = 4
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
        'pnlFive
        '
        Me.pnlFive.AllowDrop = True
        Me.pnlFive.BackColor = System.Drawing.Color.Transparent
        Me.pnlFive.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlFive.ContextMenuStrip = Me.cms5
        Me.pnlFive.Location = New System.Drawing.Point(57, 57)
        Me.pnlFive.Name = "pnlFive"
        Me.pnlFive.Size = New System.Drawing.Size(48, 48)
        Me.pnlFive.TabIndex = 5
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
        'pnlSix
        '
        Me.pnlSix.AllowDrop = True
        Me.pnlSix.BackColor = System.Drawing.Color.Transparent
        Me.pnlSix.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlSix.ContextMenuStrip = Me.cms6
        Me.pnlSix.Location = New System.Drawing.Point(111, 57)
        Me.pnlSix.Name = "pnlSix"
        Me.pnlSix.Size = New System.Drawing.Size(48, 48)
        Me.pnlSix.TabIndex = 6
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
        'pnlSeven
        '
        Me.pnlSeven.AllowDrop = True
        Me.pnlSeven.BackColor = System.Drawing.Color.Transparent
        Me.pnlSeven.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlSeven.ContextMenuStrip = Me.cms7
        Me.pnlSeven.Location = New System.Drawing.Point(3, 111)
        Me.pnlSeven.Name = "pnlSeven"
        Me.pnlSeven.Size = New System.Drawing.Size(48, 48)
        Me.pnlSeven.TabIndex = 7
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
        'pnlEight
        '
        Me.pnlEight.AllowDrop = True
        Me.pnlEight.BackColor = System.Drawing.Color.Transparent
        Me.pnlEight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlEight.ContextMenuStrip = Me.cms8
        Me.pnlEight.Location = New System.Drawing.Point(57, 111)
        Me.pnlEight.Name = "pnlEight"
        Me.pnlEight.Size = New System.Drawing.Size(48, 48)
        Me.pnlEight.TabIndex = 8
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
        'pnlNine
        '
        Me.pnlNine.AllowDrop = True
        Me.pnlNine.BackColor = System.Drawing.Color.Transparent
        Me.pnlNine.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlNine.ContextMenuStrip = Me.cms9
        Me.pnlNine.Location = New System.Drawing.Point(111, 111)
        Me.pnlNine.Name = "pnlNine"
        Me.pnlNine.Size = New System.Drawing.Size(48, 48)
        Me.pnlNine.TabIndex = 9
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
        Me.pnlResult.AllowDrop = True
        Me.pnlResult.BackColor = System.Drawing.Color.Transparent
        Me.pnlResult.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlResult.ContextMenuStrip = Me.cmsResult
        Me.pnlResult.Controls.Add(Me.lblWhite)
        Me.pnlResult.Controls.Add(Me.lblGray)
        Me.pnlResult.Location = New System.Drawing.Point(270, 42)
        Me.pnlResult.Name = "pnlResult"
        Me.pnlResult.Size = New System.Drawing.Size(78, 78)
        Me.pnlResult.TabIndex = 10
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
        'lblWhite
        '
        Me.lblWhite.ForeColor = System.Drawing.Color.White
        Me.lblWhite.Location = New System.Drawing.Point(25, 42)
        Me.lblWhite.Name = "lblWhite"
        Me.lblWhite.Size = New System.Drawing.Size(49, 24)
        Me.lblWhite.TabIndex = 1
        Me.lblWhite.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblGray
        '
        Me.lblGray.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGray.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.lblGray.Location = New System.Drawing.Point(28, 45)
        Me.lblGray.Name = "lblGray"
        Me.lblGray.Size = New System.Drawing.Size(49, 24)
        Me.lblGray.TabIndex = 0
        Me.lblGray.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(3, 168)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'sfdImg
        '
        Me.sfdImg.Filter = "GIF file|*.gif|JPG file|*.jpg;*.jpeg|BMP file|*.bmp|WMF file|*.wmf|PNG file|*.png" & _
    ""
        Me.sfdImg.Title = "Save Recipe"
        '
        'ofdImg
        '
        Me.ofdImg.Filter = "Image files|*.gif;*.jpg;*.jpeg;*.bmp;*.wmf;*.png"
        '
        'btnLook
        '
        Me.btnLook.Location = New System.Drawing.Point(111, 168)
        Me.btnLook.Name = "btnLook"
        Me.btnLook.Size = New System.Drawing.Size(82, 23)
        Me.btnLook.TabIndex = 11
        Me.btnLook.Text = "Change Look"
        Me.btnLook.UseVisualStyleBackColor = True
        '
        'btnBackground
        '
        Me.btnBackground.Location = New System.Drawing.Point(223, 168)
        Me.btnBackground.Name = "btnBackground"
        Me.btnBackground.Size = New System.Drawing.Size(113, 23)
        Me.btnBackground.TabIndex = 12
        Me.btnBackground.Text = "Change Background"
        Me.btnBackground.UseVisualStyleBackColor = True
        '
        'cmsLook
        '
        Me.cmsLook.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFurnace, Me.tsmiLittleLook})
        Me.cmsLook.Name = "cmsLook"
        Me.cmsLook.Size = New System.Drawing.Size(117, 48)
        '
        'tsmiFurnace
        '
        Me.tsmiFurnace.Name = "tsmiFurnace"
        Me.tsmiFurnace.Size = New System.Drawing.Size(116, 22)
        Me.tsmiFurnace.Text = "Furnace"
        '
        'tsmiLittleLook
        '
        Me.tsmiLittleLook.Name = "tsmiLittleLook"
        Me.tsmiLittleLook.Size = New System.Drawing.Size(116, 22)
        Me.tsmiLittleLook.Text = "Little"
        '
        'numItemCount
        '
        Me.numItemCount.Location = New System.Drawing.Point(273, 123)
        Me.numItemCount.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.numItemCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numItemCount.Name = "numItemCount"
        Me.numItemCount.Size = New System.Drawing.Size(72, 20)
        Me.numItemCount.TabIndex = 13
        Me.numItemCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 197)
        Me.Controls.Add(Me.numItemCount)
        Me.Controls.Add(Me.btnBackground)
        Me.Controls.Add(Me.btnLook)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.pnlNine)
        Me.Controls.Add(Me.pnlEight)
        Me.Controls.Add(Me.pnlSeven)
        Me.Controls.Add(Me.pnlSix)
        Me.Controls.Add(Me.pnlFive)
        Me.Controls.Add(Me.pnlFour)
        Me.Controls.Add(Me.pnlThree)
        Me.Controls.Add(Me.pnlTwo)
        Me.Controls.Add(Me.pnlOne)
        Me.Controls.Add(Me.pnlResult)
        Me.Controls.Add(Me.picCrafingTable)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "jalnerex's Recipe Creator"
        CType(Me.picCrafingTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms1.ResumeLayout(False)
        Me.cms2.ResumeLayout(False)
        Me.cms3.ResumeLayout(False)
        Me.cms4.ResumeLayout(False)
        Me.cms5.ResumeLayout(False)
        Me.cms6.ResumeLayout(False)
        Me.cms7.ResumeLayout(False)
        Me.cms8.ResumeLayout(False)
        Me.cms9.ResumeLayout(False)
        Me.pnlResult.ResumeLayout(False)
        Me.cmsResult.ResumeLayout(False)
        Me.cmsLook.ResumeLayout(False)
        CType(Me.numItemCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picCrafingTable As System.Windows.Forms.PictureBox
    Friend WithEvents pnlOne As System.Windows.Forms.Panel
    Friend WithEvents pnlTwo As System.Windows.Forms.Panel
    Friend WithEvents pnlThree As System.Windows.Forms.Panel
    Friend WithEvents pnlFour As System.Windows.Forms.Panel
    Friend WithEvents pnlFive As System.Windows.Forms.Panel
    Friend WithEvents pnlSix As System.Windows.Forms.Panel
    Friend WithEvents pnlSeven As System.Windows.Forms.Panel
    Friend WithEvents pnlEight As System.Windows.Forms.Panel
    Friend WithEvents pnlNine As System.Windows.Forms.Panel
    Friend WithEvents pnlResult As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents sfdImg As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cms1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms6 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms7 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms8 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms9 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDelete9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsResult As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiResult As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ofdImg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnLook As System.Windows.Forms.Button
    Friend WithEvents btnBackground As System.Windows.Forms.Button
    Friend WithEvents cmsLook As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiFurnace As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiLittleLook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents numItemCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblGray As System.Windows.Forms.Label
    Friend WithEvents lblWhite As System.Windows.Forms.Label

End Class
