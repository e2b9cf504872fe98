Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: an item picture, a user who answers the program's dialogs, and a clean
''' desktop after each test.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private Shared ReadOnly Steps As New Queue(Of Action(Of Form))
    Private Shared WithEvents Clock As New Timer With {.Interval = 200}
    Private Shared Seen As Form

    ''' <summary>
    ''' One folder for every run: Mono's file dialog opens in the folder it last used, and shows an
    ''' error first when that folder is gone.
    ''' </summary>
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "MinecraftRecipeCreator.Tests")
    ''' <summary>A 16x16 item whose pixels alternate red and blue.</summary>
    Protected ReadOnly Item As String = Path.Combine(Folder, "item.png")

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        For Each file In Directory.GetFiles(Folder)
            IO.File.Delete(file)
        Next
        Using bmp As New Bitmap(16, 16)
            For x = 0 To 15
                For y = 0 To 15
                    bmp.SetPixel(x, y, If((x + y) Mod 2 = 0, Color.Red, Color.Blue))
                Next
            Next
            bmp.Save(Item, Imaging.ImageFormat.Png)
        End Using
    End Sub

    ''' <summary>Answers the next dialogs the program opens, one step a dialog, as a user would.</summary>
    Protected Shared Sub Answer(ParamArray dialogSteps As Action(Of Form)())
        For Each dialogStep In dialogSteps
            Steps.Enqueue(dialogStep)
        Next
        Clock.Start()
    End Sub

    Private Shared Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Then Return
        ' A dialog is answered on the tick after it is first seen: Mono's file dialog deadlocks
        ' when closed while it still draws the folder's thumbnails.
        If dialog IsNot Seen Then
            Seen = dialog
            Return
        End If
        Seen = Nothing
        ' A dialog that the test does not expect is closed, so the test fails and does not wait.
        ' The answer runs after this tick, so that a dialog it opens is answered in turn.
        Dim answerStep = If(Steps.Count = 0, Sub(unexpected As Form) unexpected.Close(), Steps.Dequeue())
        dialog.BeginInvoke(Sub()
                               Try
                                   answerStep(dialog)
                               Catch ex As Exception
                                   dialog.Close()
                               End Try
                           End Sub)
    End Sub

    ''' <summary>Types a file name where a file dialog asks for one, and accepts.</summary>
    Protected Shared Function Choose(ByVal file As String) As Action(Of Form)
        Return Sub(dialog)
                   dialog.ActiveControl.Text = file
                   Accept(dialog)
               End Sub
    End Function

    Protected Shared Sub Accept(ByVal dialog As Form)
        CType(dialog.AcceptButton, Button).PerformClick()
    End Sub

    Protected Shared Sub Cancel(ByVal dialog As Form)
        CType(dialog.CancelButton, Button).PerformClick()
    End Sub

    ''' <summary>Raises an event of a control, such as Click, as Windows Forms does.</summary>
    Protected Shared Sub Raise(ByVal target As Control, ByVal name As String, ByVal e As EventArgs)
        GetType(Control).GetMethod("On" & name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Drops files on a control, as the desktop does.</summary>
    Protected Shared Sub Drop(ByVal target As Control, ByVal ParamArray files As String())
        Raise(target, "DragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, files), 0, 0, 0, DragDropEffects.All, DragDropEffects.Copy))
    End Sub

    ''' <summary>Asserts that a slot shows the item scaled to the given size.</summary>
    Protected Shared Sub AssertItem(ByVal slot As Panel, ByVal size As Integer)
        Dim image As Bitmap = slot.BackgroundImage
        Assert.Equal(New Size(size, size), image.Size)
        Assert.Equal(Color.Red.ToArgb(), image.GetPixel(0, 0).ToArgb())
    End Sub

    ''' <summary>Clicks Delete in each slot's menu, and asserts that it clears the slot.</summary>
    Protected Shared Sub AssertDeleteClears(ByVal ParamArray slots As Panel())
        For Each slot In slots
            slot.ContextMenuStrip.Items(0).PerformClick()
            Assert.Null(slot.BackgroundImage)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Stop()
        Steps.Clear()
        For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Close()
        Next
    End Sub
End Class
