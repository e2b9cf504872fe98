''' <summary>
''' Builds a furnace picture from a background image and three item slot panels, then saves it as an
''' image file. Slot images arrive by clicking a panel or dropping a file on it, and menu items
''' clear each slot. Saving captures the picture box with its children into a bitmap, resizes it to
''' a size the user confirms, and writes it to the file chosen in frmMain's save dialog. Opening,
''' resizing, clearing and format lookup are all delegated to frmMain.
''' </summary>
Public Class frmFurnace
    Private Sub pnl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlResult.Click, pnlTwo.Click, pnlOne.Click
        ' One handler serves all three slots, so sender tells which panel to change.
        Dim pnl As Panel = sender

        Dim tmp As Image

        tmp = frmMain.OpenImageWithSize(64, 64)

        ' A Nothing result leaves the slot's current image in place.
        If tmp IsNot Nothing Then
            pnl.BackgroundImage = tmp
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The bitmap matches the picture box size, so the capture is one to one before any
        ' resizing.
        Dim tmpImage As Image = New Bitmap(picFurnace.Size.Width, picFurnace.Size.Height)

        picFurnace.DrawToBitmap(tmpImage, picFurnace.DisplayRectangle)
        frmMain.DrawChildrenToBitmap(picFurnace, tmpImage, Point.Empty)
        ' The dialog is pre-filled with the current size, so accepting it unchanged keeps the
        ' captured dimensions.
        frmSetSize.nudHeight.Value = picFurnace.Height
        frmSetSize.nudWidth.Value = picFurnace.Width

        If frmSetSize.ShowDialog() = DialogResult.OK Then
            ' After this swap tmpImage holds the resized copy and the original capture is
            ' released, so the final Dispose never frees a bitmap twice.
            Dim captured As Image = tmpImage
            tmpImage = frmMain.ResizeImage(captured, frmSetSize.nudWidth.Value, frmSetSize.nudHeight.Value)
            captured.Dispose()

            If frmMain.sfdImg.ShowDialog() = DialogResult.OK Then
                tmpImage.Save(frmMain.sfdImg.FileName, frmMain.ImageFormatOf(frmMain.sfdImg.FileName))
            End If
        End If
        ' Runs on every path, releasing whichever bitmap tmpImage holds even when a dialog is
        ' cancelled.
        tmpImage.Dispose()
    End Sub

    Private Sub tsmiCraftingTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiCraftingTable.Click
        frmMain.Show()
        Me.Close()
    End Sub

    Private Sub btnBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackground.Click
        frmMain.ofdImg.FileName = ""
        Dim tmp As Image

        tmp = frmMain.OpenImageWithSize(picFurnace.Width, picFurnace.Height)

        If tmp IsNot Nothing Then
            picFurnace.Image = tmp
        End If
    End Sub

    Private Sub frmFurnace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Once parented to the picture box, the panels are positioned relative to it and drawn
        ' over its image.
        pnlOne.Parent = picFurnace
        pnlTwo.Parent = picFurnace
        pnlResult.Parent = picFurnace
    End Sub
    Private Sub tsmiDelete1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete1.Click
        frmMain.SetBackgroundNull(pnlOne)
    End Sub

    Private Sub tsmiDelete2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete2.Click
        frmMain.SetBackgroundNull(pnlTwo)
    End Sub

    Private Sub tsmiResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiResult.Click
        frmMain.SetBackgroundNull(pnlResult)
    End Sub
    Private Sub btnLook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLook.Click
        ' Opens the menu directly below the button's bottom left corner.
        cmsLook.Show(btnLook, 0, btnLook.Height)
    End Sub

    Private Sub pnlCrafting_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pnlResult.DragEnter, pnlTwo.DragEnter, pnlOne.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Only file drops get an effect, so other dragged data is refused.
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Private Sub pnlCrafting_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pnlResult.DragDrop, pnlTwo.DragDrop, pnlOne.DragDrop

        ' Any failure, such as a file that is not an image, is swallowed and leaves the slot
        ' unchanged.
        Try
            Dim tmpImage As Image
            Dim tmpPath As String = ""
            Dim pnl As Panel

            pnl = sender
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                ' Only the first dropped file is used; a dropped folder fails File.Exists and is
                ' ignored.
                tmpPath = e.Data.GetData(DataFormats.FileDrop)(0)


                If IO.File.Exists(tmpPath) = True Then

                    Dim tmp = Image.FromFile(tmpPath)

                    ' Dropped images become 48 by 48, unlike the 64 by 64 used when a slot is
                    ' clicked.
                    tmpImage = frmMain.ResizeImage(tmp, 48, 48)
                    tmp.Dispose()

                    If tmpImage IsNot Nothing Then
                        pnl.BackgroundImage = tmpImage
                    End If
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
