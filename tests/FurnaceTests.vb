Imports System.IO
Imports Minecraft_Recipe_Creator.My

''' <summary>
''' Tests the furnace form through its default instance, shown fresh by the constructor. The tests
''' cover switching to the crafting table and back, filling and clearing its three slots, and a
''' background change followed by a save. Dialog answers are queued before the click that opens each
''' modal dialog.
''' </summary>
Public Class FurnaceTests
    Inherits FormTest

    Private ReadOnly Furnace As Minecraft_Recipe_Creator.frmFurnace = MyProject.Forms.frmFurnace

    Public Sub New()
        Furnace.Show()
    End Sub

    <Fact>
    Public Sub J8_ChangeLookSwitchesBetweenCraftingTableAndFurnace()
        ' Switching closes and disposes the furnace, and the default crafting-table instance
        ' appears.
        Furnace.tsmiCraftingTable.PerformClick()
        Assert.True(Furnace.IsDisposed)
        Dim main = MyProject.Forms.frmMain
        Assert.True(main.Visible)

        main.tsmiFurnace.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.True(MyProject.Forms.frmFurnace.Visible)
    End Sub

    <Fact>
    Public Sub J9_SlotsTakeItemsByClickAndDropAndDeleteClearsThem()
        Answer(Choose(Item))
        Raise(Furnace.pnlOne, "Click", EventArgs.Empty)
        Drop(Furnace.pnlTwo, Item)
        Drop(Furnace.pnlResult, Item)
        ' A clicked pnlOne is 64 pixels, while the dropped slots are 48.
        AssertItem(Furnace.pnlOne, 64)
        AssertItem(Furnace.pnlTwo, 48)
        AssertItem(Furnace.pnlResult, 48)

        AssertDeleteClears(Furnace.pnlOne, Furnace.pnlTwo, Furnace.pnlResult)
    End Sub

    <Fact>
    Public Sub J10_BackgroundAndSaveThroughSetSize()
        Dim saved = Path.Combine(Folder, "furnace.png")
        ' In order: the item for the background, a size form that changes only the width to 164,
        ' and the save file.
        Answer(Choose(Item), Sub(dialog)
                                 MyProject.Forms.frmSetSize.nudWidth.Value = 164
                                 Accept(dialog)
                             End Sub, Choose(saved))
        Furnace.btnBackground.PerformClick()
        ' The background fills the picture's 328x216.
        Assert.Equal(New Size(328, 216), Furnace.picFurnace.Image.Size)
        Furnace.btnSave.PerformClick()

        Using picture As New Bitmap(saved)
            ' The width is 164 as set, while the height stays 216.
            Assert.Equal(New Size(164, 216), picture.Size)
            Assert.Equal(Color.Red.ToArgb(), picture.GetPixel(0, 0).ToArgb())
        End Using
    End Sub
End Class
