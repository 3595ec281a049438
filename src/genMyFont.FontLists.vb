' Builds the font pickers of the genMyFont form: on load, every installed font family is added to
' four owner-drawn lists, each list gets a default selection, and the first performBtnClick call
' runs once everything is selected. Each list draws its items in their own typeface through
' StringFm, which Load configures before any drawing can happen.
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Text

Partial Public Class genMyFont
    Inherits System.Windows.Forms.Form

    Private Sub genMyFont_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim tProduce As New Thread(AddressOf threadProduce)
        tProduce.Interrupt()
    End Sub

    Private Sub genMyFont_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Near alignment with a centered line alignment places each name at the left edge,
        ' vertically centered in its item bounds, for all four DrawItem handlers.
        StringFm.Alignment = StringAlignment.Near
        StringFm.LineAlignment = StringAlignment.Center

        Dim fontCollection As New InstalledFontCollection()

        ' OwnerDrawVariable routes item painting to the DrawItem handlers below.
        fontList.DrawMode = DrawMode.OwnerDrawVariable
        tradFontList.DrawMode = DrawMode.OwnerDrawVariable
        uniFontList.DrawMode = DrawMode.OwnerDrawVariable
        Dim fontFamilies() As FontFamily = fontCollection.Families
        fontListEng.DrawMode = DrawMode.OwnerDrawVariable

        Dim i As Integer
        For i = 0 To fontFamilies.Length - 1
            fontList.Items.Add(fontFamilies(i).Name)
            tradFontList.Items.Add(fontFamilies(i).Name)
            uniFontList.Items.Add(fontFamilies(i).Name)
            fontListEng.Items.Add(fontFamilies(i).Name)
        Next

        ' The simplified-list default is checked only in fontList but applied to all three CJK
        ' lists, since every list holds the same names in the same order. If the family is
        ' missing, index 0, the first installed family, is used.
        If fontList.Items.Contains("微软雅黑") Then
            fontList.SelectedIndex = fontList.Items.IndexOf("微软雅黑")
            uniFontList.SelectedIndex = uniFontList.Items.IndexOf("微软雅黑")
            tradFontList.SelectedIndex = tradFontList.Items.IndexOf("微软雅黑")
        Else
            fontList.SelectedIndex = 0
            uniFontList.SelectedIndex = 0
            tradFontList.SelectedIndex = 0
        End If

        ' These two checks override only tradFontList, and they run in order: when both families
        ' exist, Microsoft JhengHei wins.
        If fontList.Items.Contains("微軟正黑") Then
            tradFontList.SelectedIndex = tradFontList.Items.IndexOf("微軟正黑")
        End If

        If fontList.Items.Contains("Microsoft JhengHei") Then
            tradFontList.SelectedIndex = tradFontList.Items.IndexOf("Microsoft JhengHei")
        End If

        ' Arial is preferred, then Tahoma, then the first family.
        If fontListEng.Items.Contains("Arial") Then
            fontListEng.SelectedIndex = fontListEng.Items.IndexOf("Arial")
        ElseIf fontListEng.Items.Contains("Tahoma") Then
            fontListEng.SelectedIndex = fontListEng.Items.IndexOf("Tahoma")
        Else
            fontListEng.SelectedIndex = 0
        End If

        tradFontSel.SelectedIndex = 0
        uniFontSel.SelectedIndex = 0

        renderingMethod.SelectedIndex = 0
        ' loaded becomes True only after every list has a selection, just before the first
        ' performBtnClick call.
        loaded = True

        performBtnClick()
    End Sub

    Private Sub fontList_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles fontList.DrawItem
        ' Any error in this item, such as an index of -1 or a font that cannot be built, skips the
        ' remaining drawing steps instead of throwing.
        On Error Resume Next
        e.DrawBackground()
        e.DrawFocusRectangle()
        ' Each name is drawn in its own family at 14 pixels, and the Font is disposed after each
        ' draw.
        Dim itemFont As New Font(fontList.Items(e.Index).ToString(), 14, FontStyle.Regular, GraphicsUnit.Pixel)
        e.Graphics.DrawString(fontList.Items(e.Index), itemFont, System.Drawing.Brushes.Black, e.Bounds, StringFm)
        itemFont.Dispose()
    End Sub

    Private Sub tradFontList_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles tradFontList.DrawItem
        On Error Resume Next
        e.DrawBackground()
        e.DrawFocusRectangle()
        Dim itemFont As New Font(tradFontList.Items(e.Index).ToString(), 14, FontStyle.Regular, GraphicsUnit.Pixel)
        e.Graphics.DrawString(tradFontList.Items(e.Index), itemFont, System.Drawing.Brushes.Black, e.Bounds, StringFm)
        itemFont.Dispose()
    End Sub

    Private Sub uniFontList_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles uniFontList.DrawItem
        On Error Resume Next
        e.DrawBackground()
        e.DrawFocusRectangle()
        Dim itemFont As New Font(uniFontList.Items(e.Index).ToString(), 14, FontStyle.Regular, GraphicsUnit.Pixel)
        e.Graphics.DrawString(uniFontList.Items(e.Index), itemFont, System.Drawing.Brushes.Black, e.Bounds, StringFm)
        itemFont.Dispose()
    End Sub

    Private Sub fontListEng_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles fontListEng.DrawItem
        On Error Resume Next
        e.DrawBackground()
        e.DrawFocusRectangle()
        Dim itemFont As New Font(fontListEng.Items(e.Index).ToString(), 14, FontStyle.Regular, GraphicsUnit.Pixel)
        e.Graphics.DrawString(fontListEng.Items(e.Index), itemFont, System.Drawing.Brushes.Black, e.Bounds, StringFm)
        itemFont.Dispose()
    End Sub

End Class
