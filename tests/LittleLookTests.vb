Imports System.IO
Imports Minecraft_Recipe_Creator.My

''' <summary>
''' Tests the little crafting-table form through its default instance. The tests cover switching to
''' the big form and back, ten slots filled by click and cleared by Delete, and a background change
''' by clicking the picture. A save here uses only the file dialog, with no size form, so the
''' picture keeps its size.
''' </summary>
Public Class LittleLookTests
    Inherits FormTest

    Private ReadOnly Little As Minecraft_Recipe_Creator.frmLittleLook = MyProject.Forms.frmLittleLook

    Public Sub New()
        Little.Show()
    End Sub

    <Fact>
    Public Sub J11_LittleFromTheCraftingTableAndBigBack()
        ' The big-look item disposes the little form and shows the default frmMain.
        Little.tsmiBigLook.PerformClick()
        Assert.True(Little.IsDisposed)
        Dim main = MyProject.Forms.frmMain
        Assert.True(main.Visible)

        main.tsmiLittleLook.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.True(MyProject.Forms.frmLittleLook.Visible)
    End Sub

    <Fact>
    Public Sub J12_SlotsTakeItemsByClickAndDeleteClearsEach()
        Dim slots = {Little.pnl1, Little.pnl2, Little.pnl3, Little.pnl4, Little.pnl5, Little.pnl6, Little.pnl7, Little.pnl8, Little.pnl9, Little.pnlResult}
        ' One Choose answer is queued per slot, and each click uses the next one.
        Answer(slots.Select(Function(slot) Choose(Item)).ToArray())
        For Each slot In slots
            Raise(slot, "Click", EventArgs.Empty)
            ' In this form each slot stretches the item to 32 pixels.
            AssertItem(slot, 32)
        Next

        AssertDeleteClears(slots)
    End Sub

    <Fact>
    Public Sub J13_TablePictureClickChangesTheBackgroundAndSaveKeepsItsSize()
        Dim saved = Path.Combine(Folder, "little.png")
        ' The answers are the item for pnl1, the item again as the table's background, and the
        ' save file.
        Answer(Choose(Item), Choose(Item), Choose(saved))
        Raise(Little.pnl1, "Click", EventArgs.Empty)
        Raise(Little.picCrafingTable, "Click", EventArgs.Empty)
        Assert.Equal(New Size(232, 108), Little.picCrafingTable.Image.Size)
        Little.btnSave.PerformClick()

        Using picture As New Bitmap(saved)
            Assert.Equal(New Size(232, 108), picture.Size)
            ' With the slot drawn from 2,2 at double scale, pixel 4,2 maps to item pixel 1,0,
            ' which is blue; the stretched background would still be red there.
            Assert.Equal(Color.Red.ToArgb(), picture.GetPixel(2, 2).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), picture.GetPixel(4, 2).ToArgb())
            ' The new background's last pixel.
            Assert.Equal(Color.Red.ToArgb(), picture.GetPixel(231, 107).ToArgb())
        End Using
    End Sub
End Class
