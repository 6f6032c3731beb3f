Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label13.Text = "・恒星名"
        '
        'ComboBoxFontKose
        '
        Me.ComboBoxFontKose.FormattingEnabled = True
        Me.ComboBoxFontKose.Location = New System.Drawing.Point(115, 38)
        Me.ComboBoxFontKose.Name = "ComboBoxFontKose"
        Me.ComboBoxFontKose.Size = New System.Drawing.Size(90, 20)
        Me.ComboBoxFontKose.TabIndex = 11
        '
        'ComboBoxFontKisetsu
        '
        Me.ComboBoxFontKisetsu.FormattingEnabled = True
        Me.ComboBoxFontKisetsu.Location = New System.Drawing.Point(115, 61)
        Me.ComboBoxFontKisetsu.Name = "ComboBoxFontKisetsu"
        Me.ComboBoxFontKisetsu.Size = New System.Drawing.Size(90, 20)
        Me.ComboBoxFontKisetsu.TabIndex = 13
        '
        'TabPageShowColor
        '
        Me.TabPageShowColor.BackColor = System.Drawing.Color.Transparent
        Me.TabPageShowColor.Controls.Add(Me.GroupBox20)
        Me.TabPageShowColor.Controls.Add(Me.GroupBox15)
        Me.TabPageShowColor.Controls.Add(Me.GroupBox11)
        Me.TabPageShowColor.Controls.Add(Me.GroupBox10)
        Me.TabPageShowColor.Location = New System.Drawing.Point(4, 40)
        Me.TabPageShowColor.Name = "TabPageShowColor"
        Me.TabPageShowColor.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageShowColor.Size = New System.Drawing.Size(226, 492)
        Me.TabPageShowColor.TabIndex = 1
        Me.TabPageShowColor.Text = "天体・星図色"
        Me.TabPageShowColor.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.UserConColor2SpectrumM)
        Me.GroupBox20.Controls.Add(Me.UserConColor2SpectrumO)
        Me.GroupBox20.Controls.Add(Me.UserConColor2SpectrumK)
        Me.GroupBox20.Controls.Add(Me.UserConColor2SpectrumB)
        Me.GroupBox20.Controls.Add(Me.UserConColor2SpectrumG)
        Me.GroupBox20.Controls.Add(Me.UserConColor2SpectrumA)
        Me.GroupBox20.Controls.Add(Me.UserConColor2SpectrumF)
        Me.GroupBox20.Location = New System.Drawing.Point(3, 290)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(218, 99)
        Me.GroupBox20.TabIndex = 13
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "スペクトル型"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.UsrConColorMoonKage)
        Me.GroupBox15.Controls.Add(Me.UsrConColorSaturn)
        Me.GroupBox15.Controls.Add(Me.UsrConColorVenus)
        Me.GroupBox15.Controls.Add(Me.UsrConColorMars)
        Me.GroupBox15.Controls.Add(Me.UsrConColorMoon)
        Me.GroupBox15.Controls.Add(Me.UsrConColorJupiter)
        Me.GroupBox15.Location = New System.Drawing.Point(3, 147)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(218, 137)
        Me.GroupBox15.TabIndex = 3
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "惑星・月"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.UsrConColorAmanogawa)
        Me.GroupBox11.Controls.Add(Me.UsrConColorKose)
        Me.GroupBox11.Controls.Add(Me.GroupBox13)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 86)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(218, 55)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "恒星"
        '
        'GroupBox13
        '
        Me.GroupBox13.Location = New System.Drawing.Point(8, 138)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(186, 60)
        Me.GroupBox13.TabIndex = 9
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "GroupBox13"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.UsrConColorWaku)
        Me.GroupBox10.Controls.Add(Me.UsrConColorSeizu)
        Me.GroupBox10.Controls.Add(Me.UsrConColorMado)
        Me.GroupBox10.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(218, 75)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "全体"
        '
        'TabPageTextColor
        '
        Me.TabPageTextColor.Controls.Add(Me.GroupBox19)
        Me.TabPageTextColor.Controls.Add(Me.GroupBox17)
        Me.TabPageTextColor.Controls.Add(Me.GroupBox16)
        Me.TabPageTextColor.Controls.Add(Me.GroupBox14)
        Me.TabPageTextColor.Location = New System.Drawing.Point(4, 40)
        Me.TabPageTextColor.Name = "TabPageTextColor"
        Me.TabPageTextColor.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTextColor.Size = New System.Drawing.Size(226, 492)
        Me.TabPageTextColor.TabIndex = 3
        Me.TabPageTextColor.Text = "文字・線色"
        Me.TabPageTextColor.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.UsrConColorGatsuNichi)
        Me.GroupBox19.Controls.Add(Me.UsrConColorJiFun)
        Me.GroupBox19.Location = New System.Drawing.Point(3, 212)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(217, 55)
        Me.GroupBox19.TabIndex = 6
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "目盛り文字"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.UsrConColorLineSekkeiSekii)
        Me.GroupBox17.Controls.Add(Me.UsrConColorLineSekido)
        Me.GroupBox17.Controls.Add(Me.UsrConColorLineKodo)
        Me.GroupBox17.Controls.Add(Me.UsrConColorLineKisetsu)
        Me.GroupBox17.Controls.Add(Me.UsrConColorLineSeiza)
        Me.GroupBox17.Location = New System.Drawing.Point(3, 273)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(217, 118)
        Me.GroupBox17.TabIndex = 5
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "星図線"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.UsrConColorS)
        Me.GroupBox16.Controls.Add(Me.UsrConColorM)
        Me.GroupBox16.Controls.Add(Me.UsrConColorL)
        Me.GroupBox16.Controls.Add(Me.UsrConColorHoui)
        Me.GroupBox16.Location = New System.Drawing.Point(3, 108)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(217, 98)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "表紙文字"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.UsrConColorNameMoon)
        Me.GroupBox14.Controls.Add(Me.UsrConColorNameKisetsu)
        Me.GroupBox14.Controls.Add(Me.UsrConColorNameKose)
        Me.GroupBox14.Controls.Add(Me.UsrConColorNameSeiza)
        Me.GroupBox14.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(217, 96)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "星図文字"
        '
        'TabPageOther
        '
        Me.TabPageOther.Controls.Add(Me.GroupBox21)
        Me.TabPageOther.Location = New System.Drawing.Point(4, 40)
        Me.TabPageOther.Name = "TabPageOther"
        Me.TabPageOther.Size = New System.Drawing.Size(226, 492)
        Me.TabPageOther.TabIndex = 5
        Me.TabPageOther.Text = "その他"
        Me.TabPageOther.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.CheckBoxKoseNum)
        Me.GroupBox21.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(220, 100)
        Me.GroupBox21.TabIndex = 12
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "その他"
        '
        'CheckBoxKoseNum
        '
        Me.CheckBoxKoseNum.AutoSize = True
        Me.CheckBoxKoseNum.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBoxKoseNum.Location = New System.Drawing.Point(10, 17)
        Me.CheckBoxKoseNum.Name = "CheckBoxKoseNum"
        Me.CheckBoxKoseNum.Size = New System.Drawing.Size(131, 16)
        Me.CheckBoxKoseNum.TabIndex = 12
        Me.CheckBoxKoseNum.Text = "恒星のHR番号を表示"
        Me.CheckBoxKoseNum.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBoxMonth)
        Me.GroupBox1.Controls.Add(Me.ComboBoxYear)
        Me.GroupBox1.Controls.Add(Me.ComboBoxShi)
        Me.GroupBox1.Controls.Add(Me.ComboBoxKen)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 70)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "観測地・観測年月"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(189, 44)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 16)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "版"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(161, 44)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 16)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "月"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(87, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "年"
        '
        'ComboBoxMonth
        '
        Me.ComboBoxMonth.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.ComboBoxMonth.FormattingEnabled = True
        Me.ComboBoxMonth.Location = New System.Drawing.Point(111, 42)
        Me.ComboBoxMonth.Name = "ComboBoxMonth"
        Me.ComboBoxMonth.Size = New System.Drawing.Size(50, 21)
        Me.ComboBoxMonth.TabIndex = 32
        '
        'ComboBoxYear
        '
        Me.ComboBoxYear.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.ComboBoxYear.FormattingEnabled = True
        Me.ComboBoxYear.Location = New System.Drawing.Point(11, 42)
        Me.ComboBoxYear.Name = "ComboBoxYear"
        Me.ComboBoxYear.Size = New System.Drawing.Size(76, 21)
        Me.ComboBoxYear.TabIndex = 31
        '
        'ComboBoxShi
        '
        Me.ComboBoxShi.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.ComboBoxShi.FormattingEnabled = True
        Me.ComboBoxShi.Location = New System.Drawing.Point(101, 17)
        Me.ComboBoxShi.Name = "ComboBoxShi"
        Me.ComboBoxShi.Size = New System.Drawing.Size(103, 21)
        Me.ComboBoxShi.TabIndex = 30
        '
        'ComboBoxKen
        '
        Me.ComboBoxKen.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.ComboBoxKen.FormattingEnabled = True
        Me.ComboBoxKen.Location = New System.Drawing.Point(11, 17)
        Me.ComboBoxKen.Name = "ComboBoxKen"
        Me.ComboBoxKen.Size = New System.Drawing.Size(88, 21)
        Me.ComboBoxKen.TabIndex = 29
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(275, 48)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(53, 20)
        Me.ComboBox1.TabIndex = 43
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(355, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(441, 12)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ViewToolStripButton, Me.PrintToolStripButton, Me.toolStripSeparator6, Me.DrawToolStripButton, Me.LineToolStripButton, Me.TextToolStripButton, Me.UndoToolStripButton, Me.ClearToolStripButton, Me.toolStripSeparator7, Me.HelpToolStripButton, Me.ToolStripSeparator8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(919, 25)
        Me.ToolStrip1.TabIndex = 45
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "新規作成(&N)"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "開く(&O)"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "保存(&S)"
        '
        'ViewToolStripButton
        '
        Me.ViewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ViewToolStripButton.Image = My.Resources.Resources.btn_view
        Me.ViewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ViewToolStripButton.Name = "ViewToolStripButton"
        Me.ViewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ViewToolStripButton.Text = "プレビュー(&S)"
        Me.ViewToolStripButton.ToolTipText = "プレビュー(V)"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "印刷(&P)"
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.toolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'DrawToolStripButton
        '
        Me.DrawToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DrawToolStripButton.Image = CType(resources.GetObject("DrawToolStripButton.Image"), System.Drawing.Image)
        Me.DrawToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DrawToolStripButton.Name = "DrawToolStripButton"
        Me.DrawToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.DrawToolStripButton.Text = "再描画"
        '
        'LineToolStripButton
        '
        Me.LineToolStripButton.CheckOnClick = True
        Me.LineToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LineToolStripButton.Image = CType(resources.GetObject("LineToolStripButton.Image"), System.Drawing.Image)
        Me.LineToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LineToolStripButton.Name = "LineToolStripButton"
        Me.LineToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.LineToolStripButton.Text = "線の挿入"
        '
        'TextToolStripButton
        '
        Me.TextToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TextToolStripButton.Image = CType(resources.GetObject("TextToolStripButton.Image"), System.Drawing.Image)
        Me.TextToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TextToolStripButton.Name = "TextToolStripButton"
        Me.TextToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.TextToolStripButton.Text = "テキストの挿入"
        '
        'UndoToolStripButton
        '
        Me.UndoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UndoToolStripButton.Image = CType(resources.GetObject("UndoToolStripButton.Image"), System.Drawing.Image)
        Me.UndoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UndoToolStripButton.Name = "UndoToolStripButton"
        Me.UndoToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.UndoToolStripButton.Text = "取り消し"
        '
        'ClearToolStripButton
        '
        Me.ClearToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ClearToolStripButton.Image = CType(resources.GetObject("ClearToolStripButton.Image"), System.Drawing.Image)
        Me.ClearToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ClearToolStripButton.Name = "ClearToolStripButton"
        Me.ClearToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ClearToolStripButton.Text = "挿入の消去"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "ヘルプ"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(919, 26)
        Me.MenuStrip1.TabIndex = 46
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ToolStripSeparator9, Me.HtbmlEditToolStripMenuItem, Me.Htbmlファイル保存ToolStripMenuItem, Me.Htbmlファイルを閉じるToolStripMenuItem, Me.toolStripSeparator1, Me.PageSetToolStripMenuItem, Me.ViewToolStripMenuItem, Me.PrintToolStripMenuItem, Me.toolStripSeparator2, Me.eXitToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.NewToolStripMenuItem.Text = "新規作成(&N)"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.OpenToolStripMenuItem.Text = "開く(&O)"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.SaveToolStripMenuItem.Text = "保存(&S)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(282, 6)
        '
        'HtbmlEditToolStripMenuItem
        '
        Me.HtbmlEditToolStripMenuItem.Name = "HtbmlEditToolStripMenuItem"
        Me.HtbmlEditToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.HtbmlEditToolStripMenuItem.Text = "テキストファイルとして開く（hbml）"
        '
        'Htbmlファイル保存ToolStripMenuItem
        '
        Me.Htbmlファイル保存ToolStripMenuItem.Name = "Htbmlファイル保存ToolStripMenuItem"
        Me.Htbmlファイル保存ToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.Htbmlファイル保存ToolStripMenuItem.Text = "テキストファイルの保存"
        '
        'Htbmlファイルを閉じるToolStripMenuItem
        '
        Me.Htbmlファイルを閉じるToolStripMenuItem.Name = "Htbmlファイルを閉じるToolStripMenuItem"
        Me.Htbmlファイルを閉じるToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.Htbmlファイルを閉じるToolStripMenuItem.Text = "テキストファイルを閉じる"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(282, 6)
        '
        'PageSetToolStripMenuItem
        '
        Me.PageSetToolStripMenuItem.Name = "PageSetToolStripMenuItem"
        Me.PageSetToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.PageSetToolStripMenuItem.Text = "ページ設定"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.Image = CType(resources.GetObject("ViewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ViewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.ViewToolStripMenuItem.Text = "印刷プレビュー(&V)"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.PrintToolStripMenuItem.Text = "印刷(&P)"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(282, 6)
        '
        'eXitToolStripMenuItem
        '
        Me.eXitToolStripMenuItem.Name = "eXitToolStripMenuItem"
        Me.eXitToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.eXitToolStripMenuItem.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.ToolStripSeparator3, Me.MadoUserTextToolStripMenuItem, Me.MadoNanUserTextToolStripMenuItem, Me.ToolStripSeparator12, Me.TextToolStripMenuItem, Me.LineToolStripMenuItem, Me.ToolStripSeparator4, Me.DrawToolStripMenuItem, Me.ClearToolStripMenuItem})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(61, 22)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = CType(resources.GetObject("UndoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.UndoToolStripMenuItem.Text = "取り消し(&U)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(224, 6)
        '
        'MadoUserTextToolStripMenuItem
        '
        Me.MadoUserTextToolStripMenuItem.Name = "MadoUserTextToolStripMenuItem"
        Me.MadoUserTextToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.MadoUserTextToolStripMenuItem.Text = "全天表紙窓テキスト挿入"
        '
        'MadoNanUserTextToolStripMenuItem
        '
        Me.MadoNanUserTextToolStripMenuItem.Name = "MadoNanUserTextToolStripMenuItem"
        Me.MadoNanUserTextToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.MadoNanUserTextToolStripMenuItem.Text = "南天表紙窓テキスト挿入"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(224, 6)
        '
        'TextToolStripMenuItem
        '
        Me.TextToolStripMenuItem.Image = CType(resources.GetObject("TextToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TextToolStripMenuItem.Name = "TextToolStripMenuItem"
        Me.TextToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.TextToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.TextToolStripMenuItem.Text = "テキスト挿入（&T）"
        '
        'LineToolStripMenuItem
        '
        Me.LineToolStripMenuItem.CheckOnClick = True
        Me.LineToolStripMenuItem.Image = CType(resources.GetObject("LineToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LineToolStripMenuItem.Name = "LineToolStripMenuItem"
        Me.LineToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.LineToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.LineToolStripMenuItem.Text = "直線の挿入(&K）"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(224, 6)
        '
        'DrawToolStripMenuItem
        '
        Me.DrawToolStripMenuItem.Image = CType(resources.GetObject("DrawToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DrawToolStripMenuItem.Name = "DrawToolStripMenuItem"
        Me.DrawToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.DrawToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.DrawToolStripMenuItem.Text = "再描画(&V)"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Image = CType(resources.GetObject("ClearToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.ClearToolStripMenuItem.Text = "挿入の消去(&D)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.検索SToolStripMenuItem, Me.WebToolStripMenuItem, Me.DocToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(75, 22)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        '検索SToolStripMenuItem
        '
        Me.検索SToolStripMenuItem.Name = "検索SToolStripMenuItem"
        Me.検索SToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.検索SToolStripMenuItem.Text = "検索(&S)"
        '
        'WebToolStripMenuItem
        '
        Me.WebToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.WebToolStripMenuItem.Image = CType(resources.GetObject("WebToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WebToolStripMenuItem.Name = "WebToolStripMenuItem"
        Me.WebToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.WebToolStripMenuItem.Text = "星座早見のページ"
        '
        'DocToolStripMenuItem
        '
        Me.DocToolStripMenuItem.Name = "DocToolStripMenuItem"
        Me.DocToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.DocToolStripMenuItem.Text = "ドキュメントの表示"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(187, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.AboutToolStripMenuItem.Text = "バージョン情報(&A)..."
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(398, 298)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(245, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "表示"
        '
        'ComboBoxFontNameOnBar
        '
        Me.ComboBoxFontNameOnBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFontNameOnBar.FormattingEnabled = True
        Me.ComboBoxFontNameOnBar.Location = New System.Drawing.Point(322, 27)
        Me.ComboBoxFontNameOnBar.Name = "ComboBoxFontNameOnBar"
        Me.ComboBoxFontNameOnBar.Size = New System.Drawing.Size(91, 20)
        Me.ComboBoxFontNameOnBar.TabIndex = 48
        '
        'ComboBoxLineStyleOnBar
        '
        Me.ComboBoxLineStyleOnBar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxLineStyleOnBar.FormattingEnabled = True
        Me.ComboBoxLineStyleOnBar.Location = New System.Drawing.Point(455, 27)
        Me.ComboBoxLineStyleOnBar.Name = "ComboBoxLineStyleOnBar"
        Me.ComboBoxLineStyleOnBar.Size = New System.Drawing.Size(80, 20)
        Me.ComboBoxLineStyleOnBar.TabIndex = 49
        '
        'NumericUpDownFontSizeOnBar
        '
        Me.NumericUpDownFontSizeOnBar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.NumericUpDownFontSizeOnBar.Location = New System.Drawing.Point(412, 27)
        Me.NumericUpDownFontSizeOnBar.Margin = New System.Windows.Forms.Padding(0)
        Me.NumericUpDownFontSizeOnBar.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownFontSizeOnBar.Name = "NumericUpDownFontSizeOnBar"
        Me.NumericUpDownFontSizeOnBar.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownFontSizeOnBar.TabIndex = 50
        Me.NumericUpDownFontSizeOnBar.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDownLineWidthOnBar
        '
        Me.NumericUpDownLineWidthOnBar.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.NumericUpDownLineWidthOnBar.Location = New System.Drawing.Point(534, 27)
        Me.NumericUpDownLineWidthOnBar.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDownLineWidthOnBar.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownLineWidthOnBar.Name = "NumericUpDownLineWidthOnBar"
        Me.NumericUpDownLineWidthOnBar.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownLineWidthOnBar.TabIndex = 51
        Me.NumericUpDownLineWidthOnBar.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 697)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(919, 23)
        Me.StatusStrip1.TabIndex = 55
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(92, 18)
        Me.ToolStripStatusLabel1.Text = "星座早見盤工房"
        '
        'TabControlRight
        '
        Me.TabControlRight.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlRight.Controls.Add(Me.TabPageZenten)
        Me.TabControlRight.Controls.Add(Me.TabPageZenMado)
        Me.TabControlRight.Controls.Add(Me.TabPageNanten)
        Me.TabControlRight.Controls.Add(Me.TabPageNanMado)
        Me.TabControlRight.Controls.Add(Me.TabPageHtbml)
        Me.TabControlRight.Controls.Add(Me.TabPageHome)
        Me.TabControlRight.Controls.Add(Me.TabPageDoc)
        Me.TabControlRight.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.TabControlRight.Location = New System.Drawing.Point(244, 69)
        Me.TabControlRight.Name = "TabControlRight"
        Me.TabControlRight.SelectedIndex = 0
        Me.TabControlRight.Size = New System.Drawing.Size(675, 621)
        Me.TabControlRight.TabIndex = 56
        '
        'TabPageZenten
        '
        Me.TabPageZenten.Controls.Add(Me.PanelZenten)
        Me.TabPageZenten.Location = New System.Drawing.Point(4, 25)
        Me.TabPageZenten.Name = "TabPageZenten"
        Me.TabPageZenten.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageZenten.Size = New System.Drawing.Size(667, 592)
        Me.TabPageZenten.TabIndex = 0
        Me.TabPageZenten.Text = "全天星図"
        Me.TabPageZenten.UseVisualStyleBackColor = True
        '
        'TabPageZenMado
        '
        Me.TabPageZenMado.Controls.Add(Me.PanelZentenMado)
        Me.TabPageZenMado.Location = New System.Drawing.Point(4, 25)
        Me.TabPageZenMado.Name = "TabPageZenMado"
        Me.TabPageZenMado.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageZenMado.Size = New System.Drawing.Size(667, 592)
        Me.TabPageZenMado.TabIndex = 1
        Me.TabPageZenMado.Text = "全天窓・表紙"
        Me.TabPageZenMado.UseVisualStyleBackColor = True
        '
        'PanelZentenMado
        '
        Me.PanelZentenMado.AutoScroll = True
        Me.PanelZentenMado.AutoScrollMargin = New System.Drawing.Size(1, 1)
        Me.PanelZentenMado.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelZentenMado.Controls.Add(Me.TextBox2)
        Me.PanelZentenMado.Controls.Add(Me.PictureBoxZentenMado)
        Me.PanelZentenMado.Controls.Add(Me.PanelZentenMadoKage)
        Me.PanelZentenMado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelZentenMado.Location = New System.Drawing.Point(3, 3)
        Me.PanelZentenMado.Name = "PanelZentenMado"
        Me.PanelZentenMado.Size = New System.Drawing.Size(661, 586)
        Me.PanelZentenMado.TabIndex = 37
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(93, 34)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(80, 22)
        Me.TextBox2.TabIndex = 9
        '
        'PictureBoxZentenMado
        '
        Me.PictureBoxZentenMado.BackColor = System.Drawing.Color.White
        Me.PictureBoxZentenMado.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxZentenMado.Location = New System.Drawing.Point(10, 10)
        Me.PictureBoxZentenMado.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxZentenMado.Name = "PictureBoxZentenMado"
        Me.PictureBoxZentenMado.Size = New System.Drawing.Size(182, 277)
        Me.PictureBoxZentenMado.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxZentenMado.TabIndex = 7
        Me.PictureBoxZentenMado.TabStop = False
        '
        'PanelZentenMadoKage
        '
        Me.PanelZentenMadoKage.BackColor = System.Drawing.Color.Silver
        Me.PanelZentenMadoKage.Location = New System.Drawing.Point(15, 15)
        Me.PanelZentenMadoKage.Name = "PanelZentenMadoKage"
        Me.PanelZentenMadoKage.Size = New System.Drawing.Size(189, 280)
        Me.PanelZentenMadoKage.TabIndex = 8
        '
        'TabPageNanten
        '
        Me.TabPageNanten.Controls.Add(Me.PanelNanten)
        Me.TabPageNanten.Location = New System.Drawing.Point(4, 25)
        Me.TabPageNanten.Name = "TabPageNanten"
        Me.TabPageNanten.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageNanten.Size = New System.Drawing.Size(667, 592)
        Me.TabPageNanten.TabIndex = 2
        Me.TabPageNanten.Text = "南天星図"
        Me.TabPageNanten.UseVisualStyleBackColor = True
        '
        'PanelNanten
        '
        Me.PanelNanten.AutoScroll = True
        Me.PanelNanten.AutoScrollMargin = New System.Drawing.Size(1, 1)
        Me.PanelNanten.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelNanten.Controls.Add(Me.TextBox3)
        Me.PanelNanten.Controls.Add(Me.PictureBoxNanten)
        Me.PanelNanten.Controls.Add(Me.PanelNantenKage)
        Me.PanelNanten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelNanten.Location = New System.Drawing.Point(3, 3)
        Me.PanelNanten.Name = "PanelNanten"
        Me.PanelNanten.Size = New System.Drawing.Size(661, 586)
        Me.PanelNanten.TabIndex = 37
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.TextBox3.Location = New System.Drawing.Point(20, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(87, 22)
        Me.TextBox3.TabIndex = 10
        '
        'PictureBoxNanten
        '
        Me.PictureBoxNanten.BackColor = System.Drawing.Color.White
        Me.PictureBoxNanten.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxNanten.Location = New System.Drawing.Point(10, 10)
        Me.PictureBoxNanten.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxNanten.Name = "PictureBoxNanten"
        Me.PictureBoxNanten.Size = New System.Drawing.Size(146, 245)
        Me.PictureBoxNanten.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxNanten.TabIndex = 7
        Me.PictureBoxNanten.TabStop = False
        '
        'PanelNantenKage
        '
        Me.PanelNantenKage.BackColor = System.Drawing.Color.Silver
        Me.PanelNantenKage.Location = New System.Drawing.Point(15, 15)
        Me.PanelNantenKage.Name = "PanelNantenKage"
        Me.PanelNantenKage.Size = New System.Drawing.Size(151, 244)
        Me.PanelNantenKage.TabIndex = 8
        '
        'TabPageNanMado
        '
        Me.TabPageNanMado.Controls.Add(Me.PanelNantenMado)
        Me.TabPageNanMado.Location = New System.Drawing.Point(4, 25)
        Me.TabPageNanMado.Name = "TabPageNanMado"
        Me.TabPageNanMado.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageNanMado.Size = New System.Drawing.Size(667, 592)
        Me.TabPageNanMado.TabIndex = 3
        Me.TabPageNanMado.Text = "南天窓・表紙"
        Me.TabPageNanMado.UseVisualStyleBackColor = True
        '
        'PanelNantenMado
        '
        Me.PanelNantenMado.AutoScroll = True
        Me.PanelNantenMado.AutoScrollMargin = New System.Drawing.Size(1, 1)
        Me.PanelNantenMado.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelNantenMado.Controls.Add(Me.TextBox4)
        Me.PanelNantenMado.Controls.Add(Me.PictureBoxNantenMado)
        Me.PanelNantenMado.Controls.Add(Me.PanelNantenMadoKage)
        Me.PanelNantenMado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelNantenMado.Location = New System.Drawing.Point(3, 3)
        Me.PanelNantenMado.Name = "PanelNantenMado"
        Me.PanelNantenMado.Size = New System.Drawing.Size(661, 586)
        Me.PanelNantenMado.TabIndex = 37
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.TextBox4.Location = New System.Drawing.Point(88, 23)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(85, 22)
        Me.TextBox4.TabIndex = 10
        '
        'PictureBoxNantenMado
        '
        Me.PictureBoxNantenMado.BackColor = System.Drawing.Color.White
        Me.PictureBoxNantenMado.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBoxNantenMado.Location = New System.Drawing.Point(10, 10)
        Me.PictureBoxNantenMado.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxNantenMado.Name = "PictureBoxNantenMado"
        Me.PictureBoxNantenMado.Size = New System.Drawing.Size(191, 305)
        Me.PictureBoxNantenMado.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxNantenMado.TabIndex = 7
        Me.PictureBoxNantenMado.TabStop = False
        '
        'PanelNantenMadoKage
        '
        Me.PanelNantenMadoKage.BackColor = System.Drawing.Color.Silver
        Me.PanelNantenMadoKage.Location = New System.Drawing.Point(15, 15)
        Me.PanelNantenMadoKage.Name = "PanelNantenMadoKage"
        Me.PanelNantenMadoKage.Size = New System.Drawing.Size(211, 324)
        Me.PanelNantenMadoKage.TabIndex = 8
        '
        'TabPageHtbml
        '
        Me.TabPageHtbml.Controls.Add(Me.ToolStrip3)
        Me.TabPageHtbml.Controls.Add(Me.TextBoxEditHtbml)
        Me.TabPageHtbml.Location = New System.Drawing.Point(4, 25)
        Me.TabPageHtbml.Name = "TabPageHtbml"
        Me.TabPageHtbml.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageHtbml.Size = New System.Drawing.Size(667, 592)
        Me.TabPageHtbml.TabIndex = 4
        Me.TabPageHtbml.Text = "hbml編集"
        Me.TabPageHtbml.UseVisualStyleBackColor = True
        '
        'ToolStrip3
        '
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNw, Me.ToolStripButtonOp, Me.ToolStripButtonSv, Me.ToolStripSeparator14, Me.ToolStripButtonTbCl})
        Me.ToolStrip3.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(661, 25)
        Me.ToolStrip3.TabIndex = 46
        Me.ToolStrip3.Text = "ToolStrip4"
        '
        'ToolStripButtonNw
        '
        Me.ToolStripButtonNw.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonNw.Image = CType(resources.GetObject("ToolStripButtonNw.Image"), System.Drawing.Image)
        Me.ToolStripButtonNw.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNw.Name = "ToolStripButtonNw"
        Me.ToolStripButtonNw.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonNw.Text = "新規"
        '
        'ToolStripButtonOp
        '
        Me.ToolStripButtonOp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonOp.Image = CType(resources.GetObject("ToolStripButtonOp.Image"), System.Drawing.Image)
        Me.ToolStripButtonOp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonOp.Name = "ToolStripButtonOp"
        Me.ToolStripButtonOp.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonOp.Text = "開く"
        '
        'ToolStripButtonSv
        '
        Me.ToolStripButtonSv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonSv.Image = CType(resources.GetObject("ToolStripButtonSv.Image"), System.Drawing.Image)
        Me.ToolStripButtonSv.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSv.Name = "ToolStripButtonSv"
        Me.ToolStripButtonSv.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonSv.Text = "保存"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonTbCl
        '
        Me.ToolStripButtonTbCl.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonTbCl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonTbCl.Image = CType(resources.GetObject("ToolStripButtonTbCl.Image"), System.Drawing.Image)
        Me.ToolStripButtonTbCl.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonTbCl.Name = "ToolStripButtonTbCl"
        Me.ToolStripButtonTbCl.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonTbCl.Text = "閉じる"
        '
        'TextBoxEditHtbml
        '
        Me.TextBoxEditHtbml.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxEditHtbml.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.TextBoxEditHtbml.Location = New System.Drawing.Point(0, 31)
        Me.TextBoxEditHtbml.Multiline = True
        Me.TextBoxEditHtbml.Name = "TextBoxEditHtbml"
        Me.TextBoxEditHtbml.Size = New System.Drawing.Size(671, 562)
        Me.TextBoxEditHtbml.TabIndex = 11
        '
        'TabPageHome
        '
        Me.TabPageHome.Controls.Add(Me.ToolStrip2)
        Me.TabPageHome.Controls.Add(Me.WebBrowser1)
        Me.TabPageHome.Location = New System.Drawing.Point(4, 25)
        Me.TabPageHome.Name = "TabPageHome"
        Me.TabPageHome.Size = New System.Drawing.Size(667, 592)
        Me.TabPageHome.TabIndex = 5
        Me.TabPageHome.Text = "サポートページ"
        Me.TabPageHome.UseVisualStyleBackColor = True
        '
        'ToolStrip2
        '
        Me.ToolStrip2.CanOverflow = False
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonBk, Me.ToolStripButtonFw, Me.ToolStripButtonRl, Me.ToolStripButtonSt, Me.ToolStripButtonHm, Me.ToolStripSeparator10, Me.ToolStripLabel1, Me.ToolStripTextBoxAd, Me.ToolStripButtonGo, Me.ToolStripSeparator11, Me.ToolStripButtonCl})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(667, 25)
        Me.ToolStrip2.TabIndex = 14
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButtonBk
        '
        Me.ToolStripButtonBk.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonBk.Image = CType(resources.GetObject("ToolStripButtonBk.Image"), System.Drawing.Image)
        Me.ToolStripButtonBk.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBk.Name = "ToolStripButtonBk"
        Me.ToolStripButtonBk.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonBk.Text = "戻る"
        '
        'ToolStripButtonFw
        '
        Me.ToolStripButtonFw.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonFw.Image = CType(resources.GetObject("ToolStripButtonFw.Image"), System.Drawing.Image)
        Me.ToolStripButtonFw.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFw.Name = "ToolStripButtonFw"
        Me.ToolStripButtonFw.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonFw.Text = "進む"
        '
        'ToolStripButtonRl
        '
        Me.ToolStripButtonRl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonRl.Image = CType(resources.GetObject("ToolStripButtonRl.Image"), System.Drawing.Image)
        Me.ToolStripButtonRl.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRl.Name = "ToolStripButtonRl"
        Me.ToolStripButtonRl.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonRl.Text = "更新"
        '
        'ToolStripButtonSt
        '
        Me.ToolStripButtonSt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonSt.Image = CType(resources.GetObject("ToolStripButtonSt.Image"), System.Drawing.Image)
        Me.ToolStripButtonSt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSt.Name = "ToolStripButtonSt"
        Me.ToolStripButtonSt.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonSt.Text = "中止"
        '
        'ToolStripButtonHm
        '
        Me.ToolStripButtonHm.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonHm.Image = CType(resources.GetObject("ToolStripButtonHm.Image"), System.Drawing.Image)
        Me.ToolStripButtonHm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonHm.Name = "ToolStripButtonHm"
        Me.ToolStripButtonHm.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonHm.Text = "ホーム"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel1.Text = "アドレス"
        '
        'ToolStripTextBoxAd
        '
        Me.ToolStripTextBoxAd.Name = "ToolStripTextBoxAd"
        Me.ToolStripTextBoxAd.Size = New System.Drawing.Size(300, 25)
        '
        'ToolStripButtonGo
        '
        Me.ToolStripButtonGo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonGo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGo.Name = "ToolStripButtonGo"
        Me.ToolStripButtonGo.Size = New System.Drawing.Size(26, 22)
        Me.ToolStripButtonGo.Text = "go"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonCl
        '
        Me.ToolStripButtonCl.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonCl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonCl.Image = CType(resources.GetObject("ToolStripButtonCl.Image"), System.Drawing.Image)
        Me.ToolStripButtonCl.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCl.Name = "ToolStripButtonCl"
        Me.ToolStripButtonCl.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonCl.Text = "閉じる"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 28)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(674, 565)
        Me.WebBrowser1.TabIndex = 13
        '
        'TabPageDoc
        '
        Me.TabPageDoc.Controls.Add(Me.ToolStrip6)
        Me.TabPageDoc.Controls.Add(Me.TextBoxDoc)
        Me.TabPageDoc.Location = New System.Drawing.Point(4, 25)
        Me.TabPageDoc.Name = "TabPageDoc"
        Me.TabPageDoc.Size = New System.Drawing.Size(667, 592)
        Me.TabPageDoc.TabIndex = 6
        Me.TabPageDoc.Text = "ドキュメント"
        Me.TabPageDoc.UseVisualStyleBackColor = True
        '
        'ToolStrip6
        '
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonDocClose})
        Me.ToolStrip6.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip6.Size = New System.Drawing.Size(667, 25)
        Me.ToolStrip6.TabIndex = 1
        Me.ToolStrip6.Text = "ToolStrip6"
        '
        'ToolStripButtonDocClose
        '
        Me.ToolStripButtonDocClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonDocClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonDocClose.Image = CType(resources.GetObject("ToolStripButtonDocClose.Image"), System.Drawing.Image)
        Me.ToolStripButtonDocClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDocClose.Name = "ToolStripButtonDocClose"
        Me.ToolStripButtonDocClose.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonDocClose.Text = "ToolStripButton12"
        '
        'TextBoxDoc
        '
        Me.TextBoxDoc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDoc.BackColor = System.Drawing.Color.White
        Me.TextBoxDoc.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.TextBoxDoc.Location = New System.Drawing.Point(0, 25)
        Me.TextBoxDoc.Multiline = True
        Me.TextBoxDoc.Name = "TextBoxDoc"
        Me.TextBoxDoc.ReadOnly = True
        Me.TextBoxDoc.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxDoc.Size = New System.Drawing.Size(674, 565)
        Me.TextBoxDoc.TabIndex = 0
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Panel9)
        Me.TabPage11.Location = New System.Drawing.Point(4, 21)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(556, 569)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "全天星図"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.AutoScroll = True
        Me.Panel9.AutoScrollMargin = New System.Drawing.Size(1, 1)
        Me.Panel9.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel9.Controls.Add(Me.TextBox5)
        Me.Panel9.Controls.Add(Me.PictureBox5)
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(3, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(550, 563)
        Me.Panel9.TabIndex = 36
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.TextBox5.Location = New System.Drawing.Point(200, 21)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(13, 22)
        Me.TextBox5.TabIndex = 11
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox5.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(216, 261)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 7
        Me.PictureBox5.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Silver
        Me.Panel10.Location = New System.Drawing.Point(15, 15)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(225, 272)
        Me.Panel10.TabIndex = 8
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Panel11)
        Me.TabPage12.Location = New System.Drawing.Point(4, 21)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(556, 569)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "全天表紙窓"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.AutoScroll = True
        Me.Panel11.AutoScrollMargin = New System.Drawing.Size(1, 1)
        Me.Panel11.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel11.Controls.Add(Me.TextBox6)
        Me.Panel11.Controls.Add(Me.PictureBox6)
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(556, 569)
        Me.Panel11.TabIndex = 37
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Location = New System.Drawing.Point(41, 25)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(80, 19)
        Me.TextBox6.TabIndex = 9
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox6.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(182, 277)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 7
        Me.PictureBox6.TabStop = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Silver
        Me.Panel12.Location = New System.Drawing.Point(15, 15)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(189, 280)
        Me.Panel12.TabIndex = 8
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Panel13)
        Me.TabPage13.Location = New System.Drawing.Point(4, 21)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(556, 569)
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "南天星図"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel13.AutoScroll = True
        Me.Panel13.AutoScrollMargin = New System.Drawing.Size(1, 1)
        Me.Panel13.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel13.Controls.Add(Me.TextBox7)
        Me.Panel13.Controls.Add(Me.PictureBox7)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(556, 569)
        Me.Panel13.TabIndex = 37
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.TextBox7.Location = New System.Drawing.Point(20, 20)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(87, 22)
        Me.TextBox7.TabIndex = 10
    End Sub

End Class
