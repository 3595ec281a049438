' Keeps the drawing state and the designer-declared controls of a Windows Forms window that draws
' text with chosen fonts onto a 512 by 512 bitmap. The Graphics object is bound to that bitmap, so
' anything drawn through it lands in the image. The remaining fields set fonts, brushes, text
' rendering hint, string format and style, and track position and mode flags. Dispose releases the
' designer's component container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class genMyFont
    Inherits System.Windows.Forms.Form

    Dim bmp = New Bitmap(512, 512)
    Dim g = Graphics.FromImage(bmp)
    Dim myFont, myFontTrad, myFontUni, myFontEng As Font
    Dim succ As Font
    Dim brushWhite As New SolidBrush(Color.White), brushGray As New SolidBrush(Color.DimGray)
    ''' <summary>
    ''' resultSize starts at 512, the same as the bitmap's side length.
    ''' </summary>
    Dim resultSize As Integer = 512, pathSaved As String = ""
    Dim renderingType As System.Drawing.Text.TextRenderingHint
    Dim currentPage As Integer = 161
    Dim lineNum As Integer = 0, charNum As Integer = 0, charString As String = ""
    Dim myFontStyle As FontStyle = FontStyle.Regular, StringFm As New StringFormat
    ''' <summary>
    ''' big5 and unicode start as False, and big5font and unicodefont start as 0, because they have
    ''' no initializers.
    ''' </summary>
    Dim loaded As Boolean = False, big5 As Boolean, unicode As Boolean, big5font As Integer, unicodefont As Integer
    Dim renderOnlyB As Boolean = True, produceEnglish As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if disposing the components
        ' throws; components are released only when disposing is True.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents fontListEng As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents yOffSetSizeEng As System.Windows.Forms.NumericUpDown
    Friend WithEvents xOffSetSizeEng As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents fontSizePtEng As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents renderOnlyBasic As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Nine numeric up-downs, nud0 through nud8, are declared in descending order here.
    ''' </summary>
    Friend WithEvents nud8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents engHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label

End Class
