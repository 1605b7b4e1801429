''' <summary>
''' Produces scaled chart images as EMF files: each DrawMetaFile function opens a chart template
''' from the Image folder under the application path, records it into the single output file that
''' CreateMetafile creates, and returns that output path. Apart from DrawMetaFile_01Kubun, which
''' only swaps template files, each function first uses its selection arguments (-1 indices or a
''' DBLNULL gradient) to decide whether to draw the plain chart. Otherwise it moves the origin to
''' the chart's data corner, records shaded polygons, boundary lines and labels in chart units
''' together with bairitu, resets the transform and draws the template on top. In every path the
''' output Graphics is disposed before the output metafile, and the template is disposed after both.
''' DeleteMetafile removes the shared output file, and the one module Font serves every label.
''' </summary>
Module basDrawGraph

    ''' <summary>
    ''' Every DrawMetaFile function records into this one file in the application folder and returns
    ''' its path. Each call deletes and rewrites it, so a caller must read or copy the chart before
    ''' the next call.
    ''' </summary>
    Private Const OUTIMAGEEMF_FILENAME As String = "tmpOutImage.emf"

    '選択色
    Private SELECT_FIELD_COLOR As Color = Color.FromArgb(100, Color.Orange)

    ''' <summary>
    ''' One Font instance is shared by every gradient label in this module.
    ''' </summary>
    Dim GraphFontStyle As Font = New Font("MS UI Gothic", 9, FontStyle.Regular)

    ''' <summary>
    ''' メタファイルを作成する
    ''' </summary>
    Private Function CreateMetafile(ByVal savefilepath As String) As Imaging.Metafile
        'ファイル確認

        If System.IO.File.Exists(savefilepath) Then
            ' The file is deleted first so a chart from an earlier call never stays in place. The
            ' metafile that wrote it must already be disposed, or the file is still open and the
            ' delete fails.
            Kill(savefilepath)
        End If

        'メタファイルの生成
        Dim b As Bitmap = New Bitmap(1, 1)
        ' Graphics.FromImage on the bitmap is the step that yields a device context, because
        ' GetHdc is a Graphics method and a Bitmap has none of its own.
        Dim g As Graphics = Graphics.FromImage(b)
        ' GetHdc hands out a native handle that stays valid only until ReleaseHdc. While it is
        ' held, g must not be used for other calls, which is why only the Metafile constructor
        ' runs between this line and the release.
        Dim H As IntPtr = g.GetHdc
        ' The metafile takes its resolution from this reference device context. A 1×1 bitmap is
        ' enough because nothing is drawn on it. No frame rectangle is given, so the bounds follow
        ' what gets recorded. EmfOnly records plain GDI EMF records only.
        Dim mf As Imaging.Metafile = New System.Drawing.Imaging.Metafile(savefilepath, H, System.Drawing.Imaging.EmfType.EmfOnly)
        ' The handle is released right after the Metafile constructor has read it and before g is
        ' disposed, which keeps GetHdc and ReleaseHdc paired on the same Graphics.
        g.ReleaseHdc(H)

        ' The bitmap and its Graphics are needed only as the reference while the metafile is
        ' constructed.
        g.Dispose()
        ' The bitmap is disposed after the Graphics that was created on it, so g never outlives
        ' the image it was drawing on.
        b.Dispose()

        ' The metafile is returned still open for recording. The caller draws into it through
        ' Graphics.FromImage and must dispose that Graphics and then the metafile to finish the
        ' file.
        Return mf

    End Function

    ''' <summary>
    ''' メタファイルを削除する
    ''' </summary>
    Public Sub DeleteMetafile()
        'ファイルがある場合削除

        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        ' A missing file is not an error here. If a chart metafile is still open on this path, the
        ' file stays locked and the delete fails.
        If System.IO.File.Exists(emfFilePath) Then
            ' CreateMetafile builds the same path from GetAppPath and OUTIMAGEEMF_FILENAME, so
            ' this removes whatever output the most recent DrawMetaFile call produced.
            Kill(emfFilePath)
        End If

    End Sub

    ''' <summary>
    ''' Mファイル　01＿崩積土区分図作成
    ''' </summary>
    Public Function DrawMetaFile_01Kubun(ByVal bairitu As Double, ByVal KubunIndex As Integer) As String
        Dim filename As String = ""
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        ' InmageRect is a Rectangle structure, so its X and Y start at 0 and only Width and Height
        ' are set later. In this function the chart is therefore drawn from the top-left corner of
        ' the output.
        Dim InmageRect As Rectangle
        ' Opening the output deletes the previous chart file first, so from this point on the path
        ' returned by the last call no longer holds that chart.
        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        ' The chart variant is chosen purely by file, and no shading is drawn here. Only the
        ' values -1 to 2 select a file, and any other index leaves filename empty.
        If KubunIndex = -1 Then
            ' Each index maps one step behind the Roman numeral in the file name: 0 selects Ⅰ, 1
            ' selects Ⅱ and 2 selects Ⅲ. -1 selects the template that has no numeral.
            filename = "01崩積土区分.emf"
        ElseIf KubunIndex = 0 Then
            filename = "01崩積土区分Ⅰ.emf"
        ElseIf KubunIndex = 1 Then
            filename = "01崩積土区分Ⅱ.emf"
        ElseIf KubunIndex = 2 Then
            filename = "01崩積土区分Ⅲ.emf"
        End If
        ' This is the chart template from the Image folder beside the application; it is only
        ' read, never written.
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\" & filename)
        ' g records into mf, the output, and not into the template. Every drawing call on g from
        ' here on becomes a record in the shared output file.
        Dim g As Graphics = Graphics.FromImage(mf)

        ' The Double result is rounded on assignment to the Integer width, with halves going to
        ' the even integer. A width of 600 at bairitu 1.5 gives 900, and 601 at 0.5 gives 300.
        InmageRect.Width = mf01.Width * bairitu
        ' Height uses the same factor as Width, so the template keeps its proportions apart from
        ' rounding. For example, a height of 400 at bairitu 1.5 becomes 600.
        InmageRect.Height = mf01.Height * bairitu
        ' The identity transform is set explicitly so the origin call and a plain chart both start
        ' at (0,0).
        g.ResetTransform()
        ' A zero translation leaves the identity in place. In the shaded functions the real chart
        ' offset comes from a second TranslateTransform, which adds to this one.
        g.TranslateTransform(0.0, 0)

        ' This call comes before the branch, so plain and shaded outputs both receive it at the
        ' unshifted origin.
        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)

        ' Drawing into InmageRect stretches the template to the scaled size. Apart from the
        ' DrawAreaLeftTopPoint call, this is the only content recorded, so the chosen class shows
        ' only through which template file was opened.
        g.DrawImage(mf01, InmageRect)
        g.Dispose()
        mf.Dispose()
        ' The template was opened from its own file in the Image folder. It has to stay open until
        ' the DrawImage above has run, and it is released here.
        mf01.Dispose()
        ' The returned path is the shared file, which the next DrawMetaFile call replaces.
        Return emfFilePath
    End Function

    ''' <summary>
    ''' Mファイル　01＿崩積土作成
    ''' </summary>
    Public Function DrawMetaFile_01(ByVal bairitu As Double, ByVal KubunIndex As Integer, ByVal KiridoIndex As Integer) As String
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        Dim InmageRect As Rectangle

        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        ' Unlike DrawMetaFile_01Kubun, one fixed template is used. The class and region choices
        ' show only in the shading drawn before the template.
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\01崩積土.emf")

        Dim g As Graphics = Graphics.FromImage(mf)

        InmageRect.Width = mf01.Width * bairitu
        InmageRect.Height = mf01.Height * bairitu
        g.ResetTransform()
        g.TranslateTransform(0.0, 0)

        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)
        ' A -1 in either index gives the unshaded chart. Class 0 accepts KiridoIndex 0 to 3, while
        ' classes 1 and 2 accept only 0 to 2. A KiridoIndex with no branch still shades the class
        ' header band but no region, and a KubunIndex above 2 shades nothing.
        If KubunIndex = -1 Or KiridoIndex = -1 Then
            g.DrawImage(mf01, InmageRect)
            ' In the plain path g and mf are disposed inside this branch. mf01 is disposed after
            ' End If, which serves both paths.
            g.Dispose()
            mf.Dispose()
        Else
            ' The origin is moved in scaled units, while the point lists below stay in unscaled
            ' chart units and are passed together with bairitu. With bairitu 2 the origin lands at
            ' (194, 854).
            g.TranslateTransform(97.0 * bairitu, 427.0 * bairitu)
            ' Each class owns a column band of the chart, measured from the translated origin.
            ' Class 0 shading spans x 0 to 103, class 1 spans 107 to 208 and class 2 spans 217 to
            ' 335.
            Select Case KubunIndex
                Case 0
                    ' The KiridoIndex bands are stacked so that each one's top edge is the next
                    ' one's bottom. In class 0 they span y 389–425, 300–389, 228–300 and 170–228.
                    If KiridoIndex = 0 Then
                        ' Dim p(4) declares an upper bound of 4, so this outline has five points.
                        ' It covers x 0 to 40 from y 0 down to y 425, so the highlight runs from
                        ' the origin line to the bottom of the band.
                        Dim p(4) As Point
                        p(0).X = 40 : p(0).Y = 0 : p(1).X = 40 : p(1).Y = 389 : p(2).X = 38 : p(2).Y = 425 : p(3).X = 0 : p(3).Y = 425 : p(4).X = 0 : p(4).Y = 0
                        ' This outline's lower edge runs from (40,389) to (38,425) and on to
                        ' (0,425), so it never follows y 389. The boundary at 389 is therefore
                        ' drawn as a separate line and labeled 0.6.
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                        Dim p2(1) As Point
                        ' The separate line runs across the full 0–40 width of the outline at y
                        ' 389. That is the top of this band and also the bottom of the KiridoIndex
                        ' 1 band.
                        p2(0).X = 0 : p2(0).Y = 389 : p2(1).X = 40 : p2(1).Y = 389
                        Call DrawLines(g, bairitu, New Pen(DRAW_GRAPH_LINE_PAINTCOLOR, 1), p2)

                        ' The label is anchored at x 0 and at the boundary's y of 389, with -27
                        ' and 0 passed as the extra offset. Most labels in this module use that
                        ' same pair.
                        Call DrawString(g, bairitu, "0.6", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 389, -27.0, 0)
                    ElseIf KiridoIndex = 1 Then
                        ' Twelve points trace an L shape. A narrow strip x 40–48 runs from y 0
                        ' down to 300, a curved edge descends to (40,389), and the band x 0–40
                        ' between y 300 and 389 closes back up to (40,0).
                        Dim p(11) As Point
                        p(0).X = 48 : p(0).Y = 0 : p(1).X = 48 : p(1).Y = 300 : p(2).X = 47 : p(2).Y = 301 : p(3).X = 47 : p(3).Y = 310 : p(4).X = 46 : p(4).Y = 318 _
                        : p(5).X = 44 : p(5).Y = 337 : p(6).X = 42 : p(6).Y = 372 : p(7).X = 40 : p(7).Y = 389 : p(8).X = 0 : p(8).Y = 389 : p(9).X = 0 : p(9).Y = 300 : p(10).X = 40 : p(10).Y = 300 : p(11).X = 40 : p(11).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    ElseIf KiridoIndex = 2 Then
                        ' Sixteen points: the strip x 48–79 down to 228, the curve from (79,228)
                        ' to (48,300), and the band x 0–48 between 228 and 300. The strip's left
                        ' edge at 48 is the right edge of the KiridoIndex 1 strip, so the strips
                        ' of neighbouring regions abut.
                        Dim p(15) As Point
                        p(0).X = 79 : p(0).Y = 0 : p(1).X = 79 : p(1).Y = 228 : p(2).X = 77 : p(2).Y = 231 : p(3).X = 74 : p(3).Y = 236 : p(4).X = 70 : p(4).Y = 242 _
                        : p(5).X = 66 : p(5).Y = 250 : p(6).X = 62 : p(6).Y = 257 : p(7).X = 57 : p(7).Y = 266 : p(8).X = 54 : p(8).Y = 274 : p(9).X = 51 : p(9).Y = 283 _
                        : p(10).X = 49 : p(10).Y = 292 : p(11).X = 48 : p(11).Y = 300 : p(12).X = 0 : p(12).Y = 300 : p(13).X = 0 : p(13).Y = 228 : p(14).X = 48 : p(14).Y = 228 : p(15).X = 48 : p(15).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    ElseIf KiridoIndex = 3 Then
                        ' Thirteen points: the strip x 79–103 down to 205, a curve reaching
                        ' (79,228), and the band x 0–79 between y 170 and 228. The band's top at
                        ' 170 is higher than the point where the curve starts at 205.
                        Dim p(12) As Point
                        p(0).X = 103 : p(0).Y = 0 : p(1).X = 103 : p(1).Y = 205 : p(2).X = 99 : p(2).Y = 208 : p(3).X = 92 : p(3).Y = 214 : p(4).X = 89 : p(4).Y = 217 _
                        : p(5).X = 86 : p(5).Y = 220 : p(6).X = 83 : p(6).Y = 224 : p(7).X = 80 : p(7).Y = 227 : p(8).X = 79 : p(8).Y = 228 : p(9).X = 0 : p(9).Y = 228 : p(10).X = 0 : p(10).Y = 170 : p(11).X = 79 : p(11).Y = 170 : p(12).X = 79 : p(12).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)

                    End If
                    ' This is the class header cell above the origin, at negative Y from -53 to
                    ' -28 and x 0 to 107. The three classes' cells meet at x 107 and 217, so
                    ' adjacent highlights leave no gap.
                    Dim p3(3) As Point
                    p3(0).X = 107 : p3(0).Y = -53 : p3(1).X = 107 : p3(1).Y = -28 : p3(2).X = 0 : p3(2).Y = -28 : p3(3).X = 0 : p3(3).Y = -53
                    Call DrawGraphPaintPolygon(g, bairitu, p3)

                Case 1
                    If KiridoIndex = 0 Then
                        ' Seventeen points: the strip x 107–147 down to 300, then a curve that
                        ' narrows to x 137 at y 411 and returns along y 411 to x 107. No
                        ' horizontal band is enclosed, so the boundary at y 300 is marked by the
                        ' line drawn next.
                        Dim p(16) As Point
                        p(0).X = 147 : p(0).Y = 0 : p(1).X = 147 : p(1).Y = 300 : p(2).X = 146 : p(2).Y = 304 : p(3).X = 146 : p(3).Y = 313 : p(4).X = 145 : p(4).Y = 322 : p(5).X = 144 : p(5).Y = 331 : p(6).X = 143 : p(6).Y = 339 _
                        : p(7).X = 142 : p(7).Y = 348 : p(8).X = 141 : p(8).Y = 357 : p(9).X = 140 : p(9).Y = 366 : p(10).X = 140 : p(10).Y = 375 : p(11).X = 139 : p(11).Y = 385 : p(12).X = 138 : p(12).Y = 394 : p(13).X = 137 : p(13).Y = 403 _
                        : p(14).X = 137 : p(14).Y = 411 : p(15).X = 107 : p(15).Y = 411 : p(16).X = 107 : p(16).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                        Dim p2(1) As Point
                        p2(0).X = 107 : p2(0).Y = 300 : p2(1).X = 147 : p2(1).Y = 300
                        Call DrawLines(g, bairitu, New Pen(DRAW_GRAPH_LINE_PAINTCOLOR, 1), p2)
                    ElseIf KiridoIndex = 1 Then
                        Dim p(14) As Point
                        ' The strip x 147–158 runs down to 228, a curve reaches (147,300), and the
                        ' band x 107–147 lies between 228 and 300. The band's lower edge at 300 is
                        ' the same y as the line drawn for KiridoIndex 0.
                        p(0).X = 158 : p(0).Y = 0 : p(1).X = 158 : p(1).Y = 228 : p(2).X = 156 : p(2).Y = 232 : p(3).X = 154 : p(3).Y = 242 : p(4).X = 153 : p(4).Y = 250 : p(5).X = 151 : p(5).Y = 260 : p(6).X = 150 : p(6).Y = 269 _
                        : p(7).X = 149 : p(7).Y = 277 : p(8).X = 148 : p(8).Y = 286 : p(9).X = 147 : p(9).Y = 295 : p(10).X = 147 : p(10).Y = 300 : p(11).X = 107 : p(11).Y = 300 : p(12).X = 107 : p(12).Y = 228 : p(13).X = 147 : p(13).Y = 228 _
                        : p(14).X = 147 : p(14).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    ElseIf KiridoIndex = 2 Then
                        Dim p(15) As Point
                        ' The strip x 158–208 runs down to 170, a curve reaches (158,228), and the
                        ' band x 107–158 lies between 170 and 228.
                        p(0).X = 208 : p(0).Y = 0 : p(1).X = 208 : p(1).Y = 170 : p(2).X = 205 : p(2).Y = 171 : p(3).X = 198 : p(3).Y = 176 : p(4).X = 191 : p(4).Y = 181 : p(5).X = 184 : p(5).Y = 187 : p(6).X = 178 : p(6).Y = 194 _
                        : p(7).X = 172 : p(7).Y = 201 : p(8).X = 167 : p(8).Y = 208 : p(9).X = 163 : p(9).Y = 217 : p(10).X = 159 : p(10).Y = 225 : p(11).X = 158 : p(11).Y = 228 : p(12).X = 107 : p(12).Y = 228 : p(13).X = 107 : p(13).Y = 170 _
                        : p(14).X = 158 : p(14).Y = 170 : p(15).X = 158 : p(15).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)

                    End If
                    Dim p3(3) As Point
                    ' The class 1 header cell spans x 107 to 217 at the same y -53 to -28 as class
                    ' 0. Its points start at the top-left corner instead of the top-right, which
                    ' encloses the same area.
                    p3(0).X = 107 : p3(0).Y = -53 : p3(1).X = 217 : p3(1).Y = -53 : p3(2).X = 217 : p3(2).Y = -28 : p3(3).X = 107 : p3(3).Y = -28
                    Call DrawGraphPaintPolygon(g, bairitu, p3)
                Case 2
                    If KiridoIndex = 0 Then
                        Dim p(9) As Point
                        ' Ten points: the strip x 217–243 down to 228, a curve to (235,271), and a
                        ' return along y 271 to x 217. As in class 1, the boundary line at y 228
                        ' is drawn separately because the outline never runs along it.
                        p(0).X = 243 : p(0).Y = 0 : p(1).X = 243 : p(1).Y = 228 : p(2).X = 242 : p(2).Y = 230 : p(3).X = 240 : p(3).Y = 238 : p(4).X = 238 : p(4).Y = 247 : p(5).X = 237 : p(5).Y = 256 : p(6).X = 235 : p(6).Y = 264 _
                        : p(7).X = 235 : p(7).Y = 271 : p(8).X = 217 : p(8).Y = 271 : p(9).X = 217 : p(9).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                        Dim p2(1) As Point
                        p2(0).X = 217 : p2(0).Y = 228 : p2(1).X = 243 : p2(1).Y = 228
                        Call DrawLines(g, bairitu, New Pen(DRAW_GRAPH_LINE_PAINTCOLOR, 1), p2)
                    ElseIf KiridoIndex = 1 Then
                        Dim p(13) As Point
                        ' The strip x 243–262 runs down to 170, with (262,170) and (262,171) both
                        ' listed before the curve descends to (243,228). The band x 217–243 lies
                        ' between 170 and 228.
                        p(0).X = 262 : p(0).Y = 0 : p(1).X = 262 : p(1).Y = 170 : p(2).X = 262 : p(2).Y = 171 : p(3).X = 257 : p(3).Y = 179 : p(4).X = 253 : p(4).Y = 186 : p(5).X = 251 : p(5).Y = 195 : p(6).X = 248 : p(6).Y = 204 _
                        : p(7).X = 246 : p(7).Y = 212 : p(8).X = 244 : p(8).Y = 220 : p(9).X = 243 : p(9).Y = 228 : p(10).X = 217 : p(10).Y = 228 : p(11).X = 217 : p(11).Y = 170 : p(12).X = 243 : p(12).Y = 170 : p(13).X = 243 : p(13).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    ElseIf KiridoIndex = 2 Then
                        Dim p(16) As Point
                        ' The strip x 262–335 runs down to 120, a curve reaches (262,170), and the
                        ' band x 217–262 lies between 120 and 170. At 73 units this is the widest
                        ' strip in the chart; the others range from 8 to 50.
                        p(0).X = 335 : p(0).Y = 0 : p(1).X = 335 : p(1).Y = 120 : p(2).X = 330 : p(2).Y = 121 : p(3).X = 323 : p(3).Y = 123 : p(4).X = 315 : p(4).Y = 127 : p(5).X = 307 : p(5).Y = 130 : p(6).X = 299 : p(6).Y = 134 _
                        : p(7).X = 291 : p(7).Y = 139 : p(8).X = 285 : p(8).Y = 144 : p(9).X = 279 : p(9).Y = 150 : p(10).X = 272 : p(10).Y = 156 : p(11).X = 266 : p(11).Y = 163 : p(12).X = 262 : p(12).Y = 170 : p(13).X = 217 : p(13).Y = 170 _
                        : p(14).X = 217 : p(14).Y = 120 : p(15).X = 262 : p(15).Y = 120 : p(16).X = 262 : p(16).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    End If
                    Dim p3(3) As Point
                    ' The class 2 header cell runs from x 217 to 344. At 127 units it is wider
                    ' than the 107 and 110 unit cells of classes 0 and 1.
                    p3(0).X = 217 : p3(0).Y = -53 : p3(1).X = 344 : p3(1).Y = -53 : p3(2).X = 344 : p3(2).Y = -28 : p3(3).X = 217 : p3(3).Y = -28
                    Call DrawGraphPaintPolygon(g, bairitu, p3)
            End Select
            ' The offset must be cleared here, because InmageRect keeps X and Y at zero and the
            ' chart would otherwise be shifted by the origin offset. The chart is drawn after the
            ' shading so it lies on top of it.
            g.ResetTransform()
            g.DrawImage(mf01, InmageRect)
            ' The Graphics must be disposed before the metafile. Disposing the metafile finishes
            ' the file, so the returned path holds a complete chart only after this.
            g.Dispose()
            mf.Dispose()
        End If

        ' mf01 is disposed here for both branches, after the output has been finished in either
        ' one.
        mf01.Dispose()
        ' The same path is returned whether or not anything was shaded.
        Return emfFilePath
    End Function

    ''' <summary>
    ''' Mファイル　07＿蛇紋岩作成
    ''' </summary>
    Public Function DrawMetaFile_07(ByVal bairitu As Double, ByVal KubunIndex As Integer, ByVal KiridoIndex As Integer) As String
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        Dim InmageRect As Rectangle
        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\07蛇紋岩.emf")
        Dim g As Graphics = Graphics.FromImage(mf)
        InmageRect.Width = mf01.Width * bairitu
        InmageRect.Height = mf01.Height * bairitu
        g.ResetTransform()
        g.TranslateTransform(0.0, 0)

        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)

        ' Here KubunIndex may go up to 3, one class more than DrawMetaFile_01 accepts, and
        ' KiridoIndex stops at 2 in every class.
        If KubunIndex = -1 Or KiridoIndex = -1 Then
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        Else
            ' The origin moves to (65, 481) in chart units, scaled by bairitu. At bairitu 1.5 it
            ' is (97.5, 721.5).
            g.TranslateTransform(65.0 * bairitu, 481.0 * bairitu)
            ' A single-element array means "no shape". Each matching branch ReDims it, and the
            ' Count > 1 check after the Select skips drawing when nothing matched, such as an
            ' unlisted KiridoIndex.
            Dim p(0) As Point
            ' The four class columns are x 0–96, 96–188, 188–283 and 283–378, about 95 units each.
            ' Every polygon below stays inside its own class's column.
            Select Case KubunIndex
                Case 0
                    ' Each class column holds three sub-columns, one per KiridoIndex; for class 0
                    ' they are x 0–31, 31–63 and 63–96. The polygon joins the header cell at y -81
                    ' to -51 with the chosen sub-column down to its depth. For example, class 0
                    ' with KiridoIndex 1 shades x 31–63 down to y 314.
                    If KiridoIndex = 0 Then
                        ' ReDim without Preserve replaces the single placeholder point with six
                        ' fresh points. This L shape covers the whole header and hangs the first
                        ' sub-column, x 0–31, down to y 314.
                        ReDim p(5)
                        p(0).X = 96 : p(0).Y = -81 : p(1).X = 96 : p(1).Y = -51 : p(2).X = 31 : p(2).Y = -51 : p(3).X = 31 : p(3).Y = 314 : p(4).X = 0 : p(4).Y = 314 : p(5).X = 0 : p(5).Y = -81
                    ElseIf KiridoIndex = 1 Then
                        ' Eight points are needed because the middle sub-column leaves header on
                        ' both sides. The outline steps in from x 96 to 63, drops to 314, crosses
                        ' to 31, climbs back to the header's lower edge at -51 and then closes
                        ' along x 0.
                        ReDim p(7)
                        p(0).X = 96 : p(0).Y = -81 : p(1).X = 96 : p(1).Y = -51 : p(2).X = 63 : p(2).Y = -51 : p(3).X = 63 : p(3).Y = 314 : p(4).X = 31 : p(4).Y = 314 : p(5).X = 31 : p(5).Y = -51 : p(6).X = 0 : p(6).Y = -51 : p(7).X = 0 : p(7).Y = -81
                    ElseIf KiridoIndex = 2 Then
                        ' This mirrors KiridoIndex 0: the outline runs down the right edge x 96 to
                        ' y 314 and hangs the last sub-column, x 63–96, from the header.
                        ReDim p(5)
                        p(0).X = 96 : p(0).Y = -81 : p(1).X = 96 : p(1).Y = 314 : p(2).X = 63 : p(2).Y = 314 : p(3).X = 63 : p(3).Y = -51 : p(4).X = 0 : p(4).Y = -51 : p(5).X = 0 : p(5).Y = -81
                    End If
                Case 1
                    ' Class 1 sub-columns are x 96–124, 124–156 and 156–188. They reach y 314, 272
                    ' and 212, so the depth shrinks from left to right.
                    If KiridoIndex = 0 Then
                        ReDim p(5)
                        p(0).X = 188 : p(0).Y = -81 : p(1).X = 188 : p(1).Y = -51 : p(2).X = 124 : p(2).Y = -51 : p(3).X = 124 : p(3).Y = 314 : p(4).X = 96 : p(4).Y = 314 : p(5).X = 96 : p(5).Y = -81
                    ElseIf KiridoIndex = 1 Then
                        ReDim p(7)
                        p(0).X = 188 : p(0).Y = -81 : p(1).X = 188 : p(1).Y = -51 : p(2).X = 156 : p(2).Y = -51 : p(3).X = 156 : p(3).Y = 272 : p(4).X = 124 : p(4).Y = 272 : p(5).X = 124 : p(5).Y = -51 : p(6).X = 96 : p(6).Y = -51 : p(7).X = 96 : p(7).Y = -81
                    ElseIf KiridoIndex = 2 Then
                        ReDim p(5)
                        p(0).X = 188 : p(0).Y = -81 : p(1).X = 188 : p(1).Y = 212 : p(2).X = 156 : p(2).Y = 212 : p(3).X = 156 : p(3).Y = -51 : p(4).X = 96 : p(4).Y = -51 : p(5).X = 96 : p(5).Y = -81
                    End If
                Case 2
                    ' Class 2 sub-columns are x 188–219, 219–251 and 251–283, with depths 244, 173
                    ' and 147.
                    If KiridoIndex = 0 Then
                        ReDim p(5)
                        p(0).X = 283 : p(0).Y = -81 : p(1).X = 283 : p(1).Y = -51 : p(2).X = 219 : p(2).Y = -51 : p(3).X = 219 : p(3).Y = 244 : p(4).X = 188 : p(4).Y = 244 : p(5).X = 188 : p(5).Y = -81
                    ElseIf KiridoIndex = 1 Then
                        ReDim p(7)
                        p(0).X = 283 : p(0).Y = -81 : p(1).X = 283 : p(1).Y = -51 : p(2).X = 251 : p(2).Y = -51 : p(3).X = 251 : p(3).Y = 173 : p(4).X = 219 : p(4).Y = 173 : p(5).X = 219 : p(5).Y = -51 : p(6).X = 188 : p(6).Y = -51 : p(7).X = 188 : p(7).Y = -81
                    ElseIf KiridoIndex = 2 Then
                        ReDim p(5)
                        p(0).X = 283 : p(0).Y = -81 : p(1).X = 283 : p(1).Y = 147 : p(2).X = 251 : p(2).Y = 147 : p(3).X = 251 : p(3).Y = -51 : p(4).X = 188 : p(4).Y = -51 : p(5).X = 188 : p(5).Y = -81
                    End If
                ' Class 3 exists only in this chart, with columns up to x 378.
                Case 3
                    ' Class 3 sub-columns are x 283–314, 314–346 and 346–378, with depths 212, 162
                    ' and 141. In classes 1 to 3 the depth falls from KiridoIndex 0 to 2, while
                    ' class 0 keeps all three at 314.
                    If KiridoIndex = 0 Then
                        ReDim p(5)
                        p(0).X = 378 : p(0).Y = -81 : p(1).X = 378 : p(1).Y = -51 : p(2).X = 314 : p(2).Y = -51 : p(3).X = 314 : p(3).Y = 212 : p(4).X = 283 : p(4).Y = 212 : p(5).X = 283 : p(5).Y = -81
                    ElseIf KiridoIndex = 1 Then
                        ReDim p(7)
                        p(0).X = 378 : p(0).Y = -81 : p(1).X = 378 : p(1).Y = -51 : p(2).X = 346 : p(2).Y = -51 : p(3).X = 346 : p(3).Y = 162 : p(4).X = 314 : p(4).Y = 162 : p(5).X = 314 : p(5).Y = -51 : p(6).X = 283 : p(6).Y = -51 : p(7).X = 283 : p(7).Y = -81
                    ElseIf KiridoIndex = 2 Then
                        ReDim p(5)
                        p(0).X = 378 : p(0).Y = -81 : p(1).X = 378 : p(1).Y = 141 : p(2).X = 346 : p(2).Y = 141 : p(3).X = 346 : p(3).Y = -51 : p(4).X = 283 : p(4).Y = -51 : p(5).X = 283 : p(5).Y = -81
                    End If
            End Select
            If p.Count > 1 Then
                Call DrawGraphPaintPolygon(g, bairitu, p)
            End If
            g.ResetTransform()
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        End If

        mf01.Dispose()
        Return emfFilePath
    End Function


    ''' <summary>
    ''' Mファイル　08＿泥岩作成
    ''' </summary>
    Public Function DrawMetaFile_08(ByVal bairitu As Double, ByVal Kubun1Index As Integer, ByVal Kubun2Index As Integer, ByVal KiridoIndex As Integer) As String
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        Dim InmageRect As Rectangle
        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\08泥岩.emf")
        Dim g As Graphics = Graphics.FromImage(mf)
        InmageRect.Width = mf01.Width * bairitu
        InmageRect.Height = mf01.Height * bairitu
        g.ResetTransform()
        g.TranslateTransform(0.0, 0)

        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)

        ' Kubun1Index 2 has a single column, so it needs no Kubun2Index. Any other first class
        ' needs both indices, and a -1 in either gives the plain chart.
        If Kubun1Index = -1 Or (Kubun1Index <> 2 And Kubun2Index = -1) Or KiridoIndex = -1 Then
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        Else
            ' The origin sits at (198, 395) chart units times bairitu. At bairitu 1.5 that is
            ' (297, 592.5).
            g.TranslateTransform(198.0 * bairitu, 395.0 * bairitu)
            ' Columns run left to right as (0,1), (1,1), (0,0), (1,0), then 2, following the chart
            ' rather than the index values. A pair not listed here, such as Kubun2Index 2 with
            ' Kubun1Index 0, shades nothing. For example, (1,0) spans x 239 to 320.
            If Kubun1Index = 0 And Kubun2Index = 1 Then
                ' Column (0,1) spans x 0–79, with its sub-columns split at 23 and 51. Its three
                ' depths are 297, 242 and 217.
                If KiridoIndex = 0 Then
                    ' As in the other column charts, one polygon joins the header cell at y -90 to
                    ' -55 with the chosen sub-column. Here each branch draws its shape directly,
                    ' so no Count check is needed.
                    Dim p(5) As Point
                    p(0).X = 79 : p(0).Y = -90 : p(1).X = 79 : p(1).Y = -55 : p(2).X = 23 : p(2).Y = -55 : p(3).X = 23 : p(3).Y = 297 : p(4).X = 0 : p(4).Y = 297 : p(5).X = 0 : p(5).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                ElseIf KiridoIndex = 1 Then
                    Dim p(7) As Point
                    p(0).X = 79 : p(0).Y = -90 : p(1).X = 79 : p(1).Y = -55 : p(2).X = 51 : p(2).Y = -55 : p(3).X = 51 : p(3).Y = 242 : p(4).X = 23 : p(4).Y = 242 : p(5).X = 23 : p(5).Y = -55 : p(6).X = 0 : p(6).Y = -55 : p(7).X = 0 : p(7).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                ElseIf KiridoIndex = 2 Then
                    ' A KiridoIndex above 2 matches no branch in any column. Because the header
                    ' cell is part of each polygon, nothing at all is shaded in that case.
                    Dim p(5) As Point
                    p(0).X = 79 : p(0).Y = -90 : p(1).X = 79 : p(1).Y = 217 : p(2).X = 51 : p(2).Y = 217 : p(3).X = 51 : p(3).Y = -55 : p(4).X = 0 : p(4).Y = -55 : p(5).X = 0 : p(5).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                End If
            ElseIf Kubun1Index = 1 And Kubun2Index = 1 Then
                ' Column (1,1) spans x 79–159, split at 105 and 132, with depths 259, 202 and 174.
                If KiridoIndex = 0 Then
                    Dim p(5) As Point
                    p(0).X = 159 : p(0).Y = -90 : p(1).X = 159 : p(1).Y = -55 : p(2).X = 105 : p(2).Y = -55 : p(3).X = 105 : p(3).Y = 259 : p(4).X = 79 : p(4).Y = 259 : p(5).X = 79 : p(5).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                ElseIf KiridoIndex = 1 Then
                    Dim p(7) As Point
                    p(0).X = 159 : p(0).Y = -90 : p(1).X = 159 : p(1).Y = -55 : p(2).X = 132 : p(2).Y = -55 : p(3).X = 132 : p(3).Y = 202 : p(4).X = 105 : p(4).Y = 202 : p(5).X = 105 : p(5).Y = -55 : p(6).X = 79 : p(6).Y = -55 : p(7).X = 79 : p(7).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                ElseIf KiridoIndex = 2 Then
                    Dim p(5) As Point
                    p(0).X = 159 : p(0).Y = -90 : p(1).X = 159 : p(1).Y = 174 : p(2).X = 132 : p(2).Y = 174 : p(3).X = 132 : p(3).Y = -55 : p(4).X = 79 : p(4).Y = -55 : p(5).X = 79 : p(5).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                End If
            ElseIf Kubun1Index = 0 And Kubun2Index = 0 Then
                ' Column (0,0) spans x 159–239, split at 185 and 212, with depths 202, 160 and
                ' 135.
                If KiridoIndex = 0 Then
                    Dim p(5) As Point
                    p(0).X = 239 : p(0).Y = -90 : p(1).X = 239 : p(1).Y = -55 : p(2).X = 185 : p(2).Y = -55 : p(3).X = 185 : p(3).Y = 202 : p(4).X = 159 : p(4).Y = 202 : p(5).X = 159 : p(5).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                ElseIf KiridoIndex = 1 Then
                    Dim p(7) As Point
                    p(0).X = 239 : p(0).Y = -90 : p(1).X = 239 : p(1).Y = -55 : p(2).X = 212 : p(2).Y = -55 : p(3).X = 212 : p(3).Y = 160 : p(4).X = 185 : p(4).Y = 160 : p(5).X = 185 : p(5).Y = -55 : p(6).X = 159 : p(6).Y = -55 : p(7).X = 159 : p(7).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                ElseIf KiridoIndex = 2 Then
                    Dim p(5) As Point
                    p(0).X = 239 : p(0).Y = -90 : p(1).X = 239 : p(1).Y = 135 : p(2).X = 212 : p(2).Y = 135 : p(3).X = 212 : p(3).Y = -55 : p(4).X = 159 : p(4).Y = -55 : p(5).X = 159 : p(5).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                End If
            ElseIf Kubun1Index = 1 And Kubun2Index = 0 Then
                ' Column (1,0) spans x 239–320, split at 264 and 291, with depths 189, 147 and
                ' 120.
                If KiridoIndex = 0 Then
                    Dim p(5) As Point
                    p(0).X = 320 : p(0).Y = -90 : p(1).X = 320 : p(1).Y = -55 : p(2).X = 264 : p(2).Y = -55 : p(3).X = 264 : p(3).Y = 189 : p(4).X = 239 : p(4).Y = 189 : p(5).X = 239 : p(5).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                ElseIf KiridoIndex = 1 Then
                    Dim p(7) As Point
                    p(0).X = 320 : p(0).Y = -90 : p(1).X = 320 : p(1).Y = -55 : p(2).X = 291 : p(2).Y = -55 : p(3).X = 291 : p(3).Y = 147 : p(4).X = 264 : p(4).Y = 147 : p(5).X = 264 : p(5).Y = -55 : p(6).X = 239 : p(6).Y = -55 : p(7).X = 239 : p(7).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                ElseIf KiridoIndex = 2 Then
                    Dim p(5) As Point
                    p(0).X = 320 : p(0).Y = -90 : p(1).X = 320 : p(1).Y = 120 : p(2).X = 291 : p(2).Y = 120 : p(3).X = 291 : p(3).Y = -55 : p(4).X = 239 : p(4).Y = -55 : p(5).X = 239 : p(5).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)

                End If
            ElseIf Kubun1Index = 2 Then
                ' Kubun1Index 2 is tested last and ignores Kubun2Index, so any second index,
                ' including -1, lands here. Its column spans x 320–398, split at 345 and 372, with
                ' depths 175, 120 and 92. Across the five columns, each KiridoIndex's depth falls
                ' from left to right; for KiridoIndex 0 it goes from 297 to 175.
                If KiridoIndex = 0 Then
                    Dim p(5) As Point
                    p(0).X = 398 : p(0).Y = -90 : p(1).X = 398 : p(1).Y = -55 : p(2).X = 345 : p(2).Y = -55 : p(3).X = 345 : p(3).Y = 175 : p(4).X = 320 : p(4).Y = 175 : p(5).X = 320 : p(5).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                ElseIf KiridoIndex = 1 Then
                    Dim p(7) As Point
                    p(0).X = 398 : p(0).Y = -90 : p(1).X = 398 : p(1).Y = -55 : p(2).X = 372 : p(2).Y = -55 : p(3).X = 372 : p(3).Y = 120 : p(4).X = 345 : p(4).Y = 120 : p(5).X = 345 : p(5).Y = -55 : p(6).X = 320 : p(6).Y = -55 : p(7).X = 320 : p(7).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                ElseIf KiridoIndex = 2 Then
                    Dim p(5) As Point
                    p(0).X = 398 : p(0).Y = -90 : p(1).X = 398 : p(1).Y = 92 : p(2).X = 372 : p(2).Y = 92 : p(3).X = 372 : p(3).Y = -55 : p(4).X = 320 : p(4).Y = -55 : p(5).X = 320 : p(5).Y = -90
                    Call DrawGraphPaintPolygon(g, bairitu, p)
                End If
            End If
            g.ResetTransform()
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        End If

        mf01.Dispose()
        Return emfFilePath
    End Function
    ''' <summary>
    ''' Mファイル　09＿弾性波速度作成
    ''' </summary>
    Public Function DrawMetaFile_09(ByVal bairitu As Double, ByVal koubai As Double) As String
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        Dim InmageRect As Rectangle
        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\09弾性波速度.emf")
        Dim g As Graphics = Graphics.FromImage(mf)
        InmageRect.Width = mf01.Width * bairitu
        InmageRect.Height = mf01.Height * bairitu
        g.ResetTransform()
        g.TranslateTransform(0.0, 0)

        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)

        ' -1.0E+308 marks "no gradient chosen", and only that exact value yields the plain chart.
        ' Any other value takes the shaded path, and one that matches no branch below leaves the
        ' chart unshaded.
        If koubai = DBLNULL Then
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        Else
            ' The origin is (144, 356) in chart units. At bairitu 2 it is (288, 712).
            g.TranslateTransform(144.0 * bairitu, 356.0 * bairitu)
            Dim p(0) As Point

            ' Gradients are compared by exact Double equality, so callers must pass the literal
            ' values. A computed value such as 0.1 + 0.7 gives 0.7999999999999999 and matches no
            ' branch.
            If koubai = 0.8 Then
                ' The gradient bands stack upward as the gradient grows, and each band's top edge
                ' is the next band's bottom. The 0.8 band covers y 225–237, 0.9 covers 201–225,
                ' and 1.4 covers 110–124. The labels mark the gradient at the band's boundary
                ' lines.
                ReDim p(5)
                ' The 0.8 outline joins the strip x 248–364, from y 0 down to 225, with the band x
                ' 0–364 between 225 and 237. This lowest band therefore runs the full width.
                p(0).X = 364 : p(0).Y = 0 : p(1).X = 364 : p(1).Y = 237 : p(2).X = 0 : p(2).Y = 237 : p(3).X = 0 : p(3).Y = 225 : p(4).X = 248 : p(4).Y = 225 : p(5).X = 248 : p(5).Y = 0
            ElseIf koubai = 0.9 Then
                ReDim p(5)
                ' Each higher gradient's strip sits just left of the previous one: 0.9 uses x
                ' 244–248, 1.0 uses 236–244, 1.1 uses 227–236, 1.2 uses 210–227, 1.3 uses 184–210
                ' and 1.4 uses 64–184.
                p(0).X = 248 : p(0).Y = 0 : p(1).X = 248 : p(1).Y = 225 : p(2).X = 0 : p(2).Y = 225 : p(3).X = 0 : p(3).Y = 201 : p(4).X = 244 : p(4).Y = 201 : p(5).X = 244 : p(5).Y = 0
                ' The label sits at y 201, the top edge of this band. The 1.0 branch draws this
                ' same label again for its own lower edge.
                Call DrawString(g, bairitu, "0.9", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 201, -27.0, 0)
            ElseIf koubai = 1 Then
                ReDim p(5)
                p(0).X = 244 : p(0).Y = 0 : p(1).X = 244 : p(1).Y = 201 : p(2).X = 0 : p(2).Y = 201 : p(3).X = 0 : p(3).Y = 178 : p(4).X = 236 : p(4).Y = 178 : p(5).X = 236 : p(5).Y = 0
                Call DrawString(g, bairitu, "0.9", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 201, -27.0, 0)
                ' Both edges of the 1.0 band, 201 and 178, get labels. Because the values step by
                ' 0.1, a band's lower label repeats the upper label of the band below it.
                Call DrawString(g, bairitu, "1.0", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 178, -27.0, 0)
            ElseIf koubai = 1.1 Then
                ReDim p(5)
                p(0).X = 236 : p(0).Y = 0 : p(1).X = 236 : p(1).Y = 178 : p(2).X = 0 : p(2).Y = 178 : p(3).X = 0 : p(3).Y = 158 : p(4).X = 227 : p(4).Y = 158 : p(5).X = 227 : p(5).Y = 0
                Call DrawString(g, bairitu, "1.0", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 178, -27.0, 0)
                Call DrawString(g, bairitu, "1.1", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 158, -27.0, 0)
            ElseIf koubai = 1.2 Then
                ReDim p(5)
                p(0).X = 227 : p(0).Y = 0 : p(1).X = 227 : p(1).Y = 158 : p(2).X = 0 : p(2).Y = 158 : p(3).X = 0 : p(3).Y = 140 : p(4).X = 210 : p(4).Y = 140 : p(5).X = 210 : p(5).Y = 0
                Call DrawString(g, bairitu, "1.1", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 158, -27.0, 0)

            ElseIf koubai = 1.3 Then
                ReDim p(5)
                p(0).X = 210 : p(0).Y = 0 : p(1).X = 210 : p(1).Y = 140 : p(2).X = 0 : p(2).Y = 140 : p(3).X = 0 : p(3).Y = 124 : p(4).X = 184 : p(4).Y = 124 : p(5).X = 184 : p(5).Y = 0
                ' This 1.3 label uses an extra offset of -30. The 1.4 branch draws the same text
                ' at the same y with -27.
                Call DrawString(g, bairitu, "1.3", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 124, -30.0, 0)
            ElseIf koubai = 1.4 Then
                ReDim p(5)
                ' The 1.4 strip is the widest, 120 units from x 64 to 184. Its band between y 110
                ' and 124 is the topmost one this chart shades.
                p(0).X = 184 : p(0).Y = 0 : p(1).X = 184 : p(1).Y = 124 : p(2).X = 0 : p(2).Y = 124 : p(3).X = 0 : p(3).Y = 110 : p(4).X = 64 : p(4).Y = 110 : p(5).X = 64 : p(5).Y = 0
                Call DrawString(g, bairitu, "1.3", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 124, -27.0, 0)
                Call DrawString(g, bairitu, "1.4", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 110, -27.0, 0)
            End If
            ' The array still has one element when no gradient branch matched, and in that case
            ' nothing is shaded.
            If p.Count > 1 Then
                Call DrawGraphPaintPolygon(g, bairitu, p)
            End If
            g.ResetTransform()
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        End If
        mf01.Dispose()
        Return emfFilePath
    End Function

    ''' <summary>
    ''' Mファイル　10＿亀裂係数
    ''' </summary>
    Public Function DrawMetaFile_10(ByVal bairitu As Double, ByVal koubai As Double) As String
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        Dim InmageRect As Rectangle
        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\10亀裂係数.emf")
        Dim g As Graphics = Graphics.FromImage(mf)
        InmageRect.Width = mf01.Width * bairitu
        InmageRect.Height = mf01.Height * bairitu
        g.ResetTransform()
        g.TranslateTransform(0.0, 0)

        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)

        ' This is the same DBLNULL test as in DrawMetaFile_09, but the gradients accepted here run
        ' from 0.7 to 1.6.
        If koubai = DBLNULL Then
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        Else
            ' The origin is (181, 360) in chart units. At bairitu 0.5 it is (90.5, 180).
            g.TranslateTransform(181.0 * bairitu, 360.0 * bairitu)
            Dim p(0) As Point
            ' The separate boundary line stays at one element unless a branch fills it. Only the
            ' 0.7 band does, because its outline bottom sits at 263 instead of on the 255
            ' boundary.
            Dim p2(0) As Point
            ' The bands share edges going upward, so the top of the 0.7 band at 255 is the bottom
            ' of the 0.8 band. Gradient 1.6 is the highest band, at y 88–100.
            If koubai = 0.7 Then
                ReDim p(5)
                ' The 0.7 outline covers everything left of x 195 from y 0 down to 263, with a
                ' short slant from (195,255) to (193,263). The shaded block is therefore a single
                ' piece rather than a strip plus a band.
                p(0).X = 195 : p(0).Y = 0 : p(1).X = 195 : p(1).Y = 255 : p(2).X = 194 : p(2).Y = 256 : p(3).X = 193 : p(3).Y = 263 : p(4).X = 0 : p(4).Y = 263 : p(5).X = 0 : p(5).Y = 0
                ReDim p2(1)
                ' The line spans the full block width, x 0 to 195, at the same y of 255 that the
                ' 0.7 label uses.
                p2(0).X = 0 : p2(0).Y = 255 : p2(1).X = 195 : p2(1).Y = 255
                Call DrawString(g, bairitu, "0.7", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 255, -27.0, 0)
            ElseIf koubai = 0.8 Then
                ReDim p(8)
                ' The 0.8 shape is the strip x 195–201 down to 229, a slant from (201,229) to
                ' (195,255), and the band x 0–195 between 229 and 255.
                p(0).X = 201 : p(0).Y = 0 : p(1).X = 201 : p(1).Y = 229 : p(2).X = 199 : p(2).Y = 236 : p(3).X = 197 : p(3).Y = 246 : p(4).X = 195 : p(4).Y = 255 : p(5).X = 0 : p(5).Y = 255 : p(6).X = 0 : p(6).Y = 229 : p(7).X = 195 : p(7).Y = 229 : p(8).X = 195 : p(8).Y = 0
                Call DrawString(g, bairitu, "0.7", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 255, -27.0, 0)
                Call DrawString(g, bairitu, "0.8", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 229, -27.0, 0)
            ElseIf koubai = 0.9 Then
                ReDim p(9)
                ' Strips move right as the gradient grows: 0.9 uses x 201–208, 1.0 uses 208–216,
                ' 1.1 uses 216–225, 1.2 uses 225–235, 1.3 uses 235–246, 1.4 uses 246–259, 1.5 uses
                ' 259–278 and 1.6 uses 278–292.
                p(0).X = 208 : p(0).Y = 0 : p(1).X = 208 : p(1).Y = 205 : p(2).X = 207 : p(2).Y = 208 : p(3).X = 205 : p(3).Y = 218 : p(4).X = 202 : p(4).Y = 227 : p(5).X = 201 : p(5).Y = 229 : p(6).X = 0 : p(6).Y = 229 : p(7).X = 0 : p(7).Y = 205 : p(8).X = 201 : p(8).Y = 205 : p(9).X = 201 : p(9).Y = 0
                Call DrawString(g, bairitu, "0.9", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 205, -27.0, 0)
            ElseIf koubai = 1 Then
                ReDim p(8)
                ' The 1.0 band spans y 183–205. Its lower label 0.9 at 205 and its upper label 1.0
                ' at 183 repeat labels drawn by the neighbouring branches.
                p(0).X = 216 : p(0).Y = 0 : p(1).X = 216 : p(1).Y = 183 : p(2).X = 214 : p(2).Y = 188 : p(3).X = 210 : p(3).Y = 198 : p(4).X = 208 : p(4).Y = 205 : p(5).X = 0 : p(5).Y = 205 : p(6).X = 0 : p(6).Y = 183 : p(7).X = 208 : p(7).Y = 183 : p(8).X = 208 : p(8).Y = 0
                Call DrawString(g, bairitu, "0.9", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 205, -27.0, 0)
                Call DrawString(g, bairitu, "1.0", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 183, -27.0, 0)
            ElseIf koubai = 1.1 Then
                ReDim p(7)
                p(0).X = 225 : p(0).Y = 0 : p(1).X = 225 : p(1).Y = 163 : p(2).X = 222 : p(2).Y = 170 : p(3).X = 216 : p(3).Y = 183 : p(4).X = 0 : p(4).Y = 183 : p(5).X = 0 : p(5).Y = 163 : p(6).X = 216 : p(6).Y = 163 : p(7).X = 216 : p(7).Y = 0
                Call DrawString(g, bairitu, "1.0", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 183, -27.0, 0)
                Call DrawString(g, bairitu, "1.1", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 163, -27.0, 0)
            ElseIf koubai = 1.2 Then
                ReDim p(8)
                ' The 1.2 band spans y 145–163, and only its lower edge at 163 is labelled.
                p(0).X = 235 : p(0).Y = 0 : p(1).X = 235 : p(1).Y = 145 : p(2).X = 231 : p(2).Y = 152 : p(3).X = 226 : p(3).Y = 161 : p(4).X = 225 : p(4).Y = 163 : p(5).X = 0 : p(5).Y = 163 : p(6).X = 0 : p(6).Y = 145 : p(7).X = 225 : p(7).Y = 145 : p(8).X = 225 : p(8).Y = 0
                Call DrawString(g, bairitu, "1.1", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 163, -27.0, 0)
            ElseIf koubai = 1.3 Then
                ReDim p(8)
                p(0).X = 246 : p(0).Y = 0 : p(1).X = 246 : p(1).Y = 129 : p(2).X = 241 : p(2).Y = 135 : p(3).X = 235 : p(3).Y = 144 : p(4).X = 235 : p(4).Y = 145 : p(5).X = 0 : p(5).Y = 145 : p(6).X = 0 : p(6).Y = 129 : p(7).X = 235 : p(7).Y = 129 : p(8).X = 235 : p(8).Y = 0
                ' As in DrawMetaFile_09, the 1.3 label uses -30 here, while the 1.4 branch draws
                ' it with -27.
                Call DrawString(g, bairitu, "1.3", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 129, -30.0, 0)
            ElseIf koubai = 1.4 Then
                ReDim p(8)
                p(0).X = 259 : p(0).Y = 0 : p(1).X = 259 : p(1).Y = 114 : p(2).X = 253 : p(2).Y = 120 : p(3).X = 247 : p(3).Y = 127 : p(4).X = 246 : p(4).Y = 129 : p(5).X = 0 : p(5).Y = 129 : p(6).X = 0 : p(6).Y = 114 : p(7).X = 246 : p(7).Y = 114 : p(8).X = 246 : p(8).Y = 0
                Call DrawString(g, bairitu, "1.3", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 129, -27.0, 0)
                Call DrawString(g, bairitu, "1.4", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 114, -27.0, 0)
            ElseIf koubai = 1.5 Then
                ReDim p(9)
                p(0).X = 278 : p(0).Y = 0 : p(1).X = 278 : p(1).Y = 100 : p(2).X = 277 : p(2).Y = 101 : p(3).X = 267 : p(3).Y = 106 : p(4).X = 261 : p(4).Y = 112 : p(5).X = 259 : p(5).Y = 114 : p(6).X = 0 : p(6).Y = 114 : p(7).X = 0 : p(7).Y = 100 : p(8).X = 259 : p(8).Y = 100 : p(9).X = 259 : p(9).Y = 0
                Call DrawString(g, bairitu, "1.4", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 114, -27.0, 0)
                Call DrawString(g, bairitu, "1.5", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 100, -27.0, 0)
            ElseIf koubai = 1.6 Then
                ReDim p(7)
                ' The 1.6 outline steps at y 97 from x 292 to 284 before it reaches (278,100). Its
                ' band, y 88–100, keeps the 278 strip edge as its right end.
                p(0).X = 292 : p(0).Y = 0 : p(1).X = 292 : p(1).Y = 97 : p(2).X = 284 : p(2).Y = 97 : p(3).X = 278 : p(3).Y = 100 : p(4).X = 0 : p(4).Y = 100 : p(5).X = 0 : p(5).Y = 88 : p(6).X = 278 : p(6).Y = 88 : p(7).X = 278 : p(7).Y = 0
                Call DrawString(g, bairitu, "1.5", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 100, -27.0, 0)
                Call DrawString(g, bairitu, "1.6", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 88, -27.0, 0)
            End If
            If p.Count > 1 Then
                Call DrawGraphPaintPolygon(g, bairitu, p)
            End If
            ' Without this check, every gradient other than 0.7 would try to draw a line through a
            ' single point.
            If p2.Count > 1 Then
                Call DrawLines(g, bairitu, New Pen(DRAW_GRAPH_LINE_PAINTCOLOR, 1), p2)
            End If
            g.ResetTransform()
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        End If
        mf01.Dispose()
        Return emfFilePath
    End Function
    ''' <summary>
    ''' Mファイル　14＿花崗岩表作成
    ''' </summary>
    Public Function DrawMetaFile_14_Hyou(ByVal bairitu As Double, ByVal KubunIndex As Integer) As String
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        Dim InmageRect As Rectangle
        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\14花崗岩表.emf")
        Dim g As Graphics = Graphics.FromImage(mf)
        InmageRect.Width = mf01.Width * bairitu
        InmageRect.Height = mf01.Height * bairitu
        g.ResetTransform()
        g.TranslateTransform(0.0, 0)

        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)

        ' The table takes no KiridoIndex, so a single index selects a whole row.
        If KubunIndex = -1 Then
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        Else

            ' The origin is (37, 397). Row 0's bottom edge at y 311 is therefore 708 chart units
            ' below the top of the output before scaling.
            g.TranslateTransform(37.0 * bairitu, 397.0 * bairitu)
            Dim p(0) As Point
            ' Each row spans the full table width of 573, and rows stack upward as the index
            ' grows. Row 0 covers y 207–311 and row 4 covers 70–106, so an index above 4 shades
            ' nothing.
            If KubunIndex = 0 Then
                ' Row heights differ: 104 for row 0, then 32, 36, 33 and 36 for rows 1 to 4. Each
                ' row's bottom edge is the previous row's top edge.
                ReDim p(3)
                p(0).X = 573 : p(0).Y = 207
                p(1).X = 573 : p(1).Y = 311
                p(2).X = 0 : p(2).Y = 311
                p(3).X = 0 : p(3).Y = 207
            ElseIf KubunIndex = 1 Then
                ReDim p(3)
                p(0).X = 573 : p(0).Y = 175
                p(1).X = 573 : p(1).Y = 207
                p(2).X = 0 : p(2).Y = 207
                p(3).X = 0 : p(3).Y = 175
            ElseIf KubunIndex = 2 Then
                ReDim p(3)
                ' At bairitu 2 the origin becomes (74, 794), while this row is still passed as y
                ' 139–175 together with the factor 2.
                p(0).X = 573 : p(0).Y = 139
                p(1).X = 573 : p(1).Y = 175
                p(2).X = 0 : p(2).Y = 175
                p(3).X = 0 : p(3).Y = 139
            ElseIf KubunIndex = 3 Then
                ReDim p(3)
                p(0).X = 573 : p(0).Y = 106
                p(1).X = 573 : p(1).Y = 139
                p(2).X = 0 : p(2).Y = 139
                p(3).X = 0 : p(3).Y = 106
            ElseIf KubunIndex = 4 Then
                ReDim p(3)
                p(0).X = 573 : p(0).Y = 70
                p(1).X = 573 : p(1).Y = 106
                p(2).X = 0 : p(2).Y = 106
                p(3).X = 0 : p(3).Y = 70
            End If

            If p.Count > 1 Then
                Call DrawGraphPaintPolygon(g, bairitu, p)
            End If

            g.ResetTransform()
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        End If

        mf01.Dispose()
        Return emfFilePath
    End Function

    ''' <summary>
    ''' Mファイル　14＿花崗岩作成
    ''' </summary>
    Public Function DrawMetaFile_14(ByVal bairitu As Double, ByVal KubunIndex As Integer, ByVal KiridoIndex As Integer) As String
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        Dim InmageRect As Rectangle
        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\14花崗岩.emf")
        Dim g As Graphics = Graphics.FromImage(mf)
        InmageRect.Width = mf01.Width * bairitu
        InmageRect.Height = mf01.Height * bairitu
        g.ResetTransform()
        g.TranslateTransform(0.0, 0)

        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)

        ' This chart has five classes, 0 to 4, against the three of DrawMetaFile_01.
        If KubunIndex = -1 Or KiridoIndex = -1 Then
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        Else
            ' The columns are about 61 units wide, starting with 0–62 and 62–122. The header cell
            ' spans y -92 to -51.
            g.TranslateTransform(149.0 * bairitu, 409.0 * bairitu)
            Dim p(0) As Point
            ' Column edges run at 0, 62, 122, 183, 245 and 306. Each column splits into
            ' sub-columns about 20 units wide; for class 0 the splits are at 21 and 41.
            If KubunIndex = 0 Then
                If KiridoIndex = 0 Then
                    ReDim p(5)
                    ' Class 0 depths are 395, 395 and 338 for KiridoIndex 0 to 2.
                    p(0).X = 62 : p(0).Y = -92 : p(1).X = 62 : p(1).Y = -51 : p(2).X = 21 : p(2).Y = -51 : p(3).X = 21 : p(3).Y = 395 : p(4).X = 0 : p(4).Y = 395 : p(5).X = 0 : p(5).Y = -92
                ElseIf KiridoIndex = 1 Then
                    ReDim p(7)
                    p(0).X = 62 : p(0).Y = -92 : p(1).X = 62 : p(1).Y = -51 : p(2).X = 41 : p(2).Y = -51 : p(3).X = 41 : p(3).Y = 395 : p(4).X = 21 : p(4).Y = 395 : p(5).X = 21 : p(5).Y = -51 : p(6).X = 0 : p(6).Y = -51 : p(7).X = 0 : p(7).Y = -92
                ElseIf KiridoIndex = 2 Then
                    ReDim p(5)
                    p(0).X = 62 : p(0).Y = -92 : p(1).X = 62 : p(1).Y = 338 : p(2).X = 41 : p(2).Y = 338 : p(3).X = 41 : p(3).Y = -51 : p(4).X = 0 : p(4).Y = -51 : p(5).X = 0 : p(5).Y = -92
                End If
            ElseIf KubunIndex = 1 Then
                ' Class 1 splits at 82 and 102, with depths 364, 288 and 152. Its 212 unit drop
                ' from first to last is the steepest fall in this chart.
                If KiridoIndex = 0 Then
                    ReDim p(5)
                    p(0).X = 122 : p(0).Y = -92 : p(1).X = 122 : p(1).Y = -51 : p(2).X = 82 : p(2).Y = -51 : p(3).X = 82 : p(3).Y = 364 : p(4).X = 62 : p(4).Y = 364 : p(5).X = 62 : p(5).Y = -92
                ElseIf KiridoIndex = 1 Then
                    ReDim p(7)
                    p(0).X = 122 : p(0).Y = -92 : p(1).X = 122 : p(1).Y = -51 : p(2).X = 102 : p(2).Y = -51 : p(3).X = 102 : p(3).Y = 288 : p(4).X = 82 : p(4).Y = 288 : p(5).X = 82 : p(5).Y = -51 : p(6).X = 62 : p(6).Y = -51 : p(7).X = 62 : p(7).Y = -92
                ElseIf KiridoIndex = 2 Then
                    ReDim p(5)
                    p(0).X = 122 : p(0).Y = -92 : p(1).X = 122 : p(1).Y = 152 : p(2).X = 102 : p(2).Y = 152 : p(3).X = 102 : p(3).Y = -51 : p(4).X = 62 : p(4).Y = -51 : p(5).X = 62 : p(5).Y = -92
                End If
            ElseIf KubunIndex = 2 Then
                ' Class 2 splits at 143 and 163, with depths 258, 157 and 115.
                If KiridoIndex = 0 Then
                    ReDim p(5)
                    p(0).X = 183 : p(0).Y = -92 : p(1).X = 183 : p(1).Y = -51 : p(2).X = 143 : p(2).Y = -51 : p(3).X = 143 : p(3).Y = 258 : p(4).X = 122 : p(4).Y = 258 : p(5).X = 122 : p(5).Y = -92
                ElseIf KiridoIndex = 1 Then
                    ReDim p(7)
                    p(0).X = 183 : p(0).Y = -92 : p(1).X = 183 : p(1).Y = -51 : p(2).X = 163 : p(2).Y = -51 : p(3).X = 163 : p(3).Y = 157 : p(4).X = 143 : p(4).Y = 157 : p(5).X = 143 : p(5).Y = -51 : p(6).X = 122 : p(6).Y = -51 : p(7).X = 122 : p(7).Y = -92
                ElseIf KiridoIndex = 2 Then
                    ReDim p(5)
                    p(0).X = 183 : p(0).Y = -92 : p(1).X = 183 : p(1).Y = 115 : p(2).X = 163 : p(2).Y = 115 : p(3).X = 163 : p(3).Y = -51 : p(4).X = 122 : p(4).Y = -51 : p(5).X = 122 : p(5).Y = -92
                End If
            ElseIf KubunIndex = 3 Then
                ' Class 3 splits at 204 and 223, with depths 175, 123 and 73.
                If KiridoIndex = 0 Then
                    ReDim p(5)
                    p(0).X = 245 : p(0).Y = -92 : p(1).X = 245 : p(1).Y = -51 : p(2).X = 204 : p(2).Y = -51 : p(3).X = 204 : p(3).Y = 175 : p(4).X = 183 : p(4).Y = 175 : p(5).X = 183 : p(5).Y = -92
                ElseIf KiridoIndex = 1 Then
                    ReDim p(7)
                    p(0).X = 245 : p(0).Y = -92 : p(1).X = 245 : p(1).Y = -51 : p(2).X = 223 : p(2).Y = -51 : p(3).X = 223 : p(3).Y = 123 : p(4).X = 204 : p(4).Y = 123 : p(5).X = 204 : p(5).Y = -51 : p(6).X = 183 : p(6).Y = -51 : p(7).X = 183 : p(7).Y = -92
                ElseIf KiridoIndex = 2 Then
                    ReDim p(5)
                    p(0).X = 245 : p(0).Y = -92 : p(1).X = 245 : p(1).Y = 73 : p(2).X = 223 : p(2).Y = 73 : p(3).X = 223 : p(3).Y = -51 : p(4).X = 183 : p(4).Y = -51 : p(5).X = 183 : p(5).Y = -92
                End If
            ElseIf KubunIndex = 4 Then
                ' Class 4 defines only KiridoIndex 0 and 1. KiridoIndex 2 leaves the one-element
                ' array, so the guard below skips drawing.
                If KiridoIndex = 0 Then
                    ' Class 4 splits at 267 and 287, with depths 135 and 73 for its two defined
                    ' sub-columns.
                    ReDim p(5)
                    p(0).X = 306 : p(0).Y = -92 : p(1).X = 306 : p(1).Y = -51 : p(2).X = 267 : p(2).Y = -51 : p(3).X = 267 : p(3).Y = 135 : p(4).X = 245 : p(4).Y = 135 : p(5).X = 245 : p(5).Y = -92
                ElseIf KiridoIndex = 1 Then
                    ReDim p(7)
                    p(0).X = 306 : p(0).Y = -92 : p(1).X = 306 : p(1).Y = -51 : p(2).X = 287 : p(2).Y = -51 : p(3).X = 287 : p(3).Y = 73 : p(4).X = 267 : p(4).Y = 73 : p(5).X = 267 : p(5).Y = -51 : p(6).X = 245 : p(6).Y = -51 : p(7).X = 245 : p(7).Y = -92
                End If
            End If
            ' A KubunIndex above 4 also leaves p untouched, so this one guard covers both an
            ' unknown class and an unknown sub-column.
            If p.Count > 1 Then
                Call DrawGraphPaintPolygon(g, bairitu, p)
            End If
            g.ResetTransform()
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        End If

        mf01.Dispose()
        Return emfFilePath
    End Function


    ''' <summary>
    ''' Mファイル　15＿断層破砕帯作成
    ''' </summary>
    Public Function DrawMetaFile_15(ByVal bairitu As Double, ByVal KubunIndex As Integer, ByVal KiridoIndex As Integer) As String
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        Dim InmageRect As Rectangle
        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\15断層破砕帯.emf")
        Dim g As Graphics = Graphics.FromImage(mf)
        InmageRect.Width = mf01.Width * bairitu
        InmageRect.Height = mf01.Height * bairitu
        g.ResetTransform()
        g.TranslateTransform(0.0, 0)

        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)

        If KubunIndex = -1 Or KiridoIndex = -1 Then
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        Else
            ' The origin is (77, 438). At bairitu 2 it is (154, 876).
            g.TranslateTransform(77.0 * bairitu, 438.0 * bairitu)
            ' Header bands sit at y -94 to -45 over columns x 0–130, 130–268 and 268–404. Class 2
            ' also accepts KiridoIndex 3, while classes 0 and 1 stop at 2.
            Select Case KubunIndex
                Case 0
                    If KiridoIndex = 0 Then
                        Dim p(7) As Point
                        ' The slanted lower edge ends at y 303, below the 262 boundary, so that
                        ' boundary is drawn as its own line.
                        p(0).X = 21 : p(0).Y = 0 : p(1).X = 21 : p(1).Y = 262 : p(2).X = 17 : p(2).Y = 272 : p(3).X = 13 : p(3).Y = 283 : p(4).X = 10 : p(4).Y = 294 : p(5).X = 9 : p(5).Y = 303 : p(6).X = 0 : p(6).Y = 303 : p(7).X = 0 : p(7).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                        Dim p2(1) As Point
                        ' The line spans x 0–21, the strip width, at the 262 boundary. The
                        ' KiridoIndex 1 band uses that boundary as its lower edge.
                        p2(0).X = 0 : p2(0).Y = 262 : p2(1).X = 21 : p2(1).Y = 262
                        Call DrawLines(g, bairitu, New Pen(DRAW_GRAPH_LINE_PAINTCOLOR, 1), p2)
                    ElseIf KiridoIndex = 1 Then
                        Dim p(10) As Point
                        ' The strip x 21–57 runs down to 220, a curve reaches (21,262), and the
                        ' band x 0–21 lies between 220 and 262.
                        p(0).X = 57 : p(0).Y = 0 : p(1).X = 57 : p(1).Y = 220 : p(2).X = 50 : p(2).Y = 225 : p(3).X = 41 : p(3).Y = 233 : p(4).X = 34 : p(4).Y = 242 : p(5).X = 26 : p(5).Y = 252 : p(6).X = 21 : p(6).Y = 262 : p(7).X = 0 : p(7).Y = 262 : p(8).X = 0 : p(8).Y = 220 : p(9).X = 21 : p(9).Y = 220 : p(10).X = 21 : p(10).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    ElseIf KiridoIndex = 2 Then
                        Dim p(12) As Point
                        ' The strip x 57–123 runs down to 196, a curve reaches (57,220), and the
                        ' band x 0–57 lies between 188 and 220. The band's top therefore sits
                        ' above the point where the curve begins.
                        p(0).X = 123 : p(0).Y = 0 : p(1).X = 123 : p(1).Y = 196 : p(2).X = 112 : p(2).Y = 198 : p(3).X = 101 : p(3).Y = 200 : p(4).X = 90 : p(4).Y = 203 : p(5).X = 79 : p(5).Y = 208 : p(6).X = 69 : p(6).Y = 212 _
                        : p(7).X = 59 : p(7).Y = 218 : p(8).X = 57 : p(8).Y = 220 : p(9).X = 0 : p(9).Y = 220 : p(10).X = 0 : p(10).Y = 188 : p(11).X = 57 : p(11).Y = 188 : p(12).X = 57 : p(12).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    End If
                    Dim p3(3) As Point
                    ' A KiridoIndex of 3 in class 0 reaches this cell without drawing a region,
                    ' because only the Case 2 block tests for 3.
                    p3(0).X = 0 : p3(0).Y = -94 : p3(1).X = 130 : p3(1).Y = -94 : p3(2).X = 130 : p3(2).Y = -45 : p3(3).X = 0 : p3(3).Y = -45
                    Call DrawGraphPaintPolygon(g, bairitu, p3)

                ' Classes 1 and 2 share the boundaries y 220, 188 and 152, so the same KiridoIndex
                ' puts the band at the same height in both columns. Class 0 sits one step lower,
                ' with bands at 220–262 and 188–220.
                Case 1
                    If KiridoIndex = 0 Then
                        Dim p(7) As Point
                        ' This outline starts partway along the curved edge instead of at y 0, but
                        ' it still encloses the band from x 130 to 161. The line at y 220 marks
                        ' the boundary the outline does not follow.
                        p(0).X = 161 : p(0).Y = 220 : p(1).X = 158 : p(1).Y = 224 : p(2).X = 152 : p(2).Y = 233 : p(3).X = 147 : p(3).Y = 244 : p(4).X = 144 : p(4).Y = 252 : p(5).X = 130 : p(5).Y = 252 : p(6).X = 130 : p(6).Y = 0 : p(7).X = 161 : p(7).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                        Dim p2(1) As Point
                        ' The line spans x 130–161, the strip width, at y 220.
                        p2(0).X = 130 : p2(0).Y = 220 : p2(1).X = 161 : p2(1).Y = 220
                        Call DrawLines(g, bairitu, New Pen(DRAW_GRAPH_LINE_PAINTCOLOR, 1), p2)
                    ElseIf KiridoIndex = 1 Then
                        Dim p(9) As Point
                        ' The strip x 161–189 runs down to 188, a curve reaches (161,220), and the
                        ' band x 130–161 lies between 188 and 220.
                        p(0).X = 189 : p(0).Y = 0 : p(1).X = 189 : p(1).Y = 188 : p(2).X = 181 : p(2).Y = 196 : p(3).X = 174 : p(3).Y = 203 : p(4).X = 165 : p(4).Y = 214 : p(5).X = 161 : p(5).Y = 220 : p(6).X = 130 : p(6).Y = 220 : p(7).X = 130 : p(7).Y = 188 : p(8).X = 161 : p(8).Y = 188 : p(9).X = 161 : p(9).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    ElseIf KiridoIndex = 2 Then
                        Dim p(12) As Point
                        ' The strip x 189–241 runs down to 152, a curve ends at (189,188), and the
                        ' band x 130–189 lies between 152 and 188.
                        p(0).X = 241 : p(0).Y = 0 : p(1).X = 241 : p(1).Y = 152 : p(2).X = 236 : p(2).Y = 155 : p(3).X = 226 : p(3).Y = 160 : p(4).X = 215 : p(4).Y = 166 : p(5).X = 206 : p(5).Y = 173 : p(6).X = 196 : p(6).Y = 182 : p(7).X = 189 : p(7).Y = 188 : p(8).X = 189 : p(8).Y = 188 : p(9).X = 130 : p(9).Y = 188 : p(10).X = 130 : p(10).Y = 152 : p(11).X = 189 : p(11).Y = 152 : p(12).X = 189 : p(12).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    End If
                    Dim p3(3) As Point
                    p3(0).X = 130 : p3(0).Y = -94 : p3(1).X = 268 : p3(1).Y = -94 : p3(2).X = 268 : p3(2).Y = -45 : p3(3).X = 130 : p3(3).Y = -45
                    Call DrawGraphPaintPolygon(g, bairitu, p3)
                Case 2
                    If KiridoIndex = 0 Then
                        Dim p(5) As Point
                        ' Six points: the strip x 268–281 down to 220, a short slant to (275,235),
                        ' and a return along 235 to x 268.
                        p(0).X = 281 : p(0).Y = 0 : p(1).X = 281 : p(1).Y = 220 : p(2).X = 278 : p(2).Y = 226 : p(3).X = 275 : p(3).Y = 235 : p(4).X = 268 : p(4).Y = 235 : p(5).X = 268 : p(5).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                        Dim p2(1) As Point
                        p2(0).X = 268 : p2(0).Y = 220 : p2(1).X = 281 : p2(1).Y = 220
                        Call DrawLines(g, bairitu, New Pen(DRAW_GRAPH_LINE_PAINTCOLOR, 1), p2)
                    ElseIf KiridoIndex = 1 Then
                        Dim p(9) As Point
                        ' The strip x 281–302 runs down to 188, a curve reaches (281,220), and the
                        ' band x 268–281 lies between 188 and 220.
                        p(0).X = 302 : p(0).Y = 0 : p(1).X = 302 : p(1).Y = 188 : p(2).X = 296 : p(2).Y = 196 : p(3).X = 290 : p(3).Y = 206 : p(4).X = 284 : p(4).Y = 216 : p(5).X = 281 : p(5).Y = 220 : p(6).X = 268 : p(6).Y = 220 : p(7).X = 268 : p(7).Y = 188 : p(8).X = 281 : p(8).Y = 188 : p(9).X = 281 : p(9).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    ElseIf KiridoIndex = 2 Then
                        Dim p(11) As Point
                        ' The strip x 302–336 runs down to 152, a curve reaches (302,188), and the
                        ' band x 268–302 lies between 152 and 188.
                        p(0).X = 336 : p(0).Y = 0 : p(1).X = 336 : p(1).Y = 152 : p(2).X = 335 : p(2).Y = 153 : p(3).X = 326 : p(3).Y = 161 : p(4).X = 319 : p(4).Y = 169 : p(5).X = 311 : p(5).Y = 178 : p(6).X = 304 : p(6).Y = 186 : p(7).X = 302 : p(7).Y = 188 : p(8).X = 268 : p(8).Y = 188 : p(9).X = 268 : p(9).Y = 152 : p(10).X = 302 : p(10).Y = 152 : p(11).X = 302 : p(11).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    ElseIf KiridoIndex = 3 Then
                        Dim p(11) As Point
                        ' The strip x 336–390 runs down to 115, a curve reaches (336,152), and the
                        ' band x 268–336 lies between 115 and 152. That band is the highest one in
                        ' this chart.
                        p(0).X = 390 : p(0).Y = 0 : p(1).X = 390 : p(1).Y = 115 : p(2).X = 382 : p(2).Y = 120 : p(3).X = 372 : p(3).Y = 125 : p(4).X = 362 : p(4).Y = 132 : p(5).X = 353 : p(5).Y = 138 : p(6).X = 344 : p(6).Y = 146 : p(7).X = 336 : p(7).Y = 152 : p(8).X = 268 : p(8).Y = 152 : p(9).X = 268 : p(9).Y = 115 : p(10).X = 336 : p(10).Y = 115 : p(11).X = 336 : p(11).Y = 0
                        Call DrawGraphPaintPolygon(g, bairitu, p)
                    End If
                    Dim p3(3) As Point
                    p3(0).X = 268 : p3(0).Y = -94 : p3(1).X = 404 : p3(1).Y = -94 : p3(2).X = 404 : p3(2).Y = -45 : p3(3).X = 268 : p3(3).Y = -45
                    Call DrawGraphPaintPolygon(g, bairitu, p3)
            End Select
            g.ResetTransform()
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        End If

        mf01.Dispose()
        Return emfFilePath
    End Function

    ''' <summary>
    ''' Mファイル　16＿明瞭な断層作成
    ''' </summary>
    Public Function DrawMetaFile_16(ByVal bairitu As Double, ByVal koubai As Double, ByVal AlphaDash As Double) As String
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        Dim InmageRect As Rectangle
        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\16明瞭な断層.emf")
        Dim g As Graphics = Graphics.FromImage(mf)
        InmageRect.Width = mf01.Width * bairitu
        InmageRect.Height = mf01.Height * bairitu
        g.ResetTransform()
        g.TranslateTransform(0.0, 0)

        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)

        ' AlphaDash is not checked here, so a DBLNULL gradient gives the plain chart whatever
        ' AlphaDash holds.
        If koubai = DBLNULL Then
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        Else
            ' Labels for the "< 25" family sit at x 0 with a -27 offset. Labels for the other
            ' family sit at x 330 with an offset of 5.
            g.TranslateTransform(371.0 * bairitu, 456.0 * bairitu)
            Dim p(0) As Point
            ' Branches are tested top to bottom, and AlphaDash of exactly 25 satisfies neither "<
            ' 25" nor "> 25". With gradient 0.8, 1 or 1.2 that leaves the chart unshaded. With 0.6
            ' it falls through to the plain 0.6 branch further down. The "< 25" branches must stay
            ' ahead of the plain 0.6 branch, or they would never be reached.
            If koubai = 0.6 And AlphaDash < 25 Then
                ReDim p(7)
                ' The 0.6 "< 25" outline is a one-unit strip x 46–47 down to y 219, plus the band
                ' x 0–46 between 219 and 231.
                p(0).X = 47 : p(0).Y = 0 : p(1).X = 47 : p(1).Y = 219 : p(2).X = 47 : p(2).Y = 223 : p(3).X = 46 : p(3).Y = 231 : p(4).X = 0 : p(4).Y = 231
                p(5).X = 0 : p(5).Y = 219 : p(6).X = 46 : p(6).Y = 219 : p(7).X = 46 : p(7).Y = 0
                Call DrawString(g, bairitu, "0.6", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 219, -27.0, 0)
            ElseIf koubai = 0.8 And AlphaDash < 25 Then
                ReDim p(9)
                ' Strips of the "< 25" family move right as the gradient rises: 0.8 uses x 47–55,
                ' 1.0 uses 55–67 and 1.2 uses 67–87. Each of their bands runs left to x 0.
                p(0).X = 55 : p(0).Y = 0 : p(1).X = 55 : p(1).Y = 190 : p(2).X = 53 : p(2).Y = 196 : p(3).X = 49 : p(3).Y = 208 : p(4).X = 48 : p(4).Y = 217
                p(5).X = 47 : p(5).Y = 219 : p(6).X = 0 : p(6).Y = 219 : p(7).X = 0 : p(7).Y = 190 : p(8).X = 47 : p(8).Y = 190 : p(9).X = 47 : p(9).Y = 0
                Call DrawString(g, bairitu, "0.6", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 219, -27.0, 0)
                Call DrawString(g, bairitu, "0.8", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 190, -27.0, 0)
            ElseIf koubai = 1 And AlphaDash < 25 Then
                ReDim p(8)
                p(0).X = 67 : p(0).Y = 0 : p(1).X = 67 : p(1).Y = 167 : p(2).X = 63 : p(2).Y = 173 : p(3).X = 57 : p(3).Y = 184 : p(4).X = 55 : p(4).Y = 190
                p(5).X = 0 : p(5).Y = 190 : p(6).X = 0 : p(6).Y = 167 : p(7).X = 55 : p(7).Y = 167 : p(8).X = 55 : p(8).Y = 0
                Call DrawString(g, bairitu, "0.8", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 190, -27.0, 0)
                Call DrawString(g, bairitu, "1.0", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 167, -27.0, 0)
            ElseIf koubai = 1.2 And AlphaDash < 25 Then
                ReDim p(8)
                p(0).X = 87 : p(0).Y = 0 : p(1).X = 87 : p(1).Y = 147 : p(2).X = 80 : p(2).Y = 153 : p(3).X = 70 : p(3).Y = 162 : p(4).X = 67 : p(4).Y = 167
                p(5).X = 0 : p(5).Y = 167 : p(6).X = 0 : p(6).Y = 147 : p(7).X = 67 : p(7).Y = 147 : p(8).X = 67 : p(8).Y = 0
                Call DrawString(g, bairitu, "1.0", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 167, -27.0, 0)
                Call DrawString(g, bairitu, "1.2", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 0, 147, -27.0, 0)
            ElseIf koubai = 1.4 Then
                ReDim p(5)
                p(0).X = 138 : p(0).Y = 0 : p(1).X = 138 : p(1).Y = 132 : p(2).X = 330 : p(2).Y = 132 : p(3).X = 330 : p(3).Y = 147 : p(4).X = 87 : p(4).Y = 147 : p(5).X = 87 : p(5).Y = 0
                Call DrawString(g, bairitu, "1.2", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 147, 5, 0)
                Call DrawString(g, bairitu, "1.4", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 132, 5, 0)
            ElseIf koubai = 1.2 And AlphaDash > 25 Then
                ReDim p(9)
                ' The "> 25" bands extend right to x 330 instead of left to 0, and each has a
                ' slanted left edge. For 1.2 the outline slopes from (165,167) through (159,160)
                ' and (146,151) to (138,147).
                p(0).X = 165 : p(0).Y = 0 : p(1).X = 165 : p(1).Y = 147 : p(2).X = 330 : p(2).Y = 147 : p(3).X = 330 : p(3).Y = 167 : p(4).X = 165 : p(4).Y = 167 : p(5).X = 159 : p(5).Y = 160 : p(6).X = 146 : p(6).Y = 151 : p(7).X = 142 : p(7).Y = 149 : p(8).X = 138 : p(8).Y = 147 : p(9).X = 138 : p(9).Y = 0
                Call DrawString(g, bairitu, "1.0", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 167, 5, 0)
                Call DrawString(g, bairitu, "1.2", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 147, 5, 0)
            ElseIf koubai = 1 And AlphaDash > 25 Then
                ReDim p(6)
                p(0).X = 189 : p(0).Y = 0 : p(1).X = 189 : p(1).Y = 167 : p(2).X = 330 : p(2).Y = 167 : p(3).X = 330 : p(3).Y = 190 : p(4).X = 189 : p(4).Y = 190 : p(5).X = 165 : p(5).Y = 167 : p(6).X = 165 : p(6).Y = 0
                Call DrawString(g, bairitu, "0.8", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 190, 5, 0)
                Call DrawString(g, bairitu, "1.0", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 167, 5, 0)
            ElseIf koubai = 0.8 And AlphaDash > 25 Then
                ReDim p(6)
                ' The strip x 189–217 runs down to 190, and the band 190–219 extends out to x 330,
                ' slanting back from (217,219) to (189,190).
                p(0).X = 217 : p(0).Y = 0 : p(1).X = 217 : p(1).Y = 190 : p(2).X = 330 : p(2).Y = 190 : p(3).X = 330 : p(3).Y = 219 : p(4).X = 217 : p(4).Y = 219 : p(5).X = 189 : p(5).Y = 190 : p(6).X = 189 : p(6).Y = 0
                Call DrawString(g, bairitu, "0.6", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 219, 5, 0)
                Call DrawString(g, bairitu, "0.8", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 190, 5, 0)
            ElseIf koubai = 0.6 Then
                ReDim p(6)
                ' This branch also serves 0.6 with an AlphaDash of 25 or more. It uses the strip x
                ' 217–250 and the band 219–252 out to x 330.
                p(0).X = 250 : p(0).Y = 0 : p(1).X = 250 : p(1).Y = 219 : p(2).X = 330 : p(2).Y = 219 : p(3).X = 330 : p(3).Y = 252 : p(4).X = 250 : p(4).Y = 252 : p(5).X = 217 : p(5).Y = 219 : p(6).X = 217 : p(6).Y = 0
                Call DrawString(g, bairitu, "0.4", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 252, 5, 0)
                Call DrawString(g, bairitu, "0.6", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 219, 5, 0)
            ElseIf koubai = 0.4 Then
                ReDim p(6)
                ' Gradient 0.4 has no AlphaDash test. It uses the strip x 250–275 and the band
                ' 252–278, and only the 252 edge is labelled.
                p(0).X = 275 : p(0).Y = 0 : p(1).X = 275 : p(1).Y = 252 : p(2).X = 330 : p(2).Y = 252 : p(3).X = 330 : p(3).Y = 278 : p(4).X = 275 : p(4).Y = 278 : p(5).X = 250 : p(5).Y = 252 : p(6).X = 250 : p(6).Y = 0
                Call DrawString(g, bairitu, "0.4", GraphFontStyle, New SolidBrush(DRAW_GRAPH_STRING_COLOR), 330, 252, 5, 0)
            End If
            If p.Count > 1 Then
                Call DrawGraphPaintPolygon(g, bairitu, p)
            End If
            g.ResetTransform()
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        End If
        mf01.Dispose()
        Return emfFilePath
    End Function

    ''' <summary>
    ''' Mファイル　17＿流れ盤
    ''' </summary>
    Public Function DrawMetaFile_17(ByVal bairitu As Double, ByVal koubai As Double) As String
        Dim emfFilePath As String = GetAppPath() & "\" & OUTIMAGEEMF_FILENAME
        Dim InmageRect As Rectangle
        Dim mf As Imaging.Metafile = CreateMetafile(emfFilePath)
        Dim mf01 As Imaging.Metafile = New Imaging.Metafile(GetAppPath() & "\Image\17流れ盤.emf")
        Dim g As Graphics = Graphics.FromImage(mf)
        InmageRect.Width = mf01.Width * bairitu
        InmageRect.Height = mf01.Height * bairitu
        g.ResetTransform()
        g.TranslateTransform(0.0, 0)

        Call DrawAreaLeftTopPoint(g, bairitu, 0, 0)

        If koubai = DBLNULL Then
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        Else
            ' The origin is (60, 435). At bairitu 2 it is (120, 870).
            g.TranslateTransform(60.0 * bairitu, 435.0 * bairitu)
            Dim p(0) As Point
            ' Bands move down the chart as the gradient decreases: 1.8 covers y 103–126, 1.6
            ' covers 126–159, 1.4 covers 159–197 and 1.2 covers 197–232. Only these four values
            ' shade anything, and the 1.2 band reaches x 557.
            If koubai = 1.8 Then
                ReDim p(5)
                ' The 1.8 outline joins the strip x 52–170, from y 0 down to 103, with the band x
                ' 0–170 between 103 and 126.
                p(0).X = 170 : p(0).Y = 0 : p(1).X = 170 : p(1).Y = 126 : p(2).X = 0 : p(2).Y = 126 : p(3).X = 0 : p(3).Y = 103 : p(4).X = 52 : p(4).Y = 103 : p(5).X = 52 : p(5).Y = 0

            ElseIf koubai = 1.6 Then
                ReDim p(5)
                ' Each lower gradient's strip starts at the previous strip's right edge: 1.6 uses
                ' x 170–232, 1.4 uses 232–297 and 1.2 uses 297–557.
                p(0).X = 232 : p(0).Y = 0 : p(1).X = 232 : p(1).Y = 159 : p(2).X = 0 : p(2).Y = 159 : p(3).X = 0 : p(3).Y = 126 : p(4).X = 170 : p(4).Y = 126 : p(5).X = 170 : p(5).Y = 0
            ElseIf koubai = 1.4 Then
                ReDim p(5)
                p(0).X = 297 : p(0).Y = 0 : p(1).X = 297 : p(1).Y = 197 : p(2).X = 0 : p(2).Y = 197 : p(3).X = 0 : p(3).Y = 159 : p(4).X = 232 : p(4).Y = 159 : p(5).X = 232 : p(5).Y = 0
            ElseIf koubai = 1.2 Then
                ReDim p(5)
                p(0).X = 557 : p(0).Y = 0 : p(1).X = 557 : p(1).Y = 232 : p(2).X = 0 : p(2).Y = 232 : p(3).X = 0 : p(3).Y = 197 : p(4).X = 297 : p(4).Y = 197 : p(5).X = 297 : p(5).Y = 0
            End If
            ' This function draws no labels or boundary lines, so the polygon is the only shading
            ' it records.
            If p.Count > 1 Then
                Call DrawGraphPaintPolygon(g, bairitu, p)
            End If
            g.ResetTransform()
            g.DrawImage(mf01, InmageRect)
            g.Dispose()
            mf.Dispose()
        End If

        mf01.Dispose()
        Return emfFilePath
    End Function

End Module
