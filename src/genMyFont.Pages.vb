' Renders 16 by 16 grids of characters into a square bitmap, either as an on-screen preview or as
' a series of PNG pages written to a timestamped folder under the application directory. Every
' path builds fresh bmp and g fields, then calls drawPage, which fills the grid, picks a font per
' character and assigns the bitmap to resultpic. Saving reads resultpic.Image, so drawPage must
' run before it. The preview reads its settings from the controls, while produceBtn_Click copies
' the renderer, fonts and choices into fields before handing the work to threads. bmp, g, the font
' fields and resultpic are shared by the preview and the generating threads.
Imports System.Threading

Partial Public Class genMyFont
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a fresh bitmap and graphics at the current resultSize and sets the renderer and all
    ''' four fonts from the controls before drawing, so every change made since the last preview is
    ''' picked up.
    ''' </summary>
    Private Sub previewBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles previewBtn.Click
        bmp = New Bitmap(resultSize, resultSize)
        g = Graphics.FromImage(bmp)
        ' The combo box index maps, in order, to five text rendering hints; any other index leaves
        ' the Graphics default in place.
        Select Case renderingMethod.SelectedIndex
            Case 0
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            Case 1
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAliasGridFit
            Case 2
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
            Case 3
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.SingleBitPerPixel
            Case 4
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        End Select

        If checkBold.Checked = True Then
            myFontStyle = FontStyle.Bold
        Else
            myFontStyle = FontStyle.Regular
        End If

        ' All four fonts use world units, so with the default transform their sizes are in bitmap
        ' pixels; the bold setting applies to every font at once.
        myFont = New Font(fontList.Text, Convert.ToSingle(fontSizePt.Value), myFontStyle, GraphicsUnit.World, 2)
        myFontTrad = New Font(tradFontList.Text, Convert.ToSingle(fontSizePtTrad.Value), myFontStyle, GraphicsUnit.World, 2)
        myFontUni = New Font(uniFontList.Text, Convert.ToSingle(fontSizePtUni.Value), myFontStyle, GraphicsUnit.World, 2)
        myFontEng = New Font(fontListEng.Text, Convert.ToSingle(fontSizePtEng.Value), myFontStyle, GraphicsUnit.World, 2)

        Dim page As Integer = 0
        If showEnglish.Checked = True Then
            page = 0
        Else
            ' 78 is page 0x4E, so without showEnglish the preview opens on the code points from
            ' U+4E00; with it, the preview shows page 0.
            page = 94 - 16
        End If
        drawPage(page, renderOnlyBasic.Checked, charBIG5.Checked, tradFontSel.SelectedIndex, charUnicode.Checked, uniFontSel.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Draws the page on g and bmp and shows it. The preview passes the state of its controls,
    ''' the generating threads the values that produceBtn_Click captured.
    ''' </summary>
    Sub drawPage(ByVal page As Integer, ByVal onlyBasic As Boolean, ByVal drawBig5 As Boolean, ByVal big5Sel As Integer, ByVal drawUni As Boolean, ByVal uniSel As Integer)
        Dim cubeSize As Double
        g.FillRectangle(brushGray, 0, 0, resultSize, resultSize)
        ' Each cell is a sixteenth of the side, 32 px at 512 and 16 px at 256, matching the 16 by
        ' 16 loops below.
        cubeSize = resultSize / 16
        Dim p As Integer = 0
        Dim q As Integer = 0
        Dim character As String = ""
        Dim charOffset As Integer = 0
        ' Runs exactly one page, the one passed in.
        For h = page To page
            For p = 0 To 15
                For q = 0 To 15
                    ' Since 78*256 is 19968, this reduces to h*256 + p*16 + q: page h holds the
                    ' 256 code points hh00 to hhFF, row p gives the middle hex digit and column q
                    ' the last. For h=78, p=1, q=2 the code is 0x4E12.
                    character = ChrW(19968 + (h - 78) * 256 + p * 16 + q)
                    ' Page 0 uses the English font and its own offsets; nine listed characters get
                    ' an extra horizontal shift from their own numeric control, and all others get
                    ' none.
                    If h = 0 Then
                        If character = "{" Then
                            charOffset = Convert.ToInt32(nud0.Value)
                        ElseIf character = "}" Then
                            charOffset = Convert.ToInt32(nud1.Value)
                        ElseIf character = "[" Then
                            charOffset = Convert.ToInt32(nud2.Value)
                        ElseIf character = "]" Then
                            charOffset = Convert.ToInt32(nud3.Value)
                        ElseIf character = "(" Then
                            charOffset = Convert.ToInt32(nud4.Value)
                        ElseIf character = ")" Then
                            charOffset = Convert.ToInt32(nud5.Value)
                        ElseIf character = "_" Then
                            charOffset = Convert.ToInt32(nud6.Value)
                        ElseIf character = "\" Then
                            charOffset = Convert.ToInt32(nud7.Value)
                        ElseIf character = "j" Then
                            charOffset = Convert.ToInt32(nud8.Value)
                        Else
                            charOffset = 0
                        End If
                        ' With onlyBasic, only rows 2 to 7 are drawn, which are codes 0x20 to
                        ' 0x7F; the rest of page 0 stays background.
                        If onlyBasic = True Then
                            If p >= 2 And p <= 7 Then
                                g.DrawString(character, myFontEng, brushWhite, q * cubeSize + Convert.ToDouble(xOffSetSizeEng.Value) + charOffset, p * cubeSize + Convert.ToDouble(yOffSetSizeEng.Value), StringFormat.GenericTypographic)
                            End If
                        Else
                            g.DrawString(character, myFontEng, brushWhite, q * cubeSize + Convert.ToDouble(xOffSetSizeEng.Value) + charOffset, p * cubeSize + Convert.ToDouble(yOffSetSizeEng.Value), StringFormat.GenericTypographic)
                        End If
                    Else
                        ' The order of the tests decides the font: a GB2312 character always uses
                        ' myFont, a Big5-only one follows the Big5 choice, and everything else
                        ' follows the Unicode choice. In either choice, index 0, 1 or 2 selects
                        ' myFont, myFontTrad or myFontUni, each with that font's own offsets.
                        If IsGB2312(character) Then 'GB2312
                            g.DrawString(character, myFont, brushWhite, q * cubeSize + Convert.ToDouble(xOffSetSize.Value), p * cubeSize + Convert.ToDouble(yOffSetSize.Value), StringFormat.GenericTypographic)
                        ElseIf IsBIG5(character) Then
                            ' When drawBig5 is False, or big5Sel is outside 0 to 2, the cell is
                            ' left empty.
                            If drawBig5 = True Then
                                Select Case big5Sel
                                    Case 0
                                        g.DrawString(character, myFont, brushWhite, q * cubeSize + Convert.ToDouble(xOffSetSize.Value), p * cubeSize + Convert.ToDouble(yOffSetSize.Value), StringFormat.GenericTypographic)
                                    Case 1
                                        g.DrawString(character, myFontTrad, brushWhite, q * cubeSize + Convert.ToDouble(xOffSetSizeTrad.Value), p * cubeSize + Convert.ToDouble(yOffSetSizeTrad.Value), StringFormat.GenericTypographic)
                                    Case 2
                                        g.DrawString(character, myFontUni, brushWhite, q * cubeSize + Convert.ToDouble(xOffSetSizeUni.Value), p * cubeSize + Convert.ToDouble(yOffSetSizeUni.Value), StringFormat.GenericTypographic)
                                End Select
                            End If
                        Else
                            ' Characters that neither code page maps, including unassigned code
                            ' points, land here and are drawn only when drawUni is set.
                            If drawUni = True Then
                                Select Case uniSel
                                    Case 0
                                        g.DrawString(character, myFont, brushWhite, q * cubeSize + Convert.ToDouble(xOffSetSize.Value), p * cubeSize + Convert.ToDouble(yOffSetSize.Value), StringFormat.GenericTypographic)
                                    Case 1
                                        g.DrawString(character, myFontTrad, brushWhite, q * cubeSize + Convert.ToDouble(xOffSetSizeTrad.Value), p * cubeSize + Convert.ToDouble(yOffSetSizeTrad.Value), StringFormat.GenericTypographic)
                                    Case 2
                                        g.DrawString(character, myFontUni, brushWhite, q * cubeSize + Convert.ToDouble(xOffSetSizeUni.Value), p * cubeSize + Convert.ToDouble(yOffSetSizeUni.Value), StringFormat.GenericTypographic)
                                End Select
                            End If
                        End If
                    End If
                Next
            Next
        Next
        ' The DimGray fill becomes transparent; only pixels of exactly that color do.
        bmp.MakeTransparent(Color.DimGray)
        ' saveImage writes out the image assigned here, so a page is saved only after this line
        ' has run for it.
        resultpic.Image = bmp

    End Sub

    ''' <summary>
    ''' Redraws the preview as previewBtn does, once setup is over. PerformClick would do nothing
    ''' before the window is shown.
    ''' </summary>
    Sub performBtnClick()
        If loaded Then
            previewBtn_Click(previewBtn, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' True when the character has a GB2312 code: two bytes, both in A1-FE. Code page 936 is GBK,
    ''' which also encodes characters outside GB2312, so the bytes are checked too.
    ''' </summary>
    Function IsGB2312(ByVal character As String) As Boolean
        Dim gbk As System.Text.Encoding = System.Text.Encoding.GetEncoding(936)
        Dim code() As Byte = gbk.GetBytes(character)
        ' The length test rejects single-byte results, such as ASCII or a replacement byte, and
        ' the round trip rejects a character that encodes as some other one. A GBK code whose
        ' first byte is 0x81, for example, fails the range check.
        Return code.Length = 2 AndAlso gbk.GetString(code) = character AndAlso code(0) >= &HA1 AndAlso code(0) <= &HFE AndAlso code(1) >= &HA1 AndAlso code(1) <= &HFE
    End Function

    ''' <summary>
    ''' True when the character has a two-byte Big5 code that decodes back to it.
    ''' </summary>
    Function IsBIG5(ByVal character As String) As Boolean
        Dim big5Code As System.Text.Encoding = System.Text.Encoding.GetEncoding(950)
        Dim code() As Byte = big5Code.GetBytes(character)
        ' Unlike IsGB2312 there is no byte-range check, so any two-byte code page 950 result that
        ' decodes back counts. drawPage calls this only after IsGB2312 has failed.
        Return code.Length = 2 AndAlso big5Code.GetString(code) = character
    End Function

    Private Sub size512_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles size512.CheckedChanged
        ' Only the size fields change and the preview is not redrawn, so the new size takes effect
        ' on the next preview or generation.
        resultSize = 512
        resultpic.Size = New Size(512, 512)
        resultpic.BackgroundImage = My.Resources._512_c
    End Sub

    Private Sub size256_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles size256.CheckedChanged
        resultSize = 256
        resultpic.Size = New Size(256, 256)
        resultpic.BackgroundImage = My.Resources._256_c
    End Sub

    ''' <summary>
    ''' The traditional font choice is usable only while Big5 characters are drawn; the preview
    ''' refreshes only after loading.
    ''' </summary>
    Private Sub charBIG5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charBIG5.CheckedChanged
        tradFontSel.Enabled = charBIG5.Checked
        performBtnClick()
    End Sub

    Private Sub charUnicode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charUnicode.CheckedChanged
        uniFontSel.Enabled = charUnicode.Checked
        performBtnClick()
    End Sub

    Private Sub charEnglish_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles charEnglish.CheckedChanged
        ' This is only stored for produceBtn_Click, which draws page 0 only when it is set; the
        ' preview does not change.
        produceEnglish = charEnglish.Checked
    End Sub

    ''' <summary>
    ''' One handler serves three check boxes, and each of them only refreshes the preview.
    ''' </summary>
    Private Sub checkBold_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBold.CheckedChanged, renderOnlyBasic.CheckedChanged, showEnglish.CheckedChanged
        performBtnClick()
    End Sub

    Private Sub labelName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles labelName.Click
        MessageBox.Show(labelAuthor.Text + labelName.Text + vbCrLf + labelVersion.Text + labelVersionNum.Text, Me.Text)
    End Sub

    Private Sub produceBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles produceBtn.Click
        ' Refreshing the preview first shows the current settings before the user confirms.
        previewBtn.PerformClick()
        If MessageBox.Show("确定执行生成操作吗？" + vbCrLf + "（根据设定的不同生成所需时间也不同）", "生成字体", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' The folder name has month, day, hour and minute only, so two runs in the same minute
        ' write into the same folder and replace its files.
        pathSaved = "Minecraft字体_" + Now.Month.ToString + "-" + Now.Day.ToString + "-" + Now.Hour.ToString + "-" + Now.Minute.ToString + "/font/"
        System.IO.Directory.CreateDirectory(Application.StartupPath + "/" + pathSaved)
        Select Case renderingMethod.SelectedIndex
            Case 0
                renderingType = System.Drawing.Text.TextRenderingHint.AntiAlias
            Case 1
                renderingType = System.Drawing.Text.TextRenderingHint.AntiAliasGridFit
            Case 2
                renderingType = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
            Case 3
                renderingType = System.Drawing.Text.TextRenderingHint.SingleBitPerPixel
            Case 4
                renderingType = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        End Select

        If checkBold.Checked = True Then
            myFontStyle = FontStyle.Bold
        Else
            myFontStyle = FontStyle.Regular
        End If
        myFont = New Font(fontList.Text, Convert.ToSingle(fontSizePt.Value), myFontStyle, GraphicsUnit.World)
        myFontTrad = New Font(tradFontList.Text, Convert.ToSingle(fontSizePtTrad.Value), myFontStyle, GraphicsUnit.World, 2)
        myFontUni = New Font(uniFontList.Text, Convert.ToSingle(fontSizePtUni.Value), myFontStyle, GraphicsUnit.World, 2)
        myFontEng = New Font(fontListEng.Text, Convert.ToSingle(fontSizePtEng.Value), myFontStyle, GraphicsUnit.World, 2)
        ' succ is a smaller regular font, four fifths of the main size, used for the completion
        ' message that threadProduce draws.
        succ = New Font(fontList.Text, Convert.ToSingle(fontSizePt.Value * 4 / 5), FontStyle.Regular, GraphicsUnit.World)
        ' From here on, the threads read these captured check states and font choices rather than
        ' the check boxes and combo boxes.
        big5 = charBIG5.CheckState
        unicode = charUnicode.CheckState
        big5font = tradFontSel.SelectedIndex
        unicodefont = uniFontSel.SelectedIndex
        If renderOnlyBasic.Checked = True Then
            renderOnlyB = True
        Else
            renderOnlyB = False
        End If
        If produceEnglish = True Then
            ' Join makes the click wait until ascii.png is saved, so the English page never shares
            ' bmp, g or resultpic with the page thread that starts next.
            Dim engThread = New Thread(AddressOf threadProduceEng)
            engThread.Start()
            engThread.Join()
        End If
        ' Unicode pages start at 48 (0x30) and run to 255, so pages 1 to 47 are never produced.
        ' currentPage also names each saved file.
        currentPage = 48
        Dim firstThread = New Thread(AddressOf threadProduce)

        ' This thread is not joined, so the click returns while pages 0x30 to 0xFF are drawn in
        ' the background.
        firstThread.Start()
    End Sub

    ''' <summary>
    ''' Draws page h on a new bitmap with the captured values, shows it and saves it; page 0 is the
    ''' English page, ascii.png.
    ''' </summary>
    Sub producePage(ByVal h As Integer)
        ' A fresh bitmap per page means each PNG holds only its own grid.
        bmp = New Bitmap(resultSize, resultSize)
        g = Graphics.FromImage(bmp)
        g.TextRenderingHint = renderingType
        drawPage(h, renderOnlyB, big5, big5font, unicode, unicodefont)
        ' saveImage saves resultpic.Image, which drawPage has just set. For h other than 0 the
        ' file name comes from currentPage, not h, so callers must keep the two equal, as
        ' threadProduce does.
        saveImage(h = 0)
    End Sub

    Sub threadProduceEng()
        producePage(0)
    End Sub

    ''' <summary>
    ''' Draws and saves the pages from currentPage through 0xFF, one after another, then tells in
    ''' the preview that generation is done.
    ''' </summary>
    Sub threadProduce()
        Do While currentPage <= 255
            producePage(currentPage)
            ' The increment comes only after the save, so the name saveImage used matches the page
            ' just drawn.
            currentPage += 1
        Loop
        ' A new blank bitmap replaces the last page in the preview before the message is drawn at
        ' the top left.
        bmp = New Bitmap(resultSize, resultSize)
        g = Graphics.FromImage(bmp)
        g.DrawString("生成完毕", succ, brushWhite, 0, 0)
        resultpic.Image = bmp
    End Sub
    Sub saveImage(ByVal isEng As Boolean)
        If isEng Then
            resultpic.Image.Save(Application.StartupPath + "/" + pathSaved + "ascii.png", System.Drawing.Imaging.ImageFormat.Png)
        Else
            ' The page number becomes lower-case hex without padding: 78 gives unicode_page_4e.png
            ' and 48 gives unicode_page_30.png.
            resultpic.Image.Save(Application.StartupPath + "/" + pathSaved + "unicode_page_" + currentPage.ToString("X").ToLower + ".png", System.Drawing.Imaging.ImageFormat.Png)
        End If

    End Sub
End Class
