Imports System.IO
Imports Minecraft_Recipe_Creator.My

''' <summary>
''' Drives the crafting-table form through its default instance and checks its slots, item count,
''' background and saved picture. Each test queues the dialog answers with Answer before the click
''' that opens a modal dialog, because that click does not return until the dialog closes. Answers
''' are used in queue order, one per dialog. Raise and Drop call the form's protected event methods
''' directly, so no mouse is needed. Slot images are then compared pixel by pixel against the 16x16
''' red and blue item.
''' </summary>
Public Class CraftingTableTests
    Inherits FormTest

    ''' <summary>
    ''' This is the My.Forms default instance, so once it is closed and disposed the next access to
    ''' MyProject.Forms.frmMain creates a new form.
    ''' </summary>
    Private ReadOnly Main As Minecraft_Recipe_Creator.frmMain = MyProject.Forms.frmMain

    Public Sub New()
        Main.Show()
    End Sub

    <Fact>
    Public Sub J1_StartOpensTheCraftingTableAndEndsWithTheLastWindow()
        ' Closing the shown form first lets Run below start a new frmMain as the startup window.
        Main.Close()
        Dim seen As New List(Of String)
        ' The timer ticks inside the message loop that Run starts: the first tick records the new
        ' window and switches to the furnace, and the second tick records the open forms and
        ' closes them.
        Dim look As New Timer With {.Interval = 100}
        AddHandler look.Tick,
            Sub()
                If seen.Count = 0 Then
                    Dim opened = MyProject.Forms.frmMain
                    ' The expected record is "True 10 {Width=348, Height=197}": visible, ten
                    ' controls on the picture, and that client size.
                    seen.Add(opened.Visible & " " & opened.picCrafingTable.Controls.Count & " " & opened.ClientSize.ToString())
                    opened.tsmiFurnace.PerformClick()
                Else
                    ' The program still runs after the first window closed.
                    look.Stop()
                    seen.Add(String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name)))
                    ' Closing the last open window ends Run, so the call below returns.
                    MyProject.Forms.frmFurnace.Close()
                End If
            End Sub
        look.Start()

        Call New MyApplication().Run(New String() {})
        look.Dispose()

        ' The second entry shows that only the furnace was open after the switch.
        Assert.Equal({"True 10 {Width=348, Height=197}", "frmFurnace"}, seen)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub J2_ClickPutsTheItemScaledNearestNeighbourAndCancelOrATextKeepsIt()
        Dim text = Path.Combine(Folder, "note.png")
        File.WriteAllText(text, "not an image")
        ' There are three clicks and three answers: the first click chooses the item, the second
        ' is cancelled, and the third chooses a text file that is not an image.
        Answer(Choose(Item), AddressOf Cancel, Choose(text))
        Raise(Main.pnlOne, "Click", EventArgs.Empty)
        ' Each of the 16 pixels becomes a 3x3 block of the same colour.
        Dim slot As Bitmap = Main.pnlOne.BackgroundImage
        ' The 16x16 item is stretched three times to 48x48, so slot pixel x maps to item pixel x \
        ' 3. For example, slot pixel 47 maps to item pixel 15.
        Using source As New Bitmap(Item)
            For x = 0 To 47
                For y = 0 To 47
                    Assert.Equal(source.GetPixel(x \ 3, y \ 3), slot.GetPixel(x, y))
                Next
            Next
        End Using

        Raise(Main.pnlOne, "Click", EventArgs.Empty)
        ' The same reference shows that cancelling left the image untouched.
        Assert.Same(slot, Main.pnlOne.BackgroundImage)
        Raise(Main.pnlOne, "Click", EventArgs.Empty)
        Assert.Same(slot, Main.pnlOne.BackgroundImage)
    End Sub

    <Fact>
    Public Sub J3_DropPutsTheFirstImageAndIgnoresOtherFilesAndFolders()
        Dim text = Path.Combine(Folder, "note.png")
        File.WriteAllText(text, "not an image")
        ' Two files are dropped and only the first is used; AssertItem checks the 48 pixel size
        ' and the red corner.
        Drop(Main.pnlFive, Item, text)
        AssertItem(Main.pnlFive, 48)
        Dim kept = Main.pnlFive.BackgroundImage

        ' A non-image file or a folder dropped alone leaves the slot as it was.
        Drop(Main.pnlFive, text)
        Drop(Main.pnlFive, Folder)
        Assert.Same(kept, Main.pnlFive.BackgroundImage)
    End Sub

    <Fact>
    Public Sub J3_DragEnterAcceptsOnlyFiles()
        ' Both drags start with Effect None; DragEnter must raise it to All only for file-drop
        ' data.
        Dim files As New DragEventArgs(New DataObject(DataFormats.FileDrop, {Item}), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        Dim words As New DragEventArgs(New DataObject(DataFormats.Text, "item"), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        Raise(Main.pnlTwo, "DragEnter", files)
        Raise(Main.pnlTwo, "DragEnter", words)
        Assert.Equal(DragDropEffects.All, files.Effect)
        Assert.Equal(DragDropEffects.None, words.Effect)
    End Sub

    <Fact>
    Public Sub J4_DeleteClearsEachSlot()
        Dim slots = {Main.pnlOne, Main.pnlTwo, Main.pnlThree, Main.pnlFour, Main.pnlFive, Main.pnlSix, Main.pnlSeven, Main.pnlEight, Main.pnlNine, Main.pnlResult}
        For Each slot In slots
            Drop(slot, Item)
        Next
        ' Item 0 of each slot's context menu is Delete.
        AssertDeleteClears(slots)
    End Sub

    <Fact>
    Public Sub J5_BackgroundIsScaledToThePicture()
        Answer(Choose(Item))
        Main.btnBackground.PerformClick()
        ' The 16x16 item is stretched to the picture's 348x162 size, and its top-left pixel stays
        ' red.
        Assert.Equal(New Size(348, 162), Main.picCrafingTable.Image.Size)
        Assert.Equal(Color.Red.ToArgb(), CType(Main.picCrafingTable.Image, Bitmap).GetPixel(0, 0).ToArgb())
    End Sub

    <Theory>
    <InlineData(5, " 5")>
    <InlineData(12, "12")>
    <InlineData(1, "")>
    Public Sub J6_ItemCountText(ByVal count As Integer, ByVal text As String)
        ' Setting 64 first makes the next assignment a real change even when count repeats an
        ' earlier value.
        Main.numItemCount.Value = 64
        Main.numItemCount.Value = count
        ' Counts under ten are padded with a space, as in " 5", and a count of 1 shows no text.
        Assert.Equal(text, Main.lblGray.Text)
        Assert.Equal(text, Main.lblWhite.Text)
        Assert.NotEqual(SystemFonts.DefaultFont.Name, Main.lblWhite.Font.Name)

        ' The count's font must outlive a collection while the labels still draw with it.
        GC.Collect()
        ' Drawing after the collection exercises the font the labels still hold.
        GC.WaitForPendingFinalizers()
        Using slot As New Bitmap(48, 48)
            Main.pnlResult.DrawToBitmap(slot, New Rectangle(0, 0, 48, 48))
            Main.DrawChildrenToBitmap(Main.pnlResult, slot, Point.Empty)
        End Using
    End Sub

    <Fact>
    Public Sub J7_SaveWritesThePictureWithItsSlotsAtTheChosenSize()
        Dim saved = Path.Combine(Folder, "recipe.png")
        Dim start As Size
        Drop(Main.pnlOne, Item)
        ' The first dialog is the size form: the step records its starting size, doubles it to
        ' 696x324 and accepts. The second dialog is the save dialog.
        Answer(Sub(dialog)
                   start = New Size(MyProject.Forms.frmSetSize.nudWidth.Value, MyProject.Forms.frmSetSize.nudHeight.Value)
                   MyProject.Forms.frmSetSize.nudWidth.Value = 696
                   MyProject.Forms.frmSetSize.nudHeight.Value = 324
                   Accept(dialog)
               End Sub, Choose(saved))
        Main.btnSave.PerformClick()

        ' The size form starts at the picture's own 348x162.
        Assert.Equal(New Size(348, 162), start)
        Using picture As New Bitmap(saved)
            Assert.Equal(New Size(696, 324), picture.Size)
            ' The middle of the first slot, at 3,3 and 48 wide, shows the item.
            Assert.Contains(picture.GetPixel(54, 54).ToArgb(), {Color.Red.ToArgb(), Color.Blue.ToArgb()})
        End Using
    End Sub

    <Fact>
    Public Sub J7_CancelInEitherDialogWritesNothing()
        ' The first save cancels the size form. The second save accepts the size form and cancels
        ' the file dialog, so three answers serve two clicks.
        Answer(AddressOf Cancel, AddressOf Accept, AddressOf Cancel)
        Main.btnSave.PerformClick()
        Main.btnSave.PerformClick()
        ' Only item.png may remain in the folder.
        Assert.Empty(Directory.GetFiles(Folder, "*", SearchOption.AllDirectories).Where(Function(f) f <> Item))
        Assert.True(Main.numItemCount.Visible)
    End Sub
End Class
