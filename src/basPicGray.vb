Option Explicit On

Imports System.Drawing.Imaging

''' <summary>
''' Replaces a PictureBox's image with a grayscale copy: the current image is copied into a new
''' Bitmap, drawn through a luminance ColorMatrix onto a fresh Bitmap of the same size, and that
''' Bitmap becomes the box's image.
''' </summary>
Module basPicGray

    Public Sub SetGrayScale(ByVal pbTarget As System.Windows.Forms.PictureBox)

        Dim atr As ImageAttributes
        Dim grBit As System.Drawing.Bitmap
        Dim grGraph As System.Drawing.Graphics
        Dim intWidth As Integer
        Dim intHeight As Integer
        Dim bmpOriginal As System.Drawing.Bitmap

        bmpOriginal = CType(pbTarget.Image, System.Drawing.Bitmap)
        ' The copy is taken before the original is disposed; the image must be a Bitmap.
        bmpOriginal = New System.Drawing.Bitmap(bmpOriginal, bmpOriginal.PhysicalDimension.ToSize)

        pbTarget.Image.Dispose()

        Dim matrix As ColorMatrix
        Dim elem(4)() As Single
        ' Rows are input R, G, B; identical columns give each output channel 0.298912R + 0.586611G
        ' + 0.114478B, so pure red 255 becomes about 76 gray, while alpha passes unchanged.
        elem(0) = New Single() {0.298912!, 0.298912!, 0.298912!, 0, 0}
        elem(1) = New Single() {0.586611!, 0.586611!, 0.586611!, 0, 0}
        elem(2) = New Single() {0.114478!, 0.114478!, 0.114478!, 0, 0}
        elem(3) = New Single() {0, 0, 0, 1.0!, 0}
        elem(4) = New Single() {0, 0, 0, 0, 1.0!}
        matrix = New ColorMatrix(elem)

        atr = New ImageAttributes()
        atr.SetColorMatrix(matrix)

        intWidth = bmpOriginal.Width
        intHeight = bmpOriginal.Height

        grBit = New System.Drawing.Bitmap(intWidth, intHeight)
        grGraph = System.Drawing.Graphics.FromImage(grBit)
        'normal copy
        grGraph.DrawImage(bmpOriginal, New System.Drawing.Rectangle(0, 0, intWidth, intHeight), _
                           0, 0, intWidth, intHeight, System.Drawing.GraphicsUnit.Pixel, atr)

        grGraph.Dispose()
        atr.Dispose()
        bmpOriginal.Dispose()

        If Not pbTarget.Image Is Nothing Then
            If pbTarget.Image Is bmpOriginal = False Then
                pbTarget.Image.Dispose()
            End If
        End If

        pbTarget.Image = grBit

    End Sub

End Module
