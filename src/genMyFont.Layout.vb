Partial Public Class genMyFont
    Inherits System.Windows.Forms.Form

    'InitializeComponent
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(genMyFont))
        Me.resultpic = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.size256 = New System.Windows.Forms.RadioButton()
        Me.size512 = New System.Windows.Forms.RadioButton()
        Me.previewBtn = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.fontList = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.yOffSetSize = New System.Windows.Forms.NumericUpDown()
        Me.xOffSetSize = New System.Windows.Forms.NumericUpDown()
        Me.yOffSet = New System.Windows.Forms.Label()
        Me.xOffSet = New System.Windows.Forms.Label()
        Me.fontSizePt = New System.Windows.Forms.NumericUpDown()
        Me.fontSize = New System.Windows.Forms.Label()
        Me.labelPt = New System.Windows.Forms.Label()
        Me.renderingMethod = New System.Windows.Forms.ComboBox()
        Me.produceBtn = New System.Windows.Forms.Button()
        Me.labelAuthor = New System.Windows.Forms.Label()
        Me.labelName = New System.Windows.Forms.Label()
        Me.labelVersion = New System.Windows.Forms.Label()
        Me.labelVersionNum = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.General = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.uniFontSel = New System.Windows.Forms.ComboBox()
        Me.tradFontSel = New System.Windows.Forms.ComboBox()
        Me.labelUniF = New System.Windows.Forms.Label()
        Me.labelTradF = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.charUnicode = New System.Windows.Forms.CheckBox()
        Me.charEnglish = New System.Windows.Forms.CheckBox()
        Me.charBIG5 = New System.Windows.Forms.CheckBox()
        Me.charGB2312 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.checkBold = New System.Windows.Forms.CheckBox()
        Me.labelStyle = New System.Windows.Forms.Label()
        Me.settingsFont = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.yOffSetSizeUni = New System.Windows.Forms.NumericUpDown()
        Me.xOffSetSizeUni = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.fontSizePtUni = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.uniFontList = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.yOffSetSizeTrad = New System.Windows.Forms.NumericUpDown()
        Me.xOffSetSizeTrad = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fontSizePtTrad = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tradFontList = New System.Windows.Forms.ComboBox()
        Me.English = New System.Windows.Forms.TabPage()
        Me.engHelp = New System.Windows.Forms.LinkLabel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.nud8 = New System.Windows.Forms.NumericUpDown()
        Me.nud7 = New System.Windows.Forms.NumericUpDown()
        Me.nud6 = New System.Windows.Forms.NumericUpDown()
        Me.nud5 = New System.Windows.Forms.NumericUpDown()
        Me.nud4 = New System.Windows.Forms.NumericUpDown()
        Me.nud3 = New System.Windows.Forms.NumericUpDown()
        Me.nud2 = New System.Windows.Forms.NumericUpDown()
        Me.nud1 = New System.Windows.Forms.NumericUpDown()
        Me.nud0 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.renderOnlyBasic = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.fontListEng = New System.Windows.Forms.ComboBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.yOffSetSizeEng = New System.Windows.Forms.NumericUpDown()
        Me.xOffSetSizeEng = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.fontSizePtEng = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.showEnglish = New System.Windows.Forms.CheckBox()
        CType(Me.resultpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.yOffSetSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xOffSetSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fontSizePt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.General.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.settingsFont.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.yOffSetSizeUni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xOffSetSizeUni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fontSizePtUni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.yOffSetSizeTrad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xOffSetSizeTrad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fontSizePtTrad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.English.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.nud8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.yOffSetSizeEng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xOffSetSizeEng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fontSizePtEng, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'resultpic
        '
        Me.resultpic.BackColor = System.Drawing.Color.White
        Me.resultpic.BackgroundImage = My.Resources.Resources._512_c
        Me.resultpic.Location = New System.Drawing.Point(177, 0)
        Me.resultpic.Name = "resultpic"
        Me.resultpic.Size = New System.Drawing.Size(512, 512)
        Me.resultpic.TabIndex = 0
        Me.resultpic.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.size256)
        Me.GroupBox1.Controls.Add(Me.size512)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(145, 42)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "尺寸"
        '
        'size256
        '
        Me.size256.AutoSize = True
        Me.size256.Location = New System.Drawing.Point(6, 18)
        Me.size256.Name = "size256"
        Me.size256.Size = New System.Drawing.Size(65, 16)
        Me.size256.TabIndex = 1
        Me.size256.Text = "256*256"
        Me.size256.UseVisualStyleBackColor = True
        '
        'size512
        '
        Me.size512.AutoSize = True
        Me.size512.Checked = True
        Me.size512.Location = New System.Drawing.Point(77, 18)
        Me.size512.Name = "size512"
        Me.size512.Size = New System.Drawing.Size(65, 16)
        Me.size512.TabIndex = 0
        Me.size512.TabStop = True
        Me.size512.Text = "512*512"
        Me.size512.UseVisualStyleBackColor = True
        '
        'previewBtn
        '
        Me.previewBtn.Location = New System.Drawing.Point(6, 386)
        Me.previewBtn.Name = "previewBtn"
        Me.previewBtn.Size = New System.Drawing.Size(165, 28)
        Me.previewBtn.TabIndex = 4
        Me.previewBtn.Text = "预览"
        Me.previewBtn.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.fontList)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.fontSizePt)
        Me.GroupBox3.Controls.Add(Me.fontSize)
        Me.GroupBox3.Controls.Add(Me.labelPt)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(145, 113)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "字体"
        '
        'fontList
        '
        Me.fontList.FormattingEnabled = True
        Me.fontList.Location = New System.Drawing.Point(6, 19)
        Me.fontList.Name = "fontList"
        Me.fontList.Size = New System.Drawing.Size(133, 20)
        Me.fontList.TabIndex = 4
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.yOffSetSize)
        Me.GroupBox4.Controls.Add(Me.xOffSetSize)
        Me.GroupBox4.Controls.Add(Me.yOffSet)
        Me.GroupBox4.Controls.Add(Me.xOffSet)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 66)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(133, 43)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "偏移"
        '
        'yOffSetSize
        '
        Me.yOffSetSize.Location = New System.Drawing.Point(86, 15)
        Me.yOffSetSize.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.yOffSetSize.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.yOffSetSize.Name = "yOffSetSize"
        Me.yOffSetSize.Size = New System.Drawing.Size(42, 21)
        Me.yOffSetSize.TabIndex = 12
        '
        'xOffSetSize
        '
        Me.xOffSetSize.Location = New System.Drawing.Point(22, 15)
        Me.xOffSetSize.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.xOffSetSize.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.xOffSetSize.Name = "xOffSetSize"
        Me.xOffSetSize.Size = New System.Drawing.Size(42, 21)
        Me.xOffSetSize.TabIndex = 11
        '
        'yOffSet
        '
        Me.yOffSet.AutoSize = True
        Me.yOffSet.Location = New System.Drawing.Point(67, 17)
        Me.yOffSet.Name = "yOffSet"
        Me.yOffSet.Size = New System.Drawing.Size(17, 12)
        Me.yOffSet.TabIndex = 1
        Me.yOffSet.Text = "Y:"
        '
        'xOffSet
        '
        Me.xOffSet.AutoSize = True
        Me.xOffSet.Location = New System.Drawing.Point(3, 17)
        Me.xOffSet.Name = "xOffSet"
        Me.xOffSet.Size = New System.Drawing.Size(17, 12)
        Me.xOffSet.TabIndex = 0
        Me.xOffSet.Text = "X:"
        '
        'fontSizePt
        '
        Me.fontSizePt.DecimalPlaces = 1
        Me.fontSizePt.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.fontSizePt.Location = New System.Drawing.Point(45, 44)
        Me.fontSizePt.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.fontSizePt.Name = "fontSizePt"
        Me.fontSizePt.Size = New System.Drawing.Size(76, 21)
        Me.fontSizePt.TabIndex = 13
        Me.fontSizePt.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'fontSize
        '
        Me.fontSize.AutoSize = True
        Me.fontSize.Location = New System.Drawing.Point(6, 47)
        Me.fontSize.Name = "fontSize"
        Me.fontSize.Size = New System.Drawing.Size(35, 12)
        Me.fontSize.TabIndex = 1
        Me.fontSize.Text = "大小:"
        '
        'labelPt
        '
        Me.labelPt.AutoSize = True
        Me.labelPt.Location = New System.Drawing.Point(127, 47)
        Me.labelPt.Name = "labelPt"
        Me.labelPt.Size = New System.Drawing.Size(17, 12)
        Me.labelPt.TabIndex = 6
        Me.labelPt.Text = "点"
        '
        'renderingMethod
        '
        Me.renderingMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.renderingMethod.FormattingEnabled = True
        Me.renderingMethod.Items.AddRange(New Object() {"抗锯齿", "抗锯齿(Hint)", "ClearType(Hint)", "点阵", "点阵(Hint)"})
        Me.renderingMethod.Location = New System.Drawing.Point(6, 16)
        Me.renderingMethod.Name = "renderingMethod"
        Me.renderingMethod.Size = New System.Drawing.Size(133, 20)
        Me.renderingMethod.TabIndex = 8
        '
        'produceBtn
        '
        Me.produceBtn.Location = New System.Drawing.Point(6, 416)
        Me.produceBtn.Name = "produceBtn"
        Me.produceBtn.Size = New System.Drawing.Size(165, 28)
        Me.produceBtn.TabIndex = 6
        Me.produceBtn.Text = "生成"
        Me.produceBtn.UseVisualStyleBackColor = True
        '
        'labelAuthor
        '
        Me.labelAuthor.AutoSize = True
        Me.labelAuthor.Location = New System.Drawing.Point(6, 19)
        Me.labelAuthor.Name = "labelAuthor"
        Me.labelAuthor.Size = New System.Drawing.Size(35, 12)
        Me.labelAuthor.TabIndex = 7
        Me.labelAuthor.Text = "作者:"
        '
        'labelName
        '
        Me.labelName.AutoSize = True
        Me.labelName.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.labelName.Location = New System.Drawing.Point(40, 19)
        Me.labelName.Name = "labelName"
        Me.labelName.Size = New System.Drawing.Size(113, 12)
        Me.labelName.TabIndex = 8
        Me.labelName.Text = "示例作者 (SampleAuthor)"
        '
        'labelVersion
        '
        Me.labelVersion.AutoSize = True
        Me.labelVersion.Location = New System.Drawing.Point(6, 36)
        Me.labelVersion.Name = "labelVersion"
        Me.labelVersion.Size = New System.Drawing.Size(35, 12)
        Me.labelVersion.TabIndex = 9
        Me.labelVersion.Text = "版本:"
        '
        'labelVersionNum
        '
        Me.labelVersionNum.AutoSize = True
        Me.labelVersionNum.Location = New System.Drawing.Point(40, 36)
        Me.labelVersionNum.Name = "labelVersionNum"
        Me.labelVersionNum.Size = New System.Drawing.Size(35, 12)
        Me.labelVersionNum.TabIndex = 10
        Me.labelVersionNum.Text = "0.999"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.labelAuthor)
        Me.GroupBox5.Controls.Add(Me.labelVersionNum)
        Me.GroupBox5.Controls.Add(Me.labelName)
        Me.GroupBox5.Controls.Add(Me.labelVersion)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 453)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(165, 58)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "关于"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.settingsFont)
        Me.TabControl1.Controls.Add(Me.English)
        Me.TabControl1.Location = New System.Drawing.Point(6, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(165, 376)
        Me.TabControl1.TabIndex = 13
        '
        'General
        '
        Me.General.Controls.Add(Me.GroupBox9)
        Me.General.Controls.Add(Me.GroupBox6)
        Me.General.Controls.Add(Me.GroupBox2)
        Me.General.Controls.Add(Me.GroupBox1)
        Me.General.Location = New System.Drawing.Point(4, 22)
        Me.General.Name = "General"
        Me.General.Padding = New System.Windows.Forms.Padding(3)
        Me.General.Size = New System.Drawing.Size(157, 350)
        Me.General.TabIndex = 0
        Me.General.Text = "综合"
        Me.General.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.uniFontSel)
        Me.GroupBox9.Controls.Add(Me.tradFontSel)
        Me.GroupBox9.Controls.Add(Me.labelUniF)
        Me.GroupBox9.Controls.Add(Me.labelTradF)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 193)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(145, 65)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "杂项"
        '
        'uniFontSel
        '
        Me.uniFontSel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uniFontSel.Enabled = False
        Me.uniFontSel.FormattingEnabled = True
        Me.uniFontSel.Items.AddRange(New Object() {"默认字体", "繁体字体", "备用字体"})
        Me.uniFontSel.Location = New System.Drawing.Point(44, 37)
        Me.uniFontSel.Name = "uniFontSel"
        Me.uniFontSel.Size = New System.Drawing.Size(95, 20)
        Me.uniFontSel.TabIndex = 3
        '
        'tradFontSel
        '
        Me.tradFontSel.DisplayMember = "123"
        Me.tradFontSel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tradFontSel.FormattingEnabled = True
        Me.tradFontSel.Items.AddRange(New Object() {"默认字体", "繁体字体", "备用字体"})
        Me.tradFontSel.Location = New System.Drawing.Point(44, 14)
        Me.tradFontSel.Name = "tradFontSel"
        Me.tradFontSel.Size = New System.Drawing.Size(95, 20)
        Me.tradFontSel.TabIndex = 2
        '
        'labelUniF
        '
        Me.labelUniF.AutoSize = True
        Me.labelUniF.Location = New System.Drawing.Point(4, 40)
        Me.labelUniF.Name = "labelUniF"
        Me.labelUniF.Size = New System.Drawing.Size(35, 12)
        Me.labelUniF.TabIndex = 1
        Me.labelUniF.Text = "其他:"
        '
        'labelTradF
        '
        Me.labelTradF.AutoSize = True
        Me.labelTradF.Location = New System.Drawing.Point(3, 17)
        Me.labelTradF.Name = "labelTradF"
        Me.labelTradF.Size = New System.Drawing.Size(35, 12)
        Me.labelTradF.TabIndex = 0
        Me.labelTradF.Text = "繁体:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.charUnicode)
        Me.GroupBox6.Controls.Add(Me.charEnglish)
        Me.GroupBox6.Controls.Add(Me.charBIG5)
        Me.GroupBox6.Controls.Add(Me.charGB2312)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 124)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(145, 63)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "字库"
        '
        'charUnicode
        '
        Me.charUnicode.AutoSize = True
        Me.charUnicode.Location = New System.Drawing.Point(5, 42)
        Me.charUnicode.Name = "charUnicode"
        Me.charUnicode.Size = New System.Drawing.Size(114, 16)
        Me.charUnicode.TabIndex = 3
        Me.charUnicode.Text = "其他Unicode文字"
        Me.charUnicode.UseVisualStyleBackColor = True
        '
        'charEnglish
        '
        Me.charEnglish.AutoSize = True
        Me.charEnglish.Checked = True
        Me.charEnglish.CheckState = System.Windows.Forms.CheckState.Checked
        Me.charEnglish.Location = New System.Drawing.Point(97, 20)
        Me.charEnglish.Name = "charEnglish"
        Me.charEnglish.Size = New System.Drawing.Size(48, 16)
        Me.charEnglish.TabIndex = 2
        Me.charEnglish.Text = "英文"
        Me.charEnglish.UseVisualStyleBackColor = True
        '
        'charBIG5
        '
        Me.charBIG5.AutoSize = True
        Me.charBIG5.Checked = True
        Me.charBIG5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.charBIG5.Location = New System.Drawing.Point(51, 20)
        Me.charBIG5.Name = "charBIG5"
        Me.charBIG5.Size = New System.Drawing.Size(48, 16)
        Me.charBIG5.TabIndex = 1
        Me.charBIG5.Text = "繁体"
        Me.charBIG5.UseVisualStyleBackColor = True
        '
        'charGB2312
        '
        Me.charGB2312.AutoSize = True
        Me.charGB2312.Checked = True
        Me.charGB2312.CheckState = System.Windows.Forms.CheckState.Checked
        Me.charGB2312.Enabled = False
        Me.charGB2312.Location = New System.Drawing.Point(5, 20)
        Me.charGB2312.Name = "charGB2312"
        Me.charGB2312.Size = New System.Drawing.Size(48, 16)
        Me.charGB2312.TabIndex = 0
        Me.charGB2312.Text = "简体"
        Me.charGB2312.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.checkBold)
        Me.GroupBox2.Controls.Add(Me.labelStyle)
        Me.GroupBox2.Controls.Add(Me.renderingMethod)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 54)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(145, 64)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "渲染"
        '
        'checkBold
        '
        Me.checkBold.AutoSize = True
        Me.checkBold.Location = New System.Drawing.Point(45, 40)
        Me.checkBold.Name = "checkBold"
        Me.checkBold.Size = New System.Drawing.Size(48, 16)
        Me.checkBold.TabIndex = 7
        Me.checkBold.Text = "粗体"
        Me.checkBold.UseVisualStyleBackColor = True
        '
        'labelStyle
        '
        Me.labelStyle.AutoSize = True
        Me.labelStyle.Location = New System.Drawing.Point(4, 41)
        Me.labelStyle.Name = "labelStyle"
        Me.labelStyle.Size = New System.Drawing.Size(35, 12)
        Me.labelStyle.TabIndex = 14
        Me.labelStyle.Text = "样式:"
        '
        'settingsFont
        '
        Me.settingsFont.Controls.Add(Me.GroupBox8)
        Me.settingsFont.Controls.Add(Me.GroupBox7)
        Me.settingsFont.Controls.Add(Me.GroupBox3)
        Me.settingsFont.Location = New System.Drawing.Point(4, 22)
        Me.settingsFont.Name = "settingsFont"
        Me.settingsFont.Padding = New System.Windows.Forms.Padding(3)
        Me.settingsFont.Size = New System.Drawing.Size(157, 350)
        Me.settingsFont.TabIndex = 1
        Me.settingsFont.Text = "字体"
        Me.settingsFont.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox11)
        Me.GroupBox8.Controls.Add(Me.fontSizePtUni)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.uniFontList)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 236)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(145, 113)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "备用字体（需设定）"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.yOffSetSizeUni)
        Me.GroupBox11.Controls.Add(Me.xOffSetSizeUni)
        Me.GroupBox11.Controls.Add(Me.Label7)
        Me.GroupBox11.Controls.Add(Me.Label8)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 66)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(133, 43)
        Me.GroupBox11.TabIndex = 17
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "偏移"
        '
        'yOffSetSizeUni
        '
        Me.yOffSetSizeUni.Location = New System.Drawing.Point(86, 15)
        Me.yOffSetSizeUni.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.yOffSetSizeUni.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.yOffSetSizeUni.Name = "yOffSetSizeUni"
        Me.yOffSetSizeUni.Size = New System.Drawing.Size(42, 21)
        Me.yOffSetSizeUni.TabIndex = 12
        '
        'xOffSetSizeUni
        '
        Me.xOffSetSizeUni.Location = New System.Drawing.Point(22, 15)
        Me.xOffSetSizeUni.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.xOffSetSizeUni.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.xOffSetSizeUni.Name = "xOffSetSizeUni"
        Me.xOffSetSizeUni.Size = New System.Drawing.Size(42, 21)
        Me.xOffSetSizeUni.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(67, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Y:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "X:"
        '
        'fontSizePtUni
        '
        Me.fontSizePtUni.DecimalPlaces = 1
        Me.fontSizePtUni.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.fontSizePtUni.Location = New System.Drawing.Point(43, 44)
        Me.fontSizePtUni.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.fontSizePtUni.Name = "fontSizePtUni"
        Me.fontSizePtUni.Size = New System.Drawing.Size(76, 21)
        Me.fontSizePtUni.TabIndex = 16
        Me.fontSizePtUni.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 12)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "大小:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(125, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "点"
        '
        'uniFontList
        '
        Me.uniFontList.FormattingEnabled = True
        Me.uniFontList.Location = New System.Drawing.Point(6, 19)
        Me.uniFontList.Name = "uniFontList"
        Me.uniFontList.Size = New System.Drawing.Size(133, 20)
        Me.uniFontList.TabIndex = 4
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.GroupBox10)
        Me.GroupBox7.Controls.Add(Me.fontSizePtTrad)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.tradFontList)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 121)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(145, 113)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "繁体字体（需设定）"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.yOffSetSizeTrad)
        Me.GroupBox10.Controls.Add(Me.xOffSetSizeTrad)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.Label6)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 66)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(133, 43)
        Me.GroupBox10.TabIndex = 17
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "偏移"
        '
        'yOffSetSizeTrad
        '
        Me.yOffSetSizeTrad.Location = New System.Drawing.Point(86, 15)
        Me.yOffSetSizeTrad.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.yOffSetSizeTrad.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.yOffSetSizeTrad.Name = "yOffSetSizeTrad"
        Me.yOffSetSizeTrad.Size = New System.Drawing.Size(42, 21)
        Me.yOffSetSizeTrad.TabIndex = 12
        '
        'xOffSetSizeTrad
        '
        Me.xOffSetSizeTrad.Location = New System.Drawing.Point(22, 15)
        Me.xOffSetSizeTrad.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.xOffSetSizeTrad.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.xOffSetSizeTrad.Name = "xOffSetSizeTrad"
        Me.xOffSetSizeTrad.Size = New System.Drawing.Size(42, 21)
        Me.xOffSetSizeTrad.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(67, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Y:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "X:"
        '
        'fontSizePtTrad
        '
        Me.fontSizePtTrad.DecimalPlaces = 1
        Me.fontSizePtTrad.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.fontSizePtTrad.Location = New System.Drawing.Point(43, 44)
        Me.fontSizePtTrad.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.fontSizePtTrad.Name = "fontSizePtTrad"
        Me.fontSizePtTrad.Size = New System.Drawing.Size(76, 21)
        Me.fontSizePtTrad.TabIndex = 16
        Me.fontSizePtTrad.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 12)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "大小:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(125, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "点"
        '
        'tradFontList
        '
        Me.tradFontList.FormattingEnabled = True
        Me.tradFontList.Location = New System.Drawing.Point(6, 19)
        Me.tradFontList.Name = "tradFontList"
        Me.tradFontList.Size = New System.Drawing.Size(133, 20)
        Me.tradFontList.TabIndex = 4
        '
        'English
        '
        Me.English.Controls.Add(Me.engHelp)
        Me.English.Controls.Add(Me.Label22)
        Me.English.Controls.Add(Me.GroupBox14)
        Me.English.Controls.Add(Me.renderOnlyBasic)
        Me.English.Controls.Add(Me.GroupBox12)
        Me.English.Location = New System.Drawing.Point(4, 22)
        Me.English.Name = "English"
        Me.English.Size = New System.Drawing.Size(157, 350)
        Me.English.TabIndex = 2
        Me.English.Text = "英文"
        Me.English.UseVisualStyleBackColor = True
        '
        'engHelp
        '
        Me.engHelp.AutoSize = True
        Me.engHelp.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.engHelp.Location = New System.Drawing.Point(68, 314)
        Me.engHelp.Name = "engHelp"
        Me.engHelp.Size = New System.Drawing.Size(33, 13)
        Me.engHelp.TabIndex = 7
        Me.engHelp.TabStop = True
        Me.engHelp.Text = "帮助"
        Me.engHelp.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(3, 300)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(150, 26)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "生成英文字体需要注意事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "项请参看:"
        Me.Label22.Visible = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label21)
        Me.GroupBox14.Controls.Add(Me.Label20)
        Me.GroupBox14.Controls.Add(Me.Label19)
        Me.GroupBox14.Controls.Add(Me.Label18)
        Me.GroupBox14.Controls.Add(Me.Label17)
        Me.GroupBox14.Controls.Add(Me.Label16)
        Me.GroupBox14.Controls.Add(Me.nud8)
        Me.GroupBox14.Controls.Add(Me.nud7)
        Me.GroupBox14.Controls.Add(Me.nud6)
        Me.GroupBox14.Controls.Add(Me.nud5)
        Me.GroupBox14.Controls.Add(Me.nud4)
        Me.GroupBox14.Controls.Add(Me.nud3)
        Me.GroupBox14.Controls.Add(Me.nud2)
        Me.GroupBox14.Controls.Add(Me.nud1)
        Me.GroupBox14.Controls.Add(Me.nud0)
        Me.GroupBox14.Controls.Add(Me.Label15)
        Me.GroupBox14.Controls.Add(Me.Label14)
        Me.GroupBox14.Controls.Add(Me.Label13)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 147)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(144, 150)
        Me.GroupBox14.TabIndex = 6
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "附加x轴偏移"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(9, 124)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "j"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(73, 97)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(11, 12)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "\"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 97)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 12)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "_"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(73, 70)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(11, 12)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = ")"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(9, 70)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 12)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "("
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(73, 43)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 12)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "]"
        '
        'nud8
        '
        Me.nud8.Location = New System.Drawing.Point(21, 122)
        Me.nud8.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nud8.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.nud8.Name = "nud8"
        Me.nud8.Size = New System.Drawing.Size(52, 21)
        Me.nud8.TabIndex = 11
        '
        'nud7
        '
        Me.nud7.Location = New System.Drawing.Point(86, 95)
        Me.nud7.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nud7.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.nud7.Name = "nud7"
        Me.nud7.Size = New System.Drawing.Size(52, 21)
        Me.nud7.TabIndex = 10
        '
        'nud6
        '
        Me.nud6.Location = New System.Drawing.Point(21, 95)
        Me.nud6.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nud6.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.nud6.Name = "nud6"
        Me.nud6.Size = New System.Drawing.Size(52, 21)
        Me.nud6.TabIndex = 9
        '
        'nud5
        '
        Me.nud5.Location = New System.Drawing.Point(86, 68)
        Me.nud5.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nud5.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.nud5.Name = "nud5"
        Me.nud5.Size = New System.Drawing.Size(52, 21)
        Me.nud5.TabIndex = 8
        '
        'nud4
        '
        Me.nud4.Location = New System.Drawing.Point(21, 68)
        Me.nud4.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nud4.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.nud4.Name = "nud4"
        Me.nud4.Size = New System.Drawing.Size(52, 21)
        Me.nud4.TabIndex = 7
        '
        'nud3
        '
        Me.nud3.Location = New System.Drawing.Point(86, 41)
        Me.nud3.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nud3.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.nud3.Name = "nud3"
        Me.nud3.Size = New System.Drawing.Size(52, 21)
        Me.nud3.TabIndex = 6
        '
        'nud2
        '
        Me.nud2.Location = New System.Drawing.Point(21, 41)
        Me.nud2.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nud2.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.nud2.Name = "nud2"
        Me.nud2.Size = New System.Drawing.Size(52, 21)
        Me.nud2.TabIndex = 5
        '
        'nud1
        '
        Me.nud1.Location = New System.Drawing.Point(86, 15)
        Me.nud1.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nud1.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.nud1.Name = "nud1"
        Me.nud1.Size = New System.Drawing.Size(52, 21)
        Me.nud1.TabIndex = 4
        '
        'nud0
        '
        Me.nud0.Location = New System.Drawing.Point(21, 15)
        Me.nud0.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.nud0.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.nud0.Name = "nud0"
        Me.nud0.Size = New System.Drawing.Size(52, 21)
        Me.nud0.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(9, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(11, 12)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "["
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(73, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(11, 12)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "}"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(11, 12)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "{"
        '
        'renderOnlyBasic
        '
        Me.renderOnlyBasic.AutoSize = True
        Me.renderOnlyBasic.Checked = True
        Me.renderOnlyBasic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.renderOnlyBasic.Location = New System.Drawing.Point(6, 125)
        Me.renderOnlyBasic.Name = "renderOnlyBasic"
        Me.renderOnlyBasic.Size = New System.Drawing.Size(138, 16)
        Me.renderOnlyBasic.TabIndex = 5
        Me.renderOnlyBasic.Text = "仅输出基本字母/符号"
        Me.renderOnlyBasic.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.fontListEng)
        Me.GroupBox12.Controls.Add(Me.GroupBox13)
        Me.GroupBox12.Controls.Add(Me.fontSizePtEng)
        Me.GroupBox12.Controls.Add(Me.Label11)
        Me.GroupBox12.Controls.Add(Me.Label12)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(145, 113)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "字体"
        '
        'fontListEng
        '
        Me.fontListEng.FormattingEnabled = True
        Me.fontListEng.Location = New System.Drawing.Point(6, 19)
        Me.fontListEng.Name = "fontListEng"
        Me.fontListEng.Size = New System.Drawing.Size(133, 20)
        Me.fontListEng.TabIndex = 4
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.yOffSetSizeEng)
        Me.GroupBox13.Controls.Add(Me.xOffSetSizeEng)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.Label10)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 66)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(133, 43)
        Me.GroupBox13.TabIndex = 6
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "偏移"
        '
        'yOffSetSizeEng
        '
        Me.yOffSetSizeEng.Location = New System.Drawing.Point(86, 15)
        Me.yOffSetSizeEng.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.yOffSetSizeEng.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.yOffSetSizeEng.Name = "yOffSetSizeEng"
        Me.yOffSetSizeEng.Size = New System.Drawing.Size(42, 21)
        Me.yOffSetSizeEng.TabIndex = 12
        '
        'xOffSetSizeEng
        '
        Me.xOffSetSizeEng.Location = New System.Drawing.Point(22, 15)
        Me.xOffSetSizeEng.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.xOffSetSizeEng.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.xOffSetSizeEng.Name = "xOffSetSizeEng"
        Me.xOffSetSizeEng.Size = New System.Drawing.Size(42, 21)
        Me.xOffSetSizeEng.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(67, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Y:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "X:"
        '
        'fontSizePtEng
        '
        Me.fontSizePtEng.DecimalPlaces = 1
        Me.fontSizePtEng.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.fontSizePtEng.Location = New System.Drawing.Point(45, 44)
        Me.fontSizePtEng.Maximum = New Decimal(New Integer() {64, 0, 0, 0})
        Me.fontSizePtEng.Name = "fontSizePtEng"
        Me.fontSizePtEng.Size = New System.Drawing.Size(76, 21)
        Me.fontSizePtEng.TabIndex = 13
        Me.fontSizePtEng.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 12)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "大小:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(127, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 12)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "点"
        '
        'showEnglish
        '
        Me.showEnglish.Appearance = System.Windows.Forms.Appearance.Button
        Me.showEnglish.Location = New System.Drawing.Point(628, 0)
        Me.showEnglish.Name = "showEnglish"
        Me.showEnglish.Size = New System.Drawing.Size(61, 30)
        Me.showEnglish.TabIndex = 15
        Me.showEnglish.Text = "英文"
        Me.showEnglish.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.showEnglish.UseVisualStyleBackColor = True
        '
        'genMyFont
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(689, 512)
        Me.Controls.Add(Me.showEnglish)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.previewBtn)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.produceBtn)
        Me.Controls.Add(Me.resultpic)
        Me.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "genMyFont"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Minecraft中文字体生成器"
        CType(Me.resultpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.yOffSetSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xOffSetSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fontSizePt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.settingsFont.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.yOffSetSizeUni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xOffSetSizeUni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fontSizePtUni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.yOffSetSizeTrad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xOffSetSizeTrad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fontSizePtTrad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.English.ResumeLayout(False)
        Me.English.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.nud8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.yOffSetSizeEng, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xOffSetSizeEng, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fontSizePtEng, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
