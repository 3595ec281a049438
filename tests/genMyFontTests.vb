Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the genMyFont window as the program builds it, under Mono's Windows Forms and Xvfb.
''' </summary>
Public Class genMyFontTests

    ' 丁 is in GB2312, 亞 only in Big5, 丂 in neither; all three are on page 4E.
    Const gbChar As Integer = &H4E01, big5Char As Integer = &H4E9E, otherChar As Integer = &H4E02

    Private Shared Function OpenForm() As Global.genMyFont.genMyFont
        ' Show raises Load, which fills the four lists and draws the first preview; DoEvents then
        ' handles the messages that showing the window queued.
        Dim form As New Global.genMyFont.genMyFont()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' True when the middle of the cell of the code point has a pixel that the DimGray fill did not
    ''' leave transparent. The edges are left out, as a neighbour's glyph may reach over them.
    ''' </summary>
    Private Shared Function CellHasGlyph(ByVal page As Image, ByVal code As Integer) As Boolean
        Dim img As Bitmap = page
        Dim cell As Integer = img.Width \ 16
        ' The cell row and column come from the low byte of the code point. For 0x4E9E at 512
        ' pixels, cell is 32, the column is 14 and the row is 9, so the scan covers x 456 to 472
        ' and y 296 to 312.
        Dim left As Integer = (code Mod 16) * cell + cell \ 4, top As Integer = ((code \ 16) Mod 16) * cell + cell \ 4
        For y = top To top + cell \ 2
            For x = left To left + cell \ 2
                If img.GetPixel(x, y).A > 0 Then Return True
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' Answers the message box that the click opens, and returns its title. A timer looks for it
    ''' until it is shown, as the box may not be up yet when the first message is handled.
    ''' </summary>
    Private Shared Function ClickAnswered(ByVal answer As DialogResult, ByVal click As Action) As String
        Dim title As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, and it keeps ticking while the message box
        ' runs its own message loop inside click.
        Using answering As New System.Windows.Forms.Timer() With {.Interval = 100}
            AddHandler answering.Tick, Sub()
                                           ' ToList takes a copy, so closing a box does not change
                                           ' the collection being walked.
                                           For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                               If box.Modal AndAlso box.Visible Then
                                                   title = box.Text
                                                   ' Setting DialogResult on a modal form closes it,
                                                   ' and the click then returns.
                                                   box.DialogResult = answer
                                               End If
                                           Next
                                       End Sub
            answering.Start()
            click()
        End Using
        Return title
    End Function

    Private Shared Function OutputFolders() As String()
        Return Directory.GetDirectories(Application.StartupPath, "Minecraft字体_*")
    End Function

    Private Shared Sub RemoveOutput()
        For Each old In OutputFolders()
            Directory.Delete(old, True)
        Next
    End Sub

    ''' <summary>
    ''' Clicks 生成, answers Yes, waits until the last page is saved and returns the font folder.
    ''' </summary>
    Private Shared Function Generate(ByVal form As Global.genMyFont.genMyFont) As String
        RemoveOutput()
        ClickAnswered(DialogResult.Yes, AddressOf form.produceBtn.PerformClick)
        ' The field is private, so it is read by reflection. threadProduce stops once it passes
        ' 255.
        Dim currentPage As FieldInfo = GetType(Global.genMyFont.genMyFont).GetField("currentPage", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim deadline As DateTime = Now.AddMinutes(5)
        ' The loop also ends after five minutes, so a stalled run fails at the asserts below
        ' instead of hanging.
        Do While CInt(currentPage.GetValue(form)) <= 255 AndAlso Now < deadline
            Application.DoEvents()
            Thread.Sleep(100)
        Loop
        ' The counter passes 255 before the thread draws its closing message, so this wait gives
        ' the thread time to finish it.
        Thread.Sleep(500)
        Application.DoEvents()
        ' RemoveOutput ran first, so exactly one folder should match. The path ends in font
        ' because pathSaved does.
        Return Path.Combine(Assert.Single(OutputFolders()), "font")
    End Function

    <Fact>
    Public Sub StartFillsTheFourFontListsAndDrawsThePreview()
        Using form = OpenForm()
            Assert.NotEqual(0, form.fontList.Items.Count)
            Assert.Equal(form.fontList.Items.Count, form.tradFontList.Items.Count)
            Assert.Equal(form.fontList.Items.Count, form.uniFontList.Items.Count)
            Assert.Equal(form.fontList.Items.Count, form.fontListEng.Items.Count)
            ' An image is present only if Load reached performBtnClick after loaded was set.
            Assert.NotNull(form.resultpic.Image)
        End Using
    End Sub

    <Fact>
    Public Sub PreviewDrawsGB2312AndBig5CellsOfPage4E()
        Using form = OpenForm()
            ' Clearing the image first means the assertions can only see what this click draws.
            form.resultpic.Image = Nothing
            form.previewBtn.PerformClick()
            Assert.True(CellHasGlyph(form.resultpic.Image, gbChar))
            Assert.True(CellHasGlyph(form.resultpic.Image, big5Char))
            ' drawPage draws Big5 cells only when drawBig5 is set and other cells only when
            ' drawUni is set, so these three checks hold only if the window starts with Big5 on
            ' and other Unicode off.
            Assert.False(CellHasGlyph(form.resultpic.Image, otherChar))
        End Using
    End Sub

    <Fact>
    Public Sub CharacterSetRules()
        Using form As New Global.genMyFont.genMyFont()
            ' And and Or evaluate both calls, so each function runs on every character.
            Assert.True(form.IsGB2312("中") And form.IsBIG5("中"))
            Assert.False(form.IsGB2312("們"))
            Assert.True(form.IsBIG5("們"))
            Assert.False(form.IsGB2312("丂") Or form.IsBIG5("丂"))
            Assert.False(form.IsGB2312("가") Or form.IsBIG5("가"))
        End Using
    End Sub

    <Fact>
    Public Sub UncheckingTraditionalDisablesItsFontAndClearsBig5Cells()
        Using form = OpenForm()
            ' Setting Checked raises CheckedChanged, which redraws at once because loaded is
            ' already True.
            form.charBIG5.Checked = False
            Assert.False(form.tradFontSel.Enabled)
            Assert.False(CellHasGlyph(form.resultpic.Image, big5Char))
            Assert.True(CellHasGlyph(form.resultpic.Image, gbChar))
        End Using
    End Sub

    <Fact>
    Public Sub CheckingOtherUnicodeEnablesItsFontAndDrawsTheRest()
        Using form = OpenForm()
            form.charUnicode.Checked = True
            Assert.True(form.uniFontSel.Enabled)
            Assert.True(CellHasGlyph(form.resultpic.Image, otherChar))
        End Using
    End Sub

    <Fact>
    Public Sub EnglishToggleShowsTheEnglishPageAndBasicOnlyLimitsItsRows()
        Using form = OpenForm()
            ' The page becomes 0, so the cell of 0x4E01 is now the cell of code point 1. That cell
            ' sits in row 0, outside the rows drawn when only basic characters are on.
            form.showEnglish.Checked = True
            Assert.True(CellHasGlyph(form.resultpic.Image, AscW("A")))
            Assert.False(CellHasGlyph(form.resultpic.Image, gbChar))
            ' 0xE9 is in row 14, so it is drawn only once renderOnlyBasic is off.
            Assert.False(CellHasGlyph(form.resultpic.Image, &HE9))
            form.renderOnlyBasic.Checked = False
            Assert.True(CellHasGlyph(form.resultpic.Image, &HE9))
        End Using
    End Sub

    <Fact>
    Public Sub AuthorNameShowsABoxTitledWithTheWindow()
        Using form = OpenForm()
            ' Label has no PerformClick, so the protected OnClick is invoked to raise Click.
            Dim title = ClickAnswered(DialogResult.OK, Sub() form.labelName.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.labelName, {EventArgs.Empty}))
            Assert.Equal(form.Text, title)
        End Using
    End Sub

    <Fact>
    Public Sub GenerateWritesAsciiAndEveryPageOrNothingWhenAnsweredNo()
        Using form = OpenForm()
            RemoveOutput()
            ' Answering No leaves produceBtn_Click before the folder is created.
            ClickAnswered(DialogResult.No, AddressOf form.produceBtn.PerformClick)
            Assert.Empty(OutputFolders())

            Dim folder = Generate(form)
            Assert.True(CellHasGlyph(Image.FromFile(Path.Combine(folder, "ascii.png")), AscW("A")))
            ' These are the 208 pages threadProduce saves. ToString("x") gives the same lowercase
            ' hex that saveImage writes.
            For page = &H30 To &HFF
                Dim img = Image.FromFile(Path.Combine(folder, "unicode_page_" + page.ToString("x") + ".png"))
                ' A page passes if it has no GB2312 characters, or if at least one of them left a
                ' glyph.
                Dim gbCells = Enumerable.Range(page * 256, 256).Where(Function(c) form.IsGB2312(ChrW(c))).ToList()
                Assert.True(gbCells.Count = 0 OrElse gbCells.Any(Function(c) CellHasGlyph(img, c)), "page " + page.ToString("x"))
            Next
            RemoveOutput()
        End Using
    End Sub

    <Fact>
    Public Sub GenerateWithEnglishUncheckedWritesNoAscii()
        Using form = OpenForm()
            ' produceEnglish follows this box, so no English thread runs.
            form.charEnglish.Checked = False
            Dim folder = Generate(form)
            ' The pages run from 48 to 255, which is 208 files.
            Assert.Equal(208, Directory.GetFiles(folder, "unicode_page_*.png").Length)
            Assert.False(File.Exists(Path.Combine(folder, "ascii.png")))
            RemoveOutput()
        End Using
    End Sub
End Class
