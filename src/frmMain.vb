Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.IO

Public Class frmMain

    ''' <summary>
    ''' Resize the image to the specified width and height.
    ''' </summary>
    ''' <param name="image">The image to resize.</param>
    ''' <param name="width">The width to resize to.</param>
    ''' <param name="height">The height to resize to.</param>
    ''' <returns>The resized image.</returns>
    Public Function ResizeImage(ByVal image As Image, ByVal width As Integer, ByVal height As Integer) As Image
        'a holder for the result
        Dim result As New Bitmap(width, height)

        'use a graphics object to draw the resized image into the bitmap
        Dim graphics As Graphics = Graphics.FromImage(result)

        ' Nearest-neighbour sampling copies whole pixels, so a small pixel-art image keeps hard
        ' edges when scaled up instead of blurring. For example, a 16-pixel image scaled to 48
        ' turns each source pixel into a 3x3 block.
        graphics.InterpolationMode = InterpolationMode.NearestNeighbor

        'draw the image into the target bitmap
        graphics.DrawImage(image, 0, 0, result.Width, result.Height)

        'clean up
        graphics.Dispose()

        'return the resulting bitmap
        Return result
    End Function

    ''' <summary>
    ''' Open an Image and resize it.
    ''' </summary>
    ''' <param name="width">The width of the new Image.</param>
    ''' <param name="height">The height of the new Image.</param>
    ''' <returns>The Opened and resized image, or Nothing when there was an error or nothing was selected.</returns>
    Public Function OpenImageWithSize(ByVal width As Integer, ByVal height As Integer) As Image
        Dim TempImage As Image

        If ofdImg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' A file that is not an image gives Nothing; the opened file is released once resized.
            Try
                TempImage = Image.FromFile(ofdImg.FileName)
                Using TempImage
                    Return ResizeImage(TempImage, width, height)
                End Using
            Catch ex As Exception

            End Try
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' The format to save a file in, from its extension. GDI+ has no WMF encoder, so WMF and any
    ''' other extension give PNG.
    ''' </summary>
    ''' <param name="fileName">The name of the file to save.</param>
    ''' <returns>The format that the extension names.</returns>
    Public Function ImageFormatOf(ByVal fileName As String) As Imaging.ImageFormat
        Select Case Path.GetExtension(fileName).ToLower()
            Case ".gif"
                Return Imaging.ImageFormat.Gif
            Case ".jpg", ".jpeg"
                Return Imaging.ImageFormat.Jpeg
            Case ".bmp"
                Return Imaging.ImageFormat.Bmp
            Case Else
                Return Imaging.ImageFormat.Png
        End Select
    End Function

    ''' <summary>
    ''' Draw the children of a control, such as the slots, into a bitmap the control was drawn into.
    ''' Mono's DrawToBitmap draws the control alone, without its children.
    ''' </summary>
    ''' <param name="parent">The control whose children are drawn.</param>
    ''' <param name="bitmap">The bitmap to draw into.</param>
    ''' <param name="origin">Where the parent's top left corner is in the bitmap.</param>
    Public Sub DrawChildrenToBitmap(ByVal parent As Control, ByVal bitmap As Bitmap, ByVal origin As Point)
        For Each child As Control In parent.Controls
            Dim bounds As New Rectangle(origin.X + child.Left, origin.Y + child.Top, child.Width, child.Height)
            child.DrawToBitmap(bitmap, bounds)
            DrawChildrenToBitmap(child, bitmap, bounds.Location)
        Next
    End Sub

    ''' <summary>
    ''' Set the background to nothing.
    ''' </summary>
    ''' <param name="panel">The panel to remove the background from.</param>
    Public Sub SetBackgroundNull(ByVal panel As Panel)
        ' With no image, the transparent slot shows the background again.
        panel.BackgroundImage = Nothing
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The slots take the picture box as parent so their Transparent back colour shows the
        ' crafting table image rather than the form. The picture box sits at 0,0, so the designer
        ' locations stay the same.
        pnlOne.Parent = picCrafingTable
        pnlTwo.Parent = picCrafingTable
        pnlThree.Parent = picCrafingTable
        pnlFour.Parent = picCrafingTable
        pnlFive.Parent = picCrafingTable
        pnlSix.Parent = picCrafingTable
        pnlSeven.Parent = picCrafingTable
        pnlEight.Parent = picCrafingTable
        pnlNine.Parent = picCrafingTable
        pnlResult.Parent = picCrafingTable

        ' Nesting white inside gray at -3,-3 leaves the gray text as a shadow 3 pixels down and to
        ' the right. With gray at 28,45, white lands at 25,42 in the result slot.
        lblWhite.Parent = lblGray
        lblWhite.Location = New System.Drawing.Point(-3, -3)
    End Sub

#Region "Panels"
    Private Sub pnlCrafting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlOne.Click, pnlResult.Click, pnlNine.Click, pnlTwo.Click, pnlThree.Click, pnlFour.Click, pnlFive.Click, pnlSix.Click, pnlSeven.Click, pnlEight.Click
        Dim TmpImage As Image

        Dim clicked As Panel = CType(sender, Panel)

        ' 48 matches the slot panel size set in the designer.
        TmpImage = OpenImageWithSize(48, 48)
        If Not TmpImage Is Nothing Then
            clicked.BackgroundImage = TmpImage
        End If
    End Sub
#End Region

#Region "Picturebox"
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim Answer As Image
        Dim ResolutionX As Integer
        Dim ResolutionY As Integer

        ' With AutoSize the picture box matches its image, so the capture has the background's
        ' size.
        Answer = New Bitmap(picCrafingTable.Size.Width, picCrafingTable.Size.Height)

        numItemCount.Visible = False
        picCrafingTable.DrawToBitmap(Answer, picCrafingTable.DisplayRectangle)
        DrawChildrenToBitmap(picCrafingTable, Answer, Point.Empty)
        ' The dialog starts at the current size, so accepting it unchanged saves at 1:1.
        frmSetSize.nudHeight.Value = picCrafingTable.Height
        frmSetSize.nudWidth.Value = picCrafingTable.Width
        numItemCount.Visible = True

        If frmSetSize.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ResolutionX = frmSetSize.nudWidth.Value
            ResolutionY = frmSetSize.nudHeight.Value

            ' Width and height are taken independently, so the aspect ratio is not kept.
            Dim Captured As Image = Answer
            Answer = ResizeImage(Captured, ResolutionX, ResolutionY)
            Captured.Dispose()

            If sfdImg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Answer.Save(sfdImg.FileName, ImageFormatOf(sfdImg.FileName))
            End If
        End If
        Answer.Dispose()
    End Sub

#End Region

#Region "Delete menu strip"

    Private Sub tsmiDelete1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete1.Click
        SetBackgroundNull(pnlOne)
    End Sub

    Private Sub tsmiDelete2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete2.Click
        SetBackgroundNull(pnlTwo)
    End Sub

    Private Sub tsmiDelete3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete3.Click
        SetBackgroundNull(pnlThree)
    End Sub

    Private Sub tsmiDelete4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete4.Click
        SetBackgroundNull(pnlFour)
    End Sub

    Private Sub tsmiDelete5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete5.Click
        SetBackgroundNull(pnlFive)
    End Sub

    Private Sub tsmiDelete6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete6.Click
        SetBackgroundNull(pnlSix)
    End Sub

    Private Sub tsmiDelete7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete7.Click
        SetBackgroundNull(pnlSeven)
    End Sub

    Private Sub tsmiDelete8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete8.Click
        SetBackgroundNull(pnlEight)
    End Sub

    Private Sub tsmiDelete9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDelete9.Click
        SetBackgroundNull(pnlNine)
    End Sub

    Private Sub tsmiResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiResult.Click
        SetBackgroundNull(pnlResult)
    End Sub

#End Region

#Region "Look menu strip"
    Private Sub btnLook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLook.Click
        ' This opens the menu just below the button's left edge.
        cmsLook.Show(btnLook, 0, btnLook.Height)
    End Sub

    Private Sub tsmiFurnaceLook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiFurnace.Click
        frmFurnace.Show()
        Me.Close()
    End Sub

    Private Sub tsmiLittleLook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiLittleLook.Click
        frmLittleLook.Show()
        Me.Close()
    End Sub
#End Region

#Region "Background Image Button"
    Private Sub btnBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackground.Click
        Dim TmpImage As Image
        'Reset file name
        ofdImg.FileName = ""

        ' The new background is scaled to the current box size, so the box keeps its size and the
        ' slots keep their places over it.
        TmpImage = OpenImageWithSize(picCrafingTable.Width, picCrafingTable.Height)
        If Not TmpImage Is Nothing Then
            picCrafingTable.Image = TmpImage
        End If
    End Sub

#End Region

#Region "Item Count"

    Private Sub numItemCount_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numItemCount.ValueChanged
        ' The spinner's range is 1 to 64, and a count of 1 shows no number.
        If numItemCount.Value <> 1 Then
            Static pfc As New PrivateFontCollection()
            ' The font file is given as a relative path, so it is resolved against the current
            ' working directory.
            pfc.AddFontFile("minecraft_font.ttf")

            Dim TextFont As New Font(pfc.Families(0), 17.5F, FontStyle.Regular)

            lblGray.Font = TextFont
            lblWhite.Font = TextFont

            'Set string to value
            Dim tmpString As String = numItemCount.Value.ToString

            ' A single digit gets a leading space, so under bottom-centre alignment " 5" sits
            ' further right, nearer where the last digit of a two-digit count would be.
            If tmpString.Length > 1 Then
                lblGray.Text = tmpString
                lblWhite.Text = tmpString
            Else
                lblGray.Text = " " & tmpString
                lblWhite.Text = " " & tmpString
            End If
        Else
            lblGray.Text = ""
            lblWhite.Text = ""
        End If
    End Sub
#End Region

#Region "Drag&Drop"
    Private Sub pnlCrafting_DragEnter(ByVal sender As System.Object, ByVal e As _
                                              System.Windows.Forms.DragEventArgs) _
                                              Handles pnlOne.DragEnter, _
                                              pnlTwo.DragEnter, pnlThree.DragEnter, _
                                              pnlFour.DragEnter, pnlFive.DragEnter, _
                                              pnlSix.DragEnter, pnlSeven.DragEnter, _
                                              pnlEight.DragEnter, pnlNine.DragEnter, _
                                              pnlResult.DragEnter
        ' Without a file list the effect stays None and the drop is refused.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Allow copy and move.
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Private Sub pnlCrafting_DragDrop(ByVal sender As System.Object, ByVal e As _
                                             System.Windows.Forms.DragEventArgs) _
                                             Handles pnlOne.DragDrop, _
                                             pnlTwo.DragDrop, pnlThree.DragDrop, _
                                             pnlFour.DragDrop, pnlFive.DragDrop, _
                                             pnlSix.DragDrop, pnlSeven.DragDrop, _
                                             pnlEight.DragDrop, pnlNine.DragDrop, _
                                             pnlResult.DragDrop
        ' Any failure here, such as a file that is not an image, is caught, and the slot keeps its
        ' old image.
        Try
            Dim clicked As Panel = CType(sender, Panel)
            Dim TmpImage As Image
            Dim ResizedImage As Image

            ' Get the first file that is dropped.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                ' Get the first element from the dropped data of file.
                Dim DroppedData As String = e.Data.GetData(DataFormats.FileDrop)(0)

                ' Only the first dropped path is used. A folder fails this test and is ignored.
                If File.Exists(DroppedData) Then
                    TmpImage = Image.FromFile(DroppedData)
                    ResizedImage = ResizeImage(TmpImage, 48, 48)
                    TmpImage.Dispose()

                    If Not ResizedImage Is Nothing Then
                        clicked.BackgroundImage = ResizedImage
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
