''' <summary>
''' A small editor window for a crafting-grid picture: a picture box holds a chosen background, and
''' nine grid panels plus a result panel sit on top of it, each showing a 32x32 image picked by
''' clicking it. Most of the work is delegated to helpers on the default frmMain instance, which are
''' used for opening images, clearing panels and saving. The panels are reparented onto the picture
''' box at load. Saving draws the picture box and then its children into one bitmap before the save
''' dialog opens.
''' </summary>
Public Class frmLittleLook
    Private Sub btnLook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLook.Click
        ' The menu's y offset equals the button's height and its x offset is 0, so it opens
        ' directly beneath the button with their left edges aligned.
        cmsLook.Show(btnLook, 0, btnLook.Height)
    End Sub

    Private Sub tsmiBigLook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiBigLook.Click
        frmMain.Show()
        Me.Close()
    End Sub

    Private Sub btnBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackground.Click, picCrafingTable.Click
        ' The open dialog's file name is cleared before each pick, so it does not come up
        ' prefilled with the previous selection.
        frmMain.ofdImg.FileName = ""
        picCrafingTable.Image = frmMain.OpenImageWithSize(picCrafingTable.Width, picCrafingTable.Height)
    End Sub

    Private Sub frmLittleLook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reparenting makes each panel a child control of picCrafingTable, which is the control
        ' later passed to DrawChildrenToBitmap when saving.
        pnl1.Parent = picCrafingTable
        pnl2.Parent = picCrafingTable
        pnl3.Parent = picCrafingTable
        pnl4.Parent = picCrafingTable
        pnl5.Parent = picCrafingTable
        pnl6.Parent = picCrafingTable
        pnl7.Parent = picCrafingTable
        pnl8.Parent = picCrafingTable
        pnl9.Parent = picCrafingTable
        pnlResult.Parent = picCrafingTable
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim img As Image
        ' The bitmap matches the picture box size; it is first filled from the box's own
        ' DrawToBitmap, then handed to frmMain.DrawChildrenToBitmap with a zero offset.
        img = New Bitmap(picCrafingTable.Size.Width, picCrafingTable.Size.Height)
        picCrafingTable.DrawToBitmap(img, picCrafingTable.DisplayRectangle)
        frmMain.DrawChildrenToBitmap(picCrafingTable, img, Point.Empty)
        If frmMain.sfdImg.ShowDialog = Windows.Forms.DialogResult.OK Then
            img.Save(frmMain.sfdImg.FileName, frmMain.ImageFormatOf(frmMain.sfdImg.FileName))
        End If
        ' Runs whether the dialog returned OK or was cancelled.
        img.Dispose()
    End Sub

    ''' <summary>
    ''' Each delete item is wired to one fixed panel; tsmiResult is the result panel's counterpart.
    ''' </summary>
    Private Sub tsmiDelete1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete1.Click
        frmMain.SetBackgroundNull(pnl1)
    End Sub

    Private Sub tsmiDelete2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete2.Click
        frmMain.SetBackgroundNull(pnl2)
    End Sub

    Private Sub tsmiDelete3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete3.Click
        frmMain.SetBackgroundNull(pnl3)
    End Sub

    Private Sub tsmiDelete4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete4.Click
        frmMain.SetBackgroundNull(pnl4)
    End Sub

    Private Sub tsmiDelete5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete5.Click
        frmMain.SetBackgroundNull(pnl5)
    End Sub

    Private Sub tsmiDelete6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete6.Click
        frmMain.SetBackgroundNull(pnl6)
    End Sub

    Private Sub tsmiDelete7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete7.Click
        frmMain.SetBackgroundNull(pnl7)
    End Sub

    Private Sub tsmiDelete8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete8.Click
        frmMain.SetBackgroundNull(pnl8)
    End Sub

    Private Sub tsmiDelete9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete9.Click
        frmMain.SetBackgroundNull(pnl9)
    End Sub

    Private Sub tsmiResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiResult.Click
        frmMain.SetBackgroundNull(pnlResult)
    End Sub

    Private Sub pnlCrafting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnl1.Click, pnl2.Click, pnl3.Click, pnl4.Click, pnl5.Click, pnl6.Click, pnl7.Click, pnl8.Click, pnl9.Click
        ' Only the nine grid panels are wired to this handler, so sender is always a Panel here.
        Dim pnl As Panel = sender
        pnl.BackgroundImage = frmMain.OpenImageWithSize(32, 32)
    End Sub

    Private Sub pnlResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlResult.Click
        ' Uses the same 32x32 size as the grid cells.
        pnlResult.BackgroundImage = frmMain.OpenImageWithSize(32, 32)
    End Sub
End Class
