' Opens the image file passed as the first command-line argument, shows it zoomed inside a
' scrolling container, and writes it back over the same file at the zoomed size when saved.
' Form1_Load reads the path and loads it through ExchangePicSource. The zoom track bar drives
' ApplyZoom, which sizes DisplayControl and, in paint mode, the overlay host ElementHost1 and its
' Ink1 layer, then keeps the view centred through KeepMiddle. btnPaint toggles paint mode, in
' which strokes are drawn on Ink1; saving then merges the image and the rendered strokes in
' SaveImage_WithCanvasImg, while otherwise ScaleImage resizes the plain image. A save that
' completes closes the form.
Imports System.Drawing
Imports QuaroFen.modHelpers
Imports System.IO
Imports System.Windows.Media
Imports System.Windows.Media.Imaging
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging


Public Class Form1

    ''' <summary>
    ''' Set on mouse down and read while dragging with the left button.
    ''' </summary>
    Private _GrabOffs As SizeF
    ''' <summary>
    ''' File that was loaded and that both save paths overwrite.
    ''' </summary>
    Dim ImagePath As String
    ''' <summary>
    ''' True while paint mode is on; only TableLayoutPanel1_CellPaint reads it.
    ''' </summary>
    Dim isPaint As Boolean = False
    ''' <summary>
    ''' Extension of the command-line path, set once in Form1_Load; it selects the format used when
    ''' saving.
    ''' </summary>
    Dim FileExtension As String


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '*Überprüfe ob Filepath per dragzndrop verschoben wurde
        'Falls ja merken wir uns diesen

        Dim commandlinetmp As Integer

        ' GetCommandLineArgs puts the executable at index 0, so the counter picks element 1, the
        ' first real argument; later arguments are ignored, and with none ImagePath stays Nothing.
        If Environment.GetCommandLineArgs.Count > 0 Then 'falls von kontextmenü
            For Each cmndline In Environment.GetCommandLineArgs
                If commandlinetmp = 1 Then  'EIGENTLICH SOLLTE NUR JEWILS BEI 0 UND 1 DIE INDIZIERE ANGEZEIGT WERDEN
                    ImagePath = cmndline
                End If
                commandlinetmp += 1
            Next
        End If

        ' Placeholder so ExchangePicSource and Form1_Disposed can always dispose the
        ' BackgroundImage without a null check, even when the form closes below.
        DisplayControl.BackgroundImage = New Bitmap(1, 1)

        ' VB's = treats Nothing as equal to an empty string, so this also catches the case of no
        ' argument at all.
        If ImagePath = "" Then
            Close()
            Exit Sub
        End If

        If Not File.Exists(ImagePath) Then
            Close()
            Exit Sub
        End If


        ' Extension keeps the leading dot and the original casing, e.g. "photo.PNG" gives ".PNG",
        ' which the save handlers compare spelling by spelling.
        FileExtension = New FileInfo(ImagePath).Extension

        tipBtnPaint.SetToolTip(btnPaint, "Editiermodus")
        tipCbPencil.SetToolTip(cbPencil, "Schreiben")
        tipCbRubber.SetToolTip(cbRubber, "Radieren")
        tipBtnSave.SetToolTip(btnSaveImage, "Speichern und beenden")

        ' ExchangePicSource closes the form itself if the file cannot be decoded.
        ExchangePicSource(ImagePath)

        ' Setting the track bar raises trkZoom_ValueChanged, which reapplies the zoom and updates
        ' lblZoom; if the value already is 100, no event fires.
        trkZoom.Value = 100

        ' Paint mode starts off; ApplyZoom only sizes the overlay while it is visible.
        ElementHost1.Visible = False


    End Sub

    Private Sub ExchangePicSource(ByVal path As String)
        Dim my_bmp As Bitmap

        '*Einlesen in MyBmp:
        Dim fileToUse As String = IO.Path.GetFileName(path)
        Try
            ' The decoded image is copied into a new Bitmap so the stream can be closed; an image
            ' from FromStream needs its stream open for its lifetime, and an open file would block
            ' the later save to the same path.
            Using fs = New System.IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                Using bild2 As Image = Image.FromStream(fs)
                    my_bmp = New Bitmap(bild2)
                End Using
            End Using


        Catch ex As Exception
            ' On failure the form closes and the previous background stays in place.
            MsgBox("""" & fileToUse & """ einlesen gescheitert." & ChrW(10) & ChrW(10) & "Fehlermeldung: " & ChrW(10) & ex.ToString(), MsgBoxStyle.Information)
            Me.Close()
            Exit Sub

        End Try

        '====================================
        '*Anzeigen:
        With DisplayControl

            .BackgroundImage.Dispose()

            ' The display now owns my_bmp; it is disposed on the next exchange or in
            ' Form1_Disposed.
            .BackgroundImage = my_bmp

            lbBitmapSize.Text = SizeToString(my_bmp.Size) '«zeigt die Auflösung der gewählten bmp datei

            Me.Text = "PN ImageResizer" & " - " & fileToUse
            ApplyZoom() 'korrigiere Zoom (ggf. von alter bmp behalten) und auflösung
        End With


    End Sub


    '===========================
    ' Zoom, KeepMiddle
    '
    Private Sub ApplyZoom()  '* PictureBox size and Zoom match
        Dim strErr As String = ""
        Dim sz As Size '*Picture size in pix
        Dim zNew As Double = GetZoom()
        Dim sc As ScaleTransform

        ' Zoom of the last accepted call, kept across calls and starting at 1; KeepMiddle gets the
        ' ratio new/old, e.g. going from 1.0 to 1.5 passes 1.5.
        Static zLast As Double = 1

        sz = Mult(DisplayControl.BackgroundImage.Size, zNew).ToSize


        ' CLng keeps the product from overflowing Integer; 16000 x 10000 is exactly 160,000,000
        ' and is refused. On refusal DisplayControl, the overlay and zLast keep their old values.
        If 160000000 > CLng(sz.Width) * sz.Height Then
            DisplayControl.Size = sz

            If (ElementHost1.Visible) Then
                sc = New ScaleTransform(zNew, zNew)

                ElementHost1.Top = DisplayControl.Top
                ElementHost1.Left = DisplayControl.Left
                ElementHost1.Width = DisplayControl.Width
                ElementHost1.Height = DisplayControl.Height

                ' Ink1 is sized to the image's own pixels and scaled by the layout transform, so
                ' the host shows it at the zoomed size.
                Ink1.Height = DisplayControl.BackgroundImage.Height
                Ink1.Width = DisplayControl.BackgroundImage.Width

                Ink1.LayoutTransform = sc
            End If

            KeepMiddle(zNew / zLast)


            lbZoom.Text = zNew.ToString("0.0000")

            zLast = zNew

        Else
            strErr = "Zoom zu groß!"
        End If
        ' lbDisplayerSize shows the computed size, prefixed by the error text when refused, e.g.
        ' "Zoom zu groß!16000 / 10000".
        strErr &= SizeToString(sz)
        lbDisplayerSize.Text = strErr

    End Sub


    Private Function GetZoom() As Double
        ' Track bar values are percent: 100 gives 1.0, 250 gives 2.5.
        Return trkZoom.Value / 100
    End Function

    Private Sub KeepMiddle(ByVal deltaZoom As Double)
        Dim ctr As Size = HalfSz(ScrollContainer.Size) '*middle of screen
        ' AutoScrollPosition reads back as negative offsets, so subtracting it adds the scroll
        ' distance and rel is the content point under the viewport centre; scaled by deltaZoom and
        ' minus ctr, it becomes the new offset, which the setter takes as positive.
        Dim rel As Size = ctr - New Size(ScrollContainer.AutoScrollPosition)
        rel = Mult(rel, deltaZoom).ToSize  '*adapt
        ScrollContainer.AutoScrollPosition = New Point(rel) - ctr
    End Sub

    Private Sub Form1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        With DisplayControl

            ' Releases the last assigned bitmap, or the 1x1 placeholder if no image was loaded.
            .BackgroundImage.Dispose()

        End With
    End Sub

    Private Sub ScrollContainer_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScrollContainer.SizeChanged

    End Sub

    Private Sub DisplayControl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisplayControl.MouseDown

        ' The grab offset combines the scaled pointer position with the negative scroll position,
        ' so MouseMove can subtract it to get a scroll offset that keeps the grabbed point under
        ' the cursor.
        With Me

            '*Inner offset between point clicked and actual upper left corner (when view is translated):
            ._GrabOffs = New SizeF(Container2Display(MouseLocation())) + New Size(.ScrollContainer.AutoScrollPosition)

        End With

    End Sub

    Private Sub DisplayControl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisplayControl.MouseMove


        ' Only moves with the left button held scroll the view.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            With ScrollContainer
                '*While dragging
                .AutoScrollPosition = _
                    Point.Round(Container2Display(MouseLocation()) - _GrabOffs)

            End With


        End If

    End Sub

    Private Sub DisplayControl_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles DisplayControl.SizeChanged, DisplayControl.Move

    End Sub

    Private Sub trkZoom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkZoom.ValueChanged
        ApplyZoom()

        ' Shows the track bar percentage with two decimals, e.g. 125 gives "125.00".
        lblZoom.Text = (GetZoom() * 100).ToString("0.00")

    End Sub

    Private Sub btnDatei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With OpenFileDialog1

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' ImagePath is set after the load so the save handlers write to the newly chosen
                ' file.
                ExchangePicSource(.FileName)
                ImagePath = .FileName
            End If
        End With


    End Sub

    '======================
    ' Einige Hilfsroutinen:
    '
    Private Function Container2Display(ByVal pointOnContainer As PointF) As PointF
        ' The point is passed to modHelpers.Scale with the ratios of DisplayControl's size to the
        ' form's client size.
        Dim szCnt As SizeF = DisplayControl.Size
        Return modHelpers.Scale(pointOnContainer, szCnt.Width / Me.ClientSize.Width, szCnt.Height / Me.ClientSize.Height)
    End Function

    Private Function MouseLocation() As Point
        ' Reads the current cursor position rather than an event location, converted into
        ' ScrollContainer client coordinates.
        Return ScrollContainer.PointToClient(Control.MousePosition)
    End Function

    '*Size/Point -> String:
    Private Function SizeToString(ByVal sz As Size) As String
        Return sz.Width & " / " & sz.Height
    End Function

    REM Skaliert das Bild auf die angegebene Größe (outputWidth, outputHeight) 
    Public Function ScaleImage(ByVal img As Image, ByVal outputWidth As Integer, ByVal outputHeight As Integer) As Image

        ' The output keeps the source's pixel format and DPI; only the pixel dimensions change,
        ' and the aspect ratio is not preserved.
        Dim newImage As Bitmap = New Bitmap(outputWidth, outputHeight, img.PixelFormat)
        newImage.SetResolution(img.HorizontalResolution, img.VerticalResolution)

        Dim oGraphic As Graphics = Graphics.FromImage(newImage)
        oGraphic.InterpolationMode = InterpolationMode.HighQualityBicubic
        ' The source rectangle is the whole image, so it is stretched to fill the output exactly.
        oGraphic.DrawImage(img, New Rectangle(0, 0, outputWidth, outputHeight), New Rectangle(0, 0, img.Width, img.Height), GraphicsUnit.Pixel)
        oGraphic.Dispose()

        Return newImage
    End Function

    Public Function ResizeBitmap(image As Image, size As Size, Optional ByVal preserveAspectRatio As Boolean = True) As Image
        Dim newWidth As Integer
        Dim newHeight As Integer
        If preserveAspectRatio Then
            Dim originalWidth = image.Width
            Dim originalHeight = image.Height
            ' The smaller of the two factors is used so the result fits inside size, e.g. 800x600
            ' into 400x400 gives 0.5 against 0.667, so 0.5 and 400x300.
            Dim percentWidth = CSng(size.Width) / CSng(originalWidth)
            Dim percentHeight = CSng(size.Height) / CSng(originalHeight)
            Dim percent = If(percentHeight < percentWidth, percentHeight, percentWidth)
            newWidth = CInt(originalWidth * percent)
            newHeight = CInt(originalHeight * percent)
        Else
            newWidth = size.Width
            newHeight = size.Height
        End If
        ' The new bitmap is exactly the computed size; the image is not centred or padded to the
        ' requested size.
        Dim newImage As Image = New Bitmap(newWidth, newHeight)
        Using graphicsHandle = Graphics.FromImage(newImage)
            graphicsHandle.InterpolationMode = InterpolationMode.HighQualityBicubic
            graphicsHandle.DrawImage(image, 0, 0, newWidth, newHeight)
        End Using
        Return newImage
    End Function

    Private Sub btnSaveImage_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveImage.Click
        Dim imgScale As Image

        If ElementHost1.Visible = False Then
            ' DisplayControl's size was set by ApplyZoom, so the file is written at the size shown
            ' on screen.
            imgScale = ScaleImage(DisplayControl.BackgroundImage, DisplayControl.Width, DisplayControl.Height)

            ' Only the listed spellings of each extension match. Anything else, including ".jpeg",
            ' is written as JPEG data under the original name.
            If FileExtension = ".Jpg" OrElse FileExtension = ".jpg" OrElse FileExtension = ".JPG" OrElse FileExtension = ".Jpeg" Then

                imgScale.Save(ImagePath, ImageFormat.Jpeg)

            ElseIf FileExtension = ".bmp" OrElse FileExtension = ".Bmp" OrElse FileExtension = ".BMP" Then

                imgScale.Save(ImagePath, ImageFormat.Bmp)

            ElseIf FileExtension = ".png" OrElse FileExtension = ".Png" OrElse FileExtension = ".PNG" Then

                imgScale.Save(ImagePath, ImageFormat.Png)

            ElseIf FileExtension = ".gif" OrElse FileExtension = ".GIF" OrElse FileExtension = ".Gif" Then

                imgScale.Save(ImagePath, ImageFormat.Gif)

            ElseIf FileExtension = ".icon" OrElse FileExtension = ".ICON" OrElse FileExtension = ".Icon" OrElse FileExtension = ".ico" OrElse FileExtension = ".ICO" OrElse FileExtension = ".Ico" Then

                imgScale.Save(ImagePath, ImageFormat.Icon)

            ElseIf FileExtension = ".Tiff" OrElse FileExtension = ".tiff" OrElse FileExtension = ".TIFF" OrElse FileExtension = ".tif" OrElse FileExtension = ".TIF" OrElse FileExtension = ".Tif" Then

                imgScale.Save(ImagePath, ImageFormat.Tiff)

            Else
                imgScale.Save(ImagePath, ImageFormat.Jpeg)

            End If

        Else

            ' Paint mode merges image and strokes; on failure the form stays open.
            If Not SaveImage_WithCanvasImg() Then Exit Sub

        End If

        ' The form closes after either branch, unless the canvas save reported an error.
        Me.Close()

    End Sub

    Function SaveImage_WithCanvasImg() As Boolean
        ' The temp file gets PNG data from the encoder below despite its name; Bitmap detects the
        ' format from the content.
        Dim pathName As String = Path.GetTempPath() & "Canvas.bmp"
        Dim bmpCanvas As Bitmap = Nothing

        Try
            Dim savedTransform As Transform = Ink1.LayoutTransform

            Dim size As New System.Windows.Size(DisplayControl.Width, DisplayControl.Height)
            ' Ink1 is laid out at the display size so the render reflects that size.
            Ink1.Measure(size)
            Ink1.Arrange(New System.Windows.Rect(size))
            ' 96 DPI maps one device-independent unit to one pixel; ElementHost1 was sized to
            ' DisplayControl in ApplyZoom, so the layer matches the merged bitmap.
            Dim rtb As New RenderTargetBitmap(ElementHost1.Width, ElementHost1.Height, 96, 96, PixelFormats.Default)
            rtb.Render(Ink1)

            Using filStream As Stream = New FileStream(pathName, FileMode.Create)
                Dim encoder As New PngBitmapEncoder()
                encoder.Frames.Add(BitmapFrame.Create(rtb))
                encoder.Save(filStream)
            End Using

            ' Puts back the layout transform reference taken before rendering.
            Ink1.LayoutTransform = savedTransform

            ' This Bitmap keeps the temp file open until disposed, which is why it is disposed
            ' before File.Delete below.
            bmpCanvas = New Bitmap(pathName)

            Dim bmpBackground As Bitmap = New Bitmap(DisplayControl.Width, DisplayControl.Height)
            ' The image is resized into the display size with its aspect ratio kept; strokes are
            ' then drawn over it from the origin, so transparent parts of the layer show the
            ' image.
            Dim backgroundTmp As Bitmap = ResizeBitmap(DisplayControl.BackgroundImage, New System.Drawing.Size(DisplayControl.Width, DisplayControl.Height))
            Dim gra As Graphics = Graphics.FromImage(bmpBackground)
            gra.DrawImage(backgroundTmp, New Point(0, 0))
            gra.DrawImage(bmpCanvas, New Point(0, 0))
            gra.Dispose()
            gra = Nothing

            bmpBackground.Save(ImagePath)

            If FileExtension = ".Jpg" OrElse FileExtension = ".jpg" OrElse FileExtension = ".JPG" OrElse FileExtension = ".Jpeg" Then

                bmpBackground.Save(ImagePath, ImageFormat.Jpeg)

            ElseIf FileExtension = ".bmp" OrElse FileExtension = ".Bmp" OrElse FileExtension = ".BMP" Then

                bmpBackground.Save(ImagePath, ImageFormat.Bmp)

            ElseIf FileExtension = ".png" OrElse FileExtension = ".Png" OrElse FileExtension = ".PNG" Then

                bmpBackground.Save(ImagePath, ImageFormat.Png)

            ElseIf FileExtension = ".gif" OrElse FileExtension = ".GIF" OrElse FileExtension = ".Gif" Then

                bmpBackground.Save(ImagePath, ImageFormat.Gif)

            ElseIf FileExtension = ".icon" OrElse FileExtension = ".ICON" OrElse FileExtension = ".Icon" OrElse FileExtension = ".ico" OrElse FileExtension = ".ICO" OrElse FileExtension = ".Ico" Then

                bmpBackground.Save(ImagePath, ImageFormat.Icon)

            ElseIf FileExtension = ".Tiff" OrElse FileExtension = ".tiff" OrElse FileExtension = ".TIFF" OrElse FileExtension = ".tif" OrElse FileExtension = ".TIF" OrElse FileExtension = ".Tif" Then

                bmpBackground.Save(ImagePath, ImageFormat.Tiff)

            Else
                bmpBackground.Save(ImagePath, ImageFormat.Jpeg)

            End If

            ' The overlay goes behind the other controls once the merged image is written.
            ElementHost1.SendToBack()

            '*END
            bmpCanvas.Dispose()
            bmpBackground.Dispose()
            backgroundTmp.Dispose()
            System.IO.File.Delete(pathName)
            Return True

        Catch ex As Exception
            ' Only the canvas bitmap is released here; the error text is shown and False keeps the
            ' form open.
            If bmpCanvas IsNot Nothing Then bmpCanvas.Dispose()
            MsgBox(ex.ToString())
            Return False
        End Try

    End Function

    Private Sub btnGreater_Click(sender As System.Object, e As System.EventArgs) Handles btnGreater.Click
        ' Steps of 5; a step that would pass the limit is skipped instead of clamped, e.g. 98 with
        ' maximum 100 stays 98.
        If Not (trkZoom.Value + 5 > trkZoom.Maximum) Then
            trkZoom.Value += 5
        End If
    End Sub

    Private Sub btnSmaller_Click(sender As System.Object, e As System.EventArgs) Handles btnSmaller.Click
        If Not (trkZoom.Value - 5 < trkZoom.Minimum) Then
            trkZoom.Value -= 5
        End If
    End Sub

    Private Sub btnPaint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaint.Click

        If (ElementHost1.Visible = False) Then

            ElementHost1.Visible = True
            ElementHost1.BringToFront()

            ' The host shows the same bitmap object, zoomed, beneath the strokes.
            ElementHost1.BackgroundImage = DisplayControl.BackgroundImage
            ElementHost1.BackgroundImageLayout = ImageLayout.Zoom

            Ink1.MeinInk.EditingMode = System.Windows.Controls.InkCanvasEditingMode.Ink

            ' Must run after Visible is set, since ApplyZoom only sizes the overlay while it is
            ' visible.
            ApplyZoom()

            tblEdit.Visible = True
            ' With the overlay visible, checking cbPencil when it was unchecked raises
            ' cbPencil_CheckedChanged, which also opens the brush menu.
            cbPencil.Checked = True
            cbRubber.Checked = False
            isPaint = True

        Else
            ElementHost1.Visible = False

            tblEdit.Visible = False
            isPaint = False

        End If

        ' Forces the cells to repaint so TableLayoutPanel1_CellPaint draws or drops the red border
        ' for the new isPaint value.
        TableLayoutPanel1.Refresh()

    End Sub

    Sub DrawRectangle()

        Try
            Dim MyGraphicsObject As Graphics
            ' CreateGraphics draws straight onto the form; the rectangle is not kept and vanishes
            ' on the next repaint.
            MyGraphicsObject = Me.CreateGraphics()
            Dim myPen As System.Drawing.Pen
            myPen = New System.Drawing.Pen(System.Drawing.Color.Red, 15.0)
            MyGraphicsObject.DrawRectangle(myPen, btnPaint.Left - 1, btnPaint.Top - 1, btnPaint.Width + 1, btnPaint.Height + 1)
            MyGraphicsObject.Dispose()
        Catch ex As Exception
            MessageBox.Show("Es ist folgendes Problem aufgetreten: " & ex.Message)
        End Try
    End Sub

    Private Sub lblZoom_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblZoom.DoubleClick
        Dim tmpStr As String
        tmpStr = InputBox("Bestimmen Sie denn Zoom in Prozent", "Zoom", lblZoom.Text)
        If IsNumeric(tmpStr) Then
            If (CDbl(tmpStr) >= trkZoom.Minimum And CDbl(tmpStr) <= trkZoom.Maximum) = True Then
                ' The value is converted to the track bar's integer, so fractional input is
                ' rounded.
                trkZoom.Value = CDbl(tmpStr)
            End If
        End If

    End Sub

    Private Sub TableLayoutPanel1_CellPaint(sender As Object, e As TableLayoutCellPaintEventArgs) Handles TableLayoutPanel1.CellPaint
        If isPaint Then

            Dim tl As TableLayoutPanel = TryCast(sender, TableLayoutPanel)
            e.Graphics.SmoothingMode = SmoothingMode.HighQuality

            Dim r As Rectangle = e.CellBounds
            Using p As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Color.Red, 3.0F)
                p.Alignment = PenAlignment.Center
                p.DashStyle = Drawing2D.DashStyle.Solid

                ' Only cells in row index 7 get a border.
                If e.Row = 7 Then

                    ' The last row and column are shrunk by one pixel so the right and bottom
                    ' edges stay inside the panel.
                    If e.Row = tl.RowCount - 1 Then
                        r.Height -= 1
                    End If

                    If e.Column = tl.ColumnCount - 1 Then
                        r.Width -= 1
                    End If

                    e.Graphics.DrawRectangle(p, r)

                End If

            End Using

        End If

    End Sub

    Private Sub cbPencil_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbPencil.CheckedChanged
        If ElementHost1.Visible = True Then
            If cbPencil.Checked = True Then
                ' The menu opens just below the check box, offset by its height.
                ContextMenuStrip1.Show(cbPencil, 0, cbPencil.Height)
                Ink1.MeinInk.EditingMode = System.Windows.Controls.InkCanvasEditingMode.Ink
                ' Checking one tool unchecks the other; unchecking one does not check the other.
                cbRubber.Checked = False
            End If
        End If
    End Sub

    Private Sub cbRubber_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbRubber.CheckedChanged
        If ElementHost1.Visible = True Then
            If cbRubber.Checked = True Then
                ' EraseByStroke removes whole strokes touched by the eraser.
                Ink1.MeinInk.EditingMode = System.Windows.Controls.InkCanvasEditingMode.EraseByStroke
                cbPencil.Checked = False
            End If
        End If
    End Sub

    Private Sub itemColor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles itemColor.Click
        If Not ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            ' Only red, green and blue are taken; FromRgb makes the colour fully opaque.
            Dim c As System.Windows.Media.Color = System.Windows.Media.Color.FromRgb(ColorDialog1.Color.R, ColorDialog1.Color.G, ColorDialog1.Color.B)
            Ink1.MeinInk.DefaultDrawingAttributes.Color = c
        End If
    End Sub

    'Pinselstärke ändern
    Private Sub PxToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PxToolStripMenuItem.Click
        ' Height and width are set together so the tip keeps equal dimensions; the other items do
        ' the same with 2 to 5.
        Ink1.MeinInk.DefaultDrawingAttributes.Height = 1
        Ink1.MeinInk.DefaultDrawingAttributes.Width = 1
    End Sub

    Private Sub PxToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PxToolStripMenuItem1.Click
        Ink1.MeinInk.DefaultDrawingAttributes.Height = 2
        Ink1.MeinInk.DefaultDrawingAttributes.Width = 2
    End Sub

    Private Sub PxToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PxToolStripMenuItem2.Click
        Ink1.MeinInk.DefaultDrawingAttributes.Height = 3
        Ink1.MeinInk.DefaultDrawingAttributes.Width = 3
    End Sub

    Private Sub PxToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PxToolStripMenuItem3.Click
        Ink1.MeinInk.DefaultDrawingAttributes.Height = 4
        Ink1.MeinInk.DefaultDrawingAttributes.Width = 4
    End Sub

    Private Sub PxToolStripMenuItem4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PxToolStripMenuItem4.Click
        Ink1.MeinInk.DefaultDrawingAttributes.Height = 5
        Ink1.MeinInk.DefaultDrawingAttributes.Width = 5
    End Sub

End Class
