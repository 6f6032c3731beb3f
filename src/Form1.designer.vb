Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxPlanet = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CheckBoxStn12 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn11 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn10 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStn1 = New System.Windows.Forms.CheckBox()
        Me.LabelStn = New System.Windows.Forms.Label()
        Me.CheckBoxJpt12 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt11 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt10 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt1 = New System.Windows.Forms.CheckBox()
        Me.LabelJpt = New System.Windows.Forms.Label()
        Me.CheckBoxVns12 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns11 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns10 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns1 = New System.Windows.Forms.CheckBox()
        Me.LabelVns = New System.Windows.Forms.Label()
        Me.CheckBoxMrs12 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs11 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs10 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs9 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs1 = New System.Windows.Forms.CheckBox()
        Me.LabelMrs = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CheckBoxStn13 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxJpt13 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxVns13 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMrs13 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TabPageText = New System.Windows.Forms.TabPage()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownSizeFun = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxFontFun = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.NumericUpDownSizeNichi = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSizeGatsu = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSizeJi = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxFontNichi = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFontGatsu = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFontJi = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ComboBoxStyleSekkeiSekii = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownWidthSekkeiSekii = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBoxStyleSekido = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownWidthSekido = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBoxStyleKodo = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownWidthKodo = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDownWidthKisetsu = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownWidthSeiza = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxStyleKisetsu = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBoxStyleSeiza = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownSizeM = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxFontM = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBoxFontS = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownSizeS = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumericUpDownSizeL = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSizeHoui = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxFontL = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFontHoui = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDownSizeMoon = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBoxFontMoon = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownSizeKisetsu = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSizeKose = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSizeSeiza = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBoxFontSeiza = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBoxFontKose = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFontKisetsu = New System.Windows.Forms.ComboBox()
        Me.TabPageShowColor = New System.Windows.Forms.TabPage()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.UserConColor2SpectrumM = New hayami7.UserConColor2()
        Me.UserConColor2SpectrumO = New hayami7.UserConColor2()
        Me.UserConColor2SpectrumK = New hayami7.UserConColor2()
        Me.UserConColor2SpectrumB = New hayami7.UserConColor2()
        Me.UserConColor2SpectrumG = New hayami7.UserConColor2()
        Me.UserConColor2SpectrumA = New hayami7.UserConColor2()
        Me.UserConColor2SpectrumF = New hayami7.UserConColor2()
        Me.UsrConColorMoonKage = New hayami7.UsrConColor()
        Me.UsrConColorSaturn = New hayami7.UsrConColor()
        Me.UsrConColorVenus = New hayami7.UsrConColor()
        Me.UsrConColorMars = New hayami7.UsrConColor()
        Me.UsrConColorMoon = New hayami7.UsrConColor()
        Me.UsrConColorJupiter = New hayami7.UsrConColor()
        Me.UsrConColorAmanogawa = New hayami7.UsrConColor()
        Me.UsrConColorKose = New hayami7.UsrConColor()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.UsrConColorWaku = New hayami7.UsrConColor()
        Me.UsrConColorSeizu = New hayami7.UsrConColor()
        Me.UsrConColorMado = New hayami7.UsrConColor()
        Me.TabPageTextColor = New System.Windows.Forms.TabPage()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.UsrConColorGatsuNichi = New hayami7.UsrConColor()
        Me.UsrConColorJiFun = New hayami7.UsrConColor()
        Me.UsrConColorLineSekkeiSekii = New hayami7.UsrConColor()
        Me.UsrConColorLineSekido = New hayami7.UsrConColor()
        Me.UsrConColorLineKodo = New hayami7.UsrConColor()
        Me.UsrConColorLineKisetsu = New hayami7.UsrConColor()
        Me.UsrConColorLineSeiza = New hayami7.UsrConColor()
        Me.UsrConColorS = New hayami7.UsrConColor()
        Me.UsrConColorM = New hayami7.UsrConColor()
        Me.UsrConColorL = New hayami7.UsrConColor()
        Me.UsrConColorHoui = New hayami7.UsrConColor()
        Me.UsrConColorNameMoon = New hayami7.UsrConColor()
        Me.UsrConColorNameKisetsu = New hayami7.UsrConColor()
        Me.UsrConColorNameKose = New hayami7.UsrConColor()
        Me.UsrConColorNameSeiza = New hayami7.UsrConColor()
        Me.TabPageOther = New System.Windows.Forms.TabPage()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxKoseNum = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxMonth = New System.Windows.Forms.ComboBox()
        Me.ComboBoxYear = New System.Windows.Forms.ComboBox()
        Me.ComboBoxShi = New System.Windows.Forms.ComboBox()
        Me.ComboBoxKen = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ViewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.DrawToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LineToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TextToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.UndoToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ClearToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.HtbmlEditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Htbmlファイル保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Htbmlファイルを閉じるToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PageSetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.eXitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MadoUserTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MadoNanUserTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.TextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.DrawToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.検索SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxFontNameOnBar = New System.Windows.Forms.ComboBox()
        Me.ComboBoxLineStyleOnBar = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownFontSizeOnBar = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownLineWidthOnBar = New System.Windows.Forms.NumericUpDown()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControlRight = New System.Windows.Forms.TabControl()
        Me.TabPageZenten = New System.Windows.Forms.TabPage()
        Me.TabPageZenMado = New System.Windows.Forms.TabPage()
        Me.TabPageNanten = New System.Windows.Forms.TabPage()
        Me.TabPageNanMado = New System.Windows.Forms.TabPage()
        Me.TabPageHtbml = New System.Windows.Forms.TabPage()
        Me.TabPageHome = New System.Windows.Forms.TabPage()
        Me.TabPageDoc = New System.Windows.Forms.TabPage()
        Me.PanelZenten = New System.Windows.Forms.Panel()
        Me.PanelZentenMado = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBoxZentenMado = New System.Windows.Forms.PictureBox()
        Me.PanelZentenMadoKage = New System.Windows.Forms.Panel()
        Me.PanelNanten = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.PictureBoxNanten = New System.Windows.Forms.PictureBox()
        Me.PanelNantenKage = New System.Windows.Forms.Panel()
        Me.PanelNantenMado = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBoxNantenMado = New System.Windows.Forms.PictureBox()
        Me.PanelNantenMadoKage = New System.Windows.Forms.Panel()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.TextBoxEditHtbml = New System.Windows.Forms.TextBox()
        Me.ToolStripButtonNw = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonOp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSv = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonTbCl = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolStripButtonBk = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFw = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRl = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonHm = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBoxAd = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButtonGo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonCl = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip()
        Me.TextBoxDoc = New System.Windows.Forms.TextBox()
        Me.ToolStripButtonDocClose = New System.Windows.Forms.ToolStripButton()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.TextBoxFilename = New System.Windows.Forms.TextBox()
        Me.UsrOdCombo1 = New hayami7.UsrOdCombo()
        Me.TabControlLeft = New System.Windows.Forms.TabControl()
        Me.PictureBoxZenten = New System.Windows.Forms.PictureBox()
        Me.TabPageShow = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownWidthWakuse = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownWidthMoon = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownWidthKose = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownAmanogawaMitsudo = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownTokyu = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownWakuWidth = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSeiyaR = New System.Windows.Forms.NumericUpDown()
        Me.TabPagePlanet = New System.Windows.Forms.TabPage()
        CType(Me.PictureBoxZenten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelZenten.SuspendLayout()
        Me.TabControlLeft.SuspendLayout()
        Me.TabPageShow.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.NumericUpDownWidthWakuse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownWidthMoon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownWidthKose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDownAmanogawaMitsudo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTokyu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDownWakuWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSeiyaR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPagePlanet.SuspendLayout()
        Me.GroupBoxPlanet.SuspendLayout()
        Me.TabPageText.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.NumericUpDownSizeFun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeNichi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeGatsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeJi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDownWidthSekkeiSekii, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownWidthSekido, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownWidthKodo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownWidthKisetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownWidthSeiza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDownSizeM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeHoui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumericUpDownSizeMoon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeKisetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeKose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSizeSeiza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageShowColor.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPageTextColor.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPageOther.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.NumericUpDownFontSizeOnBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLineWidthOnBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControlRight.SuspendLayout()
        Me.TabPageZenten.SuspendLayout()
        Me.TabPageZenMado.SuspendLayout()
        Me.PanelZentenMado.SuspendLayout()
        CType(Me.PictureBoxZentenMado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageNanten.SuspendLayout()
        Me.PanelNanten.SuspendLayout()
        CType(Me.PictureBoxNanten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageNanMado.SuspendLayout()
        Me.PanelNantenMado.SuspendLayout()
        CType(Me.PictureBoxNantenMado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageHtbml.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.TabPageHome.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.TabPageDoc.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.ToolStrip5.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelZenten
        '
        Me.PanelZenten.AutoScroll = True
        Me.PanelZenten.AutoScrollMargin = New System.Drawing.Size(1, 1)
        Me.PanelZenten.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelZenten.Controls.Add(Me.PictureBoxZenten)
        Me.PanelZenten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelZenten.Location = New System.Drawing.Point(3, 3)
        Me.PanelZenten.Name = "PanelZenten"
        Me.PanelZenten.Size = New System.Drawing.Size(661, 586)
        Me.PanelZenten.TabIndex = 37
        '
        'PictureBoxZenten
        '
        Me.PictureBoxZenten.BackColor = System.Drawing.Color.White
        Me.PictureBoxZenten.Location = New System.Drawing.Point(10, 10)
        Me.PictureBoxZenten.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxZenten.Name = "PictureBoxZenten"
        Me.PictureBoxZenten.Size = New System.Drawing.Size(182, 277)
        Me.PictureBoxZenten.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxZenten.TabIndex = 7
        Me.PictureBoxZenten.TabStop = False
        '
        'TabControlLeft
        '
        Me.TabControlLeft.Controls.Add(Me.TabPageShow)
        Me.TabControlLeft.Controls.Add(Me.TabPageShowColor)
        Me.TabControlLeft.Controls.Add(Me.TabPageText)
        Me.TabControlLeft.Controls.Add(Me.TabPageTextColor)
        Me.TabControlLeft.Controls.Add(Me.TabPagePlanet)
        Me.TabControlLeft.Controls.Add(Me.TabPageOther)
        Me.TabControlLeft.Location = New System.Drawing.Point(4, 126)
        Me.TabControlLeft.Multiline = True
        Me.TabControlLeft.Name = "TabControlLeft"
        Me.TabControlLeft.SelectedIndex = 0
        Me.TabControlLeft.Size = New System.Drawing.Size(234, 536)
        Me.TabControlLeft.TabIndex = 42
        '
        'TabPageShow
        '
        Me.TabPageShow.Controls.Add(Me.GroupBox12)
        Me.TabPageShow.Controls.Add(Me.GroupBox8)
        Me.TabPageShow.Controls.Add(Me.GroupBox5)
        Me.TabPageShow.Controls.Add(Me.GroupBox4)
        Me.TabPageShow.Controls.Add(Me.GroupBox3)
        Me.TabPageShow.Controls.Add(Me.GroupBox2)
        Me.TabPageShow.Location = New System.Drawing.Point(4, 40)
        Me.TabPageShow.Name = "TabPageShow"
        Me.TabPageShow.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageShow.Size = New System.Drawing.Size(226, 492)
        Me.TabPageShow.TabIndex = 0
        Me.TabPageShow.Text = "表示"
        Me.TabPageShow.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.NumericUpDownWidthWakuse)
        Me.GroupBox12.Controls.Add(Me.NumericUpDownWidthMoon)
        Me.GroupBox12.Controls.Add(Me.NumericUpDownWidthKose)
        Me.GroupBox12.Location = New System.Drawing.Point(3, 364)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(220, 100)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "GroupBox12"
        '
        'NumericUpDownWidthWakuse
        '
        Me.NumericUpDownWidthWakuse.Location = New System.Drawing.Point(10, 70)
        Me.NumericUpDownWidthWakuse.Name = "NumericUpDownWidthWakuse"
        Me.NumericUpDownWidthWakuse.Size = New System.Drawing.Size(37, 19)
        Me.NumericUpDownWidthWakuse.TabIndex = 2
        '
        'NumericUpDownWidthMoon
        '
        Me.NumericUpDownWidthMoon.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDownWidthMoon.Name = "NumericUpDownWidthMoon"
        Me.NumericUpDownWidthMoon.Size = New System.Drawing.Size(37, 19)
        Me.NumericUpDownWidthMoon.TabIndex = 1
        '
        'NumericUpDownWidthKose
        '
        Me.NumericUpDownWidthKose.Location = New System.Drawing.Point(10, 18)
        Me.NumericUpDownWidthKose.Name = "NumericUpDownWidthKose"
        Me.NumericUpDownWidthKose.Size = New System.Drawing.Size(37, 19)
        Me.NumericUpDownWidthKose.TabIndex = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(3, 298)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(220, 60)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "GroupBox8"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(3, 232)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(220, 60)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(3, 166)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(220, 60)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.NumericUpDownAmanogawaMitsudo)
        Me.GroupBox3.Controls.Add(Me.NumericUpDownTokyu)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 86)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(220, 74)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'NumericUpDownAmanogawaMitsudo
        '
        Me.NumericUpDownAmanogawaMitsudo.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDownAmanogawaMitsudo.Name = "NumericUpDownAmanogawaMitsudo"
        Me.NumericUpDownAmanogawaMitsudo.Size = New System.Drawing.Size(37, 19)
        Me.NumericUpDownAmanogawaMitsudo.TabIndex = 1
        '
        'NumericUpDownTokyu
        '
        Me.NumericUpDownTokyu.Location = New System.Drawing.Point(10, 18)
        Me.NumericUpDownTokyu.Name = "NumericUpDownTokyu"
        Me.NumericUpDownTokyu.Size = New System.Drawing.Size(37, 19)
        Me.NumericUpDownTokyu.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.NumericUpDownWakuWidth)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownSeiyaR)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(220, 74)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'NumericUpDownWakuWidth
        '
        Me.NumericUpDownWakuWidth.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDownWakuWidth.Name = "NumericUpDownWakuWidth"
        Me.NumericUpDownWakuWidth.Size = New System.Drawing.Size(37, 19)
        Me.NumericUpDownWakuWidth.TabIndex = 1
        '
        'NumericUpDownSeiyaR
        '
        Me.NumericUpDownSeiyaR.Location = New System.Drawing.Point(10, 18)
        Me.NumericUpDownSeiyaR.Name = "NumericUpDownSeiyaR"
        Me.NumericUpDownSeiyaR.Size = New System.Drawing.Size(37, 19)
        Me.NumericUpDownSeiyaR.TabIndex = 0
        '
        'TabPagePlanet
        '
        Me.TabPagePlanet.Controls.Add(Me.GroupBoxPlanet)
        Me.TabPagePlanet.Location = New System.Drawing.Point(4, 40)
        Me.TabPagePlanet.Name = "TabPagePlanet"
        Me.TabPagePlanet.Size = New System.Drawing.Size(226, 492)
        Me.TabPagePlanet.TabIndex = 4
        Me.TabPagePlanet.Text = "惑星"
        Me.TabPagePlanet.UseVisualStyleBackColor = True
        '
        'GroupBoxPlanet
        '
        Me.GroupBoxPlanet.Controls.Add(Me.Label42)
        Me.GroupBoxPlanet.Controls.Add(Me.CheckBoxStn13)
        Me.GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt13)
        Me.GroupBoxPlanet.Controls.Add(Me.CheckBoxVns13)
        Me.GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs13)
        Me.GroupBoxPlanet.Controls.Add(Me.Label38)
        Me.GroupBoxPlanet.Controls.Add(Me.Label39)
        Me.GroupBoxPlanet.Controls.Add(Me.Label40)
        Me.GroupBoxPlanet.Controls.Add(Me.Label41)
        Me.GroupBoxPlanet.Controls.Add(Me.Label34)
        Me.GroupBoxPlanet.Controls.Add(Me.Label35)
        Me.GroupBoxPlanet.Controls.Add(Me.Label36)
        Me.GroupBoxPlanet.Controls.Add(Me.Label37)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        GroupBoxPlanet.Controls.Add(Me.Label33)
        GroupBoxPlanet.Controls.Add(Me.Label32)
        GroupBoxPlanet.Controls.Add(Me.Label31)
        GroupBoxPlanet.Controls.Add(Me.Label27)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn12)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn11)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn10)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn9)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn8)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn7)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn6)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn5)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn4)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn3)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn2)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxStn1)
        GroupBoxPlanet.Controls.Add(Me.LabelStn)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt12)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt11)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt10)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt9)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt8)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt7)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt6)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt5)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt4)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt3)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt2)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxJpt1)
        GroupBoxPlanet.Controls.Add(Me.LabelJpt)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns12)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns11)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns10)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns9)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns8)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns7)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns6)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns5)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns4)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns3)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns2)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxVns1)
        GroupBoxPlanet.Controls.Add(Me.LabelVns)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs12)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs11)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs10)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs9)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs8)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs7)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs6)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs5)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs4)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs3)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs2)
        GroupBoxPlanet.Controls.Add(Me.CheckBoxMrs1)
        GroupBoxPlanet.Controls.Add(Me.LabelMrs)
        GroupBoxPlanet.Location = New System.Drawing.Point(3, 6)
        GroupBoxPlanet.Name = "GroupBoxPlanet"
        GroupBoxPlanet.Size = New System.Drawing.Size(220, 300)
        GroupBoxPlanet.TabIndex = 1
        GroupBoxPlanet.TabStop = False
        GroupBoxPlanet.Text = "表示する月"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label42.Location = New System.Drawing.Point(14, 275)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(61, 12)
        Label42.TabIndex = 68
        Label42.Text = "１２月３１日"
        '
        'CheckBoxStn13
        '
        CheckBoxStn13.AutoSize = True
        CheckBoxStn13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn13.Location = New System.Drawing.Point(193, 273)
        CheckBoxStn13.Name = "CheckBoxStn13"
        CheckBoxStn13.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn13.TabIndex = 67
        CheckBoxStn13.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt13
        '
        CheckBoxJpt13.AutoSize = True
        CheckBoxJpt13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt13.Location = New System.Drawing.Point(154, 273)
        CheckBoxJpt13.Name = "CheckBoxJpt13"
        CheckBoxJpt13.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt13.TabIndex = 66
        CheckBoxJpt13.UseVisualStyleBackColor = True
        '
        'CheckBoxVns13
        '
        CheckBoxVns13.AutoSize = True
        CheckBoxVns13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns13.Location = New System.Drawing.Point(82, 273)
        CheckBoxVns13.Name = "CheckBoxVns13"
        CheckBoxVns13.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns13.TabIndex = 65
        CheckBoxVns13.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs13
        '
        CheckBoxMrs13.AutoSize = True
        CheckBoxMrs13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs13.Location = New System.Drawing.Point(118, 273)
        CheckBoxMrs13.Name = "CheckBoxMrs13"
        CheckBoxMrs13.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs13.TabIndex = 64
        CheckBoxMrs13.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label38.Location = New System.Drawing.Point(6, 257)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(61, 12)
        Label38.TabIndex = 63
        Label38.Text = "　１２月１日"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label39.Location = New System.Drawing.Point(6, 237)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(61, 12)
        Label39.TabIndex = 62
        Label39.Text = "　１１月１日"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label40.Location = New System.Drawing.Point(6, 217)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(61, 12)
        Label40.TabIndex = 61
        Label40.Text = "　１０月１日"
        Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label41.Location = New System.Drawing.Point(14, 195)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(53, 12)
        Label41.TabIndex = 60
        Label41.Text = "　９月１日"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label34.Location = New System.Drawing.Point(14, 175)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(53, 12)
        Label34.TabIndex = 59
        Label34.Text = "　８月１日"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label35.Location = New System.Drawing.Point(14, 157)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(53, 12)
        Label35.TabIndex = 58
        Label35.Text = "　７月１日"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label36.Location = New System.Drawing.Point(14, 137)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(53, 12)
        Label36.TabIndex = 57
        Label36.Text = "　６月１日"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label37.Location = New System.Drawing.Point(14, 115)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(53, 12)
        Label37.TabIndex = 56
        Label37.Text = "　５月１日"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label33.Location = New System.Drawing.Point(14, 95)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(53, 12)
        Label33.TabIndex = 55
        Label33.Text = "　４月１日"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label32.Location = New System.Drawing.Point(14, 75)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(53, 12)
        Label32.TabIndex = 54
        Label32.Text = "　３月１日"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label31.Location = New System.Drawing.Point(14, 55)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(53, 12)
        Label31.TabIndex = 53
        Label31.Text = "　２月１日"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label27.Location = New System.Drawing.Point(14, 33)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(53, 12)
        Label27.TabIndex = 52
        Label27.Text = "　１月１日"
        '
        'CheckBoxStn12
        '
        CheckBoxStn12.AutoSize = True
        CheckBoxStn12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn12.Location = New System.Drawing.Point(193, 252)
        CheckBoxStn12.Name = "CheckBoxStn12"
        CheckBoxStn12.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn12.TabIndex = 51
        CheckBoxStn12.UseVisualStyleBackColor = True
        '
        'CheckBoxStn11
        '
        CheckBoxStn11.AutoSize = True
        CheckBoxStn11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn11.Location = New System.Drawing.Point(193, 232)
        CheckBoxStn11.Name = "CheckBoxStn11"
        CheckBoxStn11.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn11.TabIndex = 50
        CheckBoxStn11.UseVisualStyleBackColor = True
        '
        'CheckBoxStn10
        '
        CheckBoxStn10.AutoSize = True
        CheckBoxStn10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn10.Location = New System.Drawing.Point(193, 212)
        CheckBoxStn10.Name = "CheckBoxStn10"
        CheckBoxStn10.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn10.TabIndex = 49
        CheckBoxStn10.UseVisualStyleBackColor = True
        '
        'CheckBoxStn9
        '
        CheckBoxStn9.AutoSize = True
        CheckBoxStn9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn9.Location = New System.Drawing.Point(193, 192)
        CheckBoxStn9.Name = "CheckBoxStn9"
        CheckBoxStn9.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn9.TabIndex = 48
        CheckBoxStn9.UseVisualStyleBackColor = True
        '
        'CheckBoxStn8
        '
        CheckBoxStn8.AutoSize = True
        CheckBoxStn8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn8.Location = New System.Drawing.Point(193, 172)
        CheckBoxStn8.Name = "CheckBoxStn8"
        CheckBoxStn8.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn8.TabIndex = 47
        CheckBoxStn8.UseVisualStyleBackColor = True
        '
        'CheckBoxStn7
        '
        CheckBoxStn7.AutoSize = True
        CheckBoxStn7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn7.Location = New System.Drawing.Point(193, 152)
        CheckBoxStn7.Name = "CheckBoxStn7"
        CheckBoxStn7.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn7.TabIndex = 46
        CheckBoxStn7.UseVisualStyleBackColor = True
        '
        'CheckBoxStn6
        '
        CheckBoxStn6.AutoSize = True
        CheckBoxStn6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn6.Location = New System.Drawing.Point(193, 132)
        CheckBoxStn6.Name = "CheckBoxStn6"
        CheckBoxStn6.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn6.TabIndex = 45
        CheckBoxStn6.UseVisualStyleBackColor = True
        '
        'CheckBoxStn5
        '
        CheckBoxStn5.AutoSize = True
        CheckBoxStn5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn5.Location = New System.Drawing.Point(193, 112)
        CheckBoxStn5.Name = "CheckBoxStn5"
        CheckBoxStn5.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn5.TabIndex = 44
        CheckBoxStn5.UseVisualStyleBackColor = True
        '
        'CheckBoxStn4
        '
        CheckBoxStn4.AutoSize = True
        CheckBoxStn4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn4.Location = New System.Drawing.Point(193, 92)
        CheckBoxStn4.Name = "CheckBoxStn4"
        CheckBoxStn4.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn4.TabIndex = 43
        CheckBoxStn4.UseVisualStyleBackColor = True
        '
        'CheckBoxStn3
        '
        CheckBoxStn3.AutoSize = True
        CheckBoxStn3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn3.Location = New System.Drawing.Point(193, 72)
        CheckBoxStn3.Name = "CheckBoxStn3"
        CheckBoxStn3.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn3.TabIndex = 42
        CheckBoxStn3.UseVisualStyleBackColor = True
        '
        'CheckBoxStn2
        '
        CheckBoxStn2.AutoSize = True
        CheckBoxStn2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn2.Location = New System.Drawing.Point(193, 52)
        CheckBoxStn2.Name = "CheckBoxStn2"
        CheckBoxStn2.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn2.TabIndex = 41
        CheckBoxStn2.UseVisualStyleBackColor = True
        '
        'CheckBoxStn1
        '
        CheckBoxStn1.AutoSize = True
        CheckBoxStn1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxStn1.Location = New System.Drawing.Point(193, 32)
        CheckBoxStn1.Name = "CheckBoxStn1"
        CheckBoxStn1.Size = New System.Drawing.Size(15, 14)
        CheckBoxStn1.TabIndex = 40
        CheckBoxStn1.UseVisualStyleBackColor = True
        '
        'LabelStn
        '
        LabelStn.AutoSize = True
        LabelStn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LabelStn.Location = New System.Drawing.Point(186, 15)
        LabelStn.Name = "LabelStn"
        LabelStn.Size = New System.Drawing.Size(29, 12)
        LabelStn.TabIndex = 39
        LabelStn.Text = "土星"
        '
        'CheckBoxJpt12
        '
        CheckBoxJpt12.AutoSize = True
        CheckBoxJpt12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt12.Location = New System.Drawing.Point(154, 252)
        CheckBoxJpt12.Name = "CheckBoxJpt12"
        CheckBoxJpt12.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt12.TabIndex = 38
        CheckBoxJpt12.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt11
        '
        CheckBoxJpt11.AutoSize = True
        CheckBoxJpt11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt11.Location = New System.Drawing.Point(154, 232)
        CheckBoxJpt11.Name = "CheckBoxJpt11"
        CheckBoxJpt11.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt11.TabIndex = 37
        CheckBoxJpt11.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt10
        '
        CheckBoxJpt10.AutoSize = True
        CheckBoxJpt10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt10.Location = New System.Drawing.Point(154, 212)
        CheckBoxJpt10.Name = "CheckBoxJpt10"
        CheckBoxJpt10.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt10.TabIndex = 36
        CheckBoxJpt10.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt9
        '
        CheckBoxJpt9.AutoSize = True
        CheckBoxJpt9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt9.Location = New System.Drawing.Point(154, 192)
        CheckBoxJpt9.Name = "CheckBoxJpt9"
        CheckBoxJpt9.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt9.TabIndex = 35
        CheckBoxJpt9.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt8
        '
        CheckBoxJpt8.AutoSize = True
        CheckBoxJpt8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt8.Location = New System.Drawing.Point(154, 172)
        CheckBoxJpt8.Name = "CheckBoxJpt8"
        CheckBoxJpt8.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt8.TabIndex = 34
        CheckBoxJpt8.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt7
        '
        CheckBoxJpt7.AutoSize = True
        CheckBoxJpt7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt7.Location = New System.Drawing.Point(154, 152)
        CheckBoxJpt7.Name = "CheckBoxJpt7"
        CheckBoxJpt7.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt7.TabIndex = 33
        CheckBoxJpt7.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt6
        '
        CheckBoxJpt6.AutoSize = True
        CheckBoxJpt6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt6.Location = New System.Drawing.Point(154, 132)
        CheckBoxJpt6.Name = "CheckBoxJpt6"
        CheckBoxJpt6.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt6.TabIndex = 32
        CheckBoxJpt6.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt5
        '
        CheckBoxJpt5.AutoSize = True
        CheckBoxJpt5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt5.Location = New System.Drawing.Point(154, 112)
        CheckBoxJpt5.Name = "CheckBoxJpt5"
        CheckBoxJpt5.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt5.TabIndex = 31
        CheckBoxJpt5.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt4
        '
        CheckBoxJpt4.AutoSize = True
        CheckBoxJpt4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt4.Location = New System.Drawing.Point(154, 92)
        CheckBoxJpt4.Name = "CheckBoxJpt4"
        CheckBoxJpt4.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt4.TabIndex = 30
        CheckBoxJpt4.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt3
        '
        CheckBoxJpt3.AutoSize = True
        CheckBoxJpt3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt3.Location = New System.Drawing.Point(154, 72)
        CheckBoxJpt3.Name = "CheckBoxJpt3"
        CheckBoxJpt3.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt3.TabIndex = 29
        CheckBoxJpt3.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt2
        '
        CheckBoxJpt2.AutoSize = True
        CheckBoxJpt2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt2.Location = New System.Drawing.Point(154, 52)
        CheckBoxJpt2.Name = "CheckBoxJpt2"
        CheckBoxJpt2.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt2.TabIndex = 28
        CheckBoxJpt2.UseVisualStyleBackColor = True
        '
        'CheckBoxJpt1
        '
        CheckBoxJpt1.AutoSize = True
        CheckBoxJpt1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxJpt1.Location = New System.Drawing.Point(154, 32)
        CheckBoxJpt1.Name = "CheckBoxJpt1"
        CheckBoxJpt1.Size = New System.Drawing.Size(15, 14)
        CheckBoxJpt1.TabIndex = 27
        CheckBoxJpt1.UseVisualStyleBackColor = True
        '
        'LabelJpt
        '
        LabelJpt.AutoSize = True
        LabelJpt.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LabelJpt.Location = New System.Drawing.Point(147, 15)
        LabelJpt.Name = "LabelJpt"
        LabelJpt.Size = New System.Drawing.Size(29, 12)
        LabelJpt.TabIndex = 26
        LabelJpt.Text = "木星"
        '
        'CheckBoxVns12
        '
        CheckBoxVns12.AutoSize = True
        CheckBoxVns12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns12.Location = New System.Drawing.Point(82, 252)
        CheckBoxVns12.Name = "CheckBoxVns12"
        CheckBoxVns12.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns12.TabIndex = 25
        CheckBoxVns12.UseVisualStyleBackColor = True
        '
        'CheckBoxVns11
        '
        CheckBoxVns11.AutoSize = True
        CheckBoxVns11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns11.Location = New System.Drawing.Point(82, 232)
        CheckBoxVns11.Name = "CheckBoxVns11"
        CheckBoxVns11.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns11.TabIndex = 24
        CheckBoxVns11.UseVisualStyleBackColor = True
        '
        'CheckBoxVns10
        '
        CheckBoxVns10.AutoSize = True
        CheckBoxVns10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns10.Location = New System.Drawing.Point(82, 212)
        CheckBoxVns10.Name = "CheckBoxVns10"
        CheckBoxVns10.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns10.TabIndex = 23
        CheckBoxVns10.UseVisualStyleBackColor = True
        '
        'CheckBoxVns9
        '
        CheckBoxVns9.AutoSize = True
        CheckBoxVns9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns9.Location = New System.Drawing.Point(82, 192)
        CheckBoxVns9.Name = "CheckBoxVns9"
        CheckBoxVns9.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns9.TabIndex = 22
        CheckBoxVns9.UseVisualStyleBackColor = True
        '
        'CheckBoxVns8
        '
        CheckBoxVns8.AutoSize = True
        CheckBoxVns8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns8.Location = New System.Drawing.Point(82, 172)
        CheckBoxVns8.Name = "CheckBoxVns8"
        CheckBoxVns8.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns8.TabIndex = 21
        CheckBoxVns8.UseVisualStyleBackColor = True
        '
        'CheckBoxVns7
        '
        CheckBoxVns7.AutoSize = True
        CheckBoxVns7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns7.Location = New System.Drawing.Point(82, 152)
        CheckBoxVns7.Name = "CheckBoxVns7"
        CheckBoxVns7.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns7.TabIndex = 20
        CheckBoxVns7.UseVisualStyleBackColor = True
        '
        'CheckBoxVns6
        '
        CheckBoxVns6.AutoSize = True
        CheckBoxVns6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns6.Location = New System.Drawing.Point(82, 132)
        CheckBoxVns6.Name = "CheckBoxVns6"
        CheckBoxVns6.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns6.TabIndex = 19
        CheckBoxVns6.UseVisualStyleBackColor = True
        '
        'CheckBoxVns5
        '
        CheckBoxVns5.AutoSize = True
        CheckBoxVns5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns5.Location = New System.Drawing.Point(82, 112)
        CheckBoxVns5.Name = "CheckBoxVns5"
        CheckBoxVns5.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns5.TabIndex = 18
        CheckBoxVns5.UseVisualStyleBackColor = True
        '
        'CheckBoxVns4
        '
        CheckBoxVns4.AutoSize = True
        CheckBoxVns4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns4.Location = New System.Drawing.Point(82, 92)
        CheckBoxVns4.Name = "CheckBoxVns4"
        CheckBoxVns4.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns4.TabIndex = 17
        CheckBoxVns4.UseVisualStyleBackColor = True
        '
        'CheckBoxVns3
        '
        CheckBoxVns3.AutoSize = True
        CheckBoxVns3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns3.Location = New System.Drawing.Point(82, 72)
        CheckBoxVns3.Name = "CheckBoxVns3"
        CheckBoxVns3.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns3.TabIndex = 16
        CheckBoxVns3.UseVisualStyleBackColor = True
        '
        'CheckBoxVns2
        '
        CheckBoxVns2.AutoSize = True
        CheckBoxVns2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns2.Location = New System.Drawing.Point(82, 52)
        CheckBoxVns2.Name = "CheckBoxVns2"
        CheckBoxVns2.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns2.TabIndex = 15
        CheckBoxVns2.UseVisualStyleBackColor = True
        '
        'CheckBoxVns1
        '
        CheckBoxVns1.AutoSize = True
        CheckBoxVns1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxVns1.Location = New System.Drawing.Point(82, 32)
        CheckBoxVns1.Name = "CheckBoxVns1"
        CheckBoxVns1.Size = New System.Drawing.Size(15, 14)
        CheckBoxVns1.TabIndex = 14
        CheckBoxVns1.UseVisualStyleBackColor = True
        '
        'LabelVns
        '
        LabelVns.AutoSize = True
        LabelVns.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LabelVns.Location = New System.Drawing.Point(75, 15)
        LabelVns.Name = "LabelVns"
        LabelVns.Size = New System.Drawing.Size(29, 12)
        LabelVns.TabIndex = 13
        LabelVns.Text = "金星"
        '
        'CheckBoxMrs12
        '
        CheckBoxMrs12.AutoSize = True
        CheckBoxMrs12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs12.Location = New System.Drawing.Point(118, 252)
        CheckBoxMrs12.Name = "CheckBoxMrs12"
        CheckBoxMrs12.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs12.TabIndex = 12
        CheckBoxMrs12.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs11
        '
        CheckBoxMrs11.AutoSize = True
        CheckBoxMrs11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs11.Location = New System.Drawing.Point(118, 232)
        CheckBoxMrs11.Name = "CheckBoxMrs11"
        CheckBoxMrs11.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs11.TabIndex = 11
        CheckBoxMrs11.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs10
        '
        CheckBoxMrs10.AutoSize = True
        CheckBoxMrs10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs10.Location = New System.Drawing.Point(118, 212)
        CheckBoxMrs10.Name = "CheckBoxMrs10"
        CheckBoxMrs10.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs10.TabIndex = 10
        CheckBoxMrs10.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs9
        '
        CheckBoxMrs9.AutoSize = True
        CheckBoxMrs9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs9.Location = New System.Drawing.Point(118, 192)
        CheckBoxMrs9.Name = "CheckBoxMrs9"
        CheckBoxMrs9.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs9.TabIndex = 9
        CheckBoxMrs9.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs8
        '
        CheckBoxMrs8.AutoSize = True
        CheckBoxMrs8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs8.Location = New System.Drawing.Point(118, 172)
        CheckBoxMrs8.Name = "CheckBoxMrs8"
        CheckBoxMrs8.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs8.TabIndex = 8
        CheckBoxMrs8.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs7
        '
        CheckBoxMrs7.AutoSize = True
        CheckBoxMrs7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs7.Location = New System.Drawing.Point(118, 152)
        CheckBoxMrs7.Name = "CheckBoxMrs7"
        CheckBoxMrs7.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs7.TabIndex = 7
        CheckBoxMrs7.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs6
        '
        CheckBoxMrs6.AutoSize = True
        CheckBoxMrs6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs6.Location = New System.Drawing.Point(118, 132)
        CheckBoxMrs6.Name = "CheckBoxMrs6"
        CheckBoxMrs6.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs6.TabIndex = 6
        CheckBoxMrs6.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs5
        '
        CheckBoxMrs5.AutoSize = True
        CheckBoxMrs5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs5.Location = New System.Drawing.Point(118, 112)
        CheckBoxMrs5.Name = "CheckBoxMrs5"
        CheckBoxMrs5.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs5.TabIndex = 5
        CheckBoxMrs5.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs4
        '
        CheckBoxMrs4.AutoSize = True
        CheckBoxMrs4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs4.Location = New System.Drawing.Point(118, 92)
        CheckBoxMrs4.Name = "CheckBoxMrs4"
        CheckBoxMrs4.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs4.TabIndex = 4
        CheckBoxMrs4.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs3
        '
        CheckBoxMrs3.AutoSize = True
        CheckBoxMrs3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs3.Location = New System.Drawing.Point(118, 72)
        CheckBoxMrs3.Name = "CheckBoxMrs3"
        CheckBoxMrs3.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs3.TabIndex = 3
        CheckBoxMrs3.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs2
        '
        CheckBoxMrs2.AutoSize = True
        CheckBoxMrs2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs2.Location = New System.Drawing.Point(118, 52)
        CheckBoxMrs2.Name = "CheckBoxMrs2"
        CheckBoxMrs2.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs2.TabIndex = 2
        CheckBoxMrs2.UseVisualStyleBackColor = True
        '
        'CheckBoxMrs1
        '
        CheckBoxMrs1.AutoSize = True
        CheckBoxMrs1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CheckBoxMrs1.Location = New System.Drawing.Point(118, 32)
        CheckBoxMrs1.Name = "CheckBoxMrs1"
        CheckBoxMrs1.Size = New System.Drawing.Size(15, 14)
        CheckBoxMrs1.TabIndex = 1
        CheckBoxMrs1.UseVisualStyleBackColor = True
        '
        'LabelMrs
        '
        LabelMrs.AutoSize = True
        LabelMrs.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LabelMrs.Location = New System.Drawing.Point(111, 15)
        LabelMrs.Name = "LabelMrs"
        LabelMrs.Size = New System.Drawing.Size(29, 12)
        LabelMrs.TabIndex = 0
        LabelMrs.Text = "火星"
        '
        'TabPageText
        '
        TabPageText.BackColor = System.Drawing.Color.Transparent
        TabPageText.Controls.Add(Me.GroupBox18)
        TabPageText.Controls.Add(Me.GroupBox9)
        TabPageText.Controls.Add(Me.GroupBox7)
        TabPageText.Controls.Add(Me.GroupBox6)
        TabPageText.Location = New System.Drawing.Point(4, 40)
        TabPageText.Name = "TabPageText"
        TabPageText.Padding = New System.Windows.Forms.Padding(3)
        TabPageText.Size = New System.Drawing.Size(226, 492)
        TabPageText.TabIndex = 2
        TabPageText.Text = "文字・線種"
        TabPageText.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        GroupBox18.Controls.Add(Me.NumericUpDownSizeFun)
        GroupBox18.Controls.Add(Me.ComboBoxFontFun)
        GroupBox18.Controls.Add(Me.Label25)
        GroupBox18.Controls.Add(Me.NumericUpDownSizeNichi)
        GroupBox18.Controls.Add(Me.NumericUpDownSizeGatsu)
        GroupBox18.Controls.Add(Me.NumericUpDownSizeJi)
        GroupBox18.Controls.Add(Me.ComboBoxFontNichi)
        GroupBox18.Controls.Add(Me.ComboBoxFontGatsu)
        GroupBox18.Controls.Add(Me.ComboBoxFontJi)
        GroupBox18.Controls.Add(Me.Label28)
        GroupBox18.Controls.Add(Me.Label29)
        GroupBox18.Controls.Add(Me.Label30)
        GroupBox18.Location = New System.Drawing.Point(3, 237)
        GroupBox18.Name = "GroupBox18"
        GroupBox18.Size = New System.Drawing.Size(217, 112)
        GroupBox18.TabIndex = 21
        GroupBox18.TabStop = False
        GroupBox18.Text = "目盛り文字"
        '
        'NumericUpDownSizeFun
        '
        NumericUpDownSizeFun.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeFun.Location = New System.Drawing.Point(79, 39)
        NumericUpDownSizeFun.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDownSizeFun.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDownSizeFun.Name = "NumericUpDownSizeFun"
        NumericUpDownSizeFun.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeFun.TabIndex = 25
        NumericUpDownSizeFun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeFun.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'ComboBoxFontFun
        '
        ComboBoxFontFun.FormattingEnabled = True
        ComboBoxFontFun.Location = New System.Drawing.Point(117, 39)
        ComboBoxFontFun.Name = "ComboBoxFontFun"
        ComboBoxFontFun.Size = New System.Drawing.Size(90, 20)
        ComboBoxFontFun.TabIndex = 24
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label25.Location = New System.Drawing.Point(4, 42)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(23, 12)
        Label25.TabIndex = 23
        Label25.Text = "・分"
        '
        'NumericUpDownSizeNichi
        '
        NumericUpDownSizeNichi.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeNichi.Location = New System.Drawing.Point(78, 87)
        NumericUpDownSizeNichi.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDownSizeNichi.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDownSizeNichi.Name = "NumericUpDownSizeNichi"
        NumericUpDownSizeNichi.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeNichi.TabIndex = 22
        NumericUpDownSizeNichi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeNichi.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'NumericUpDownSizeGatsu
        '
        NumericUpDownSizeGatsu.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeGatsu.Location = New System.Drawing.Point(78, 64)
        NumericUpDownSizeGatsu.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDownSizeGatsu.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDownSizeGatsu.Name = "NumericUpDownSizeGatsu"
        NumericUpDownSizeGatsu.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeGatsu.TabIndex = 21
        NumericUpDownSizeGatsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeGatsu.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'NumericUpDownSizeJi
        '
        NumericUpDownSizeJi.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeJi.Location = New System.Drawing.Point(78, 16)
        NumericUpDownSizeJi.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDownSizeJi.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDownSizeJi.Name = "NumericUpDownSizeJi"
        NumericUpDownSizeJi.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeJi.TabIndex = 20
        NumericUpDownSizeJi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeJi.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'ComboBoxFontNichi
        '
        ComboBoxFontNichi.FormattingEnabled = True
        ComboBoxFontNichi.Location = New System.Drawing.Point(116, 87)
        ComboBoxFontNichi.Name = "ComboBoxFontNichi"
        ComboBoxFontNichi.Size = New System.Drawing.Size(90, 20)
        ComboBoxFontNichi.TabIndex = 17
        '
        'ComboBoxFontGatsu
        '
        ComboBoxFontGatsu.FormattingEnabled = True
        ComboBoxFontGatsu.Location = New System.Drawing.Point(116, 64)
        ComboBoxFontGatsu.Name = "ComboBoxFontGatsu"
        ComboBoxFontGatsu.Size = New System.Drawing.Size(90, 20)
        ComboBoxFontGatsu.TabIndex = 16
        '
        'ComboBoxFontJi
        '
        ComboBoxFontJi.FormattingEnabled = True
        ComboBoxFontJi.Location = New System.Drawing.Point(116, 16)
        ComboBoxFontJi.Name = "ComboBoxFontJi"
        ComboBoxFontJi.Size = New System.Drawing.Size(90, 20)
        ComboBoxFontJi.TabIndex = 15
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label28.Location = New System.Drawing.Point(3, 65)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(23, 12)
        Label28.TabIndex = 12
        Label28.Text = "・月"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label29.Location = New System.Drawing.Point(3, 19)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(23, 12)
        Label29.TabIndex = 10
        Label29.Text = "・時"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label30.Location = New System.Drawing.Point(3, 88)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(23, 12)
        Label30.TabIndex = 14
        Label30.Text = "・日"
        '
        'GroupBox9
        '
        GroupBox9.Controls.Add(Me.ComboBoxStyleSekkeiSekii)
        GroupBox9.Controls.Add(Me.NumericUpDownWidthSekkeiSekii)
        GroupBox9.Controls.Add(Me.Label24)
        GroupBox9.Controls.Add(Me.ComboBoxStyleSekido)
        GroupBox9.Controls.Add(Me.NumericUpDownWidthSekido)
        GroupBox9.Controls.Add(Me.Label19)
        GroupBox9.Controls.Add(Me.ComboBoxStyleKodo)
        GroupBox9.Controls.Add(Me.NumericUpDownWidthKodo)
        GroupBox9.Controls.Add(Me.Label8)
        GroupBox9.Controls.Add(Me.NumericUpDownWidthKisetsu)
        GroupBox9.Controls.Add(Me.NumericUpDownWidthSeiza)
        GroupBox9.Controls.Add(Me.ComboBoxStyleKisetsu)
        GroupBox9.Controls.Add(Me.Label18)
        GroupBox9.Controls.Add(Me.Label16)
        GroupBox9.Controls.Add(Me.ComboBoxStyleSeiza)
        GroupBox9.Location = New System.Drawing.Point(3, 355)
        GroupBox9.Name = "GroupBox9"
        GroupBox9.Size = New System.Drawing.Size(217, 131)
        GroupBox9.TabIndex = 20
        GroupBox9.TabStop = False
        GroupBox9.Text = "線種"
        '
        'ComboBoxStyleSekkeiSekii
        '
        ComboBoxStyleSekkeiSekii.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        ComboBoxStyleSekkeiSekii.FormattingEnabled = True
        ComboBoxStyleSekkeiSekii.Location = New System.Drawing.Point(116, 107)
        ComboBoxStyleSekkeiSekii.Name = "ComboBoxStyleSekkeiSekii"
        ComboBoxStyleSekkeiSekii.Size = New System.Drawing.Size(90, 20)
        ComboBoxStyleSekkeiSekii.TabIndex = 36
        '
        'NumericUpDownWidthSekkeiSekii
        '
        NumericUpDownWidthSekkeiSekii.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownWidthSekkeiSekii.Location = New System.Drawing.Point(78, 107)
        NumericUpDownWidthSekkeiSekii.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        NumericUpDownWidthSekkeiSekii.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDownWidthSekkeiSekii.Name = "NumericUpDownWidthSekkeiSekii"
        NumericUpDownWidthSekkeiSekii.Size = New System.Drawing.Size(37, 20)
        NumericUpDownWidthSekkeiSekii.TabIndex = 35
        NumericUpDownWidthSekkeiSekii.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownWidthSekkeiSekii.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label24.Location = New System.Drawing.Point(2, 111)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(47, 12)
        Label24.TabIndex = 33
        Label24.Text = "・赤経緯"
        '
        'ComboBoxStyleSekido
        '
        ComboBoxStyleSekido.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        ComboBoxStyleSekido.FormattingEnabled = True
        ComboBoxStyleSekido.Location = New System.Drawing.Point(116, 84)
        ComboBoxStyleSekido.Name = "ComboBoxStyleSekido"
        ComboBoxStyleSekido.Size = New System.Drawing.Size(90, 20)
        ComboBoxStyleSekido.TabIndex = 32
        '
        'NumericUpDownWidthSekido
        '
        NumericUpDownWidthSekido.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownWidthSekido.Location = New System.Drawing.Point(78, 84)
        NumericUpDownWidthSekido.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        NumericUpDownWidthSekido.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDownWidthSekido.Name = "NumericUpDownWidthSekido"
        NumericUpDownWidthSekido.Size = New System.Drawing.Size(37, 20)
        NumericUpDownWidthSekido.TabIndex = 31
        NumericUpDownWidthSekido.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownWidthSekido.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label19.Location = New System.Drawing.Point(3, 86)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(35, 12)
        Label19.TabIndex = 30
        Label19.Text = "・赤道"
        '
        'ComboBoxStyleKodo
        '
        ComboBoxStyleKodo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        ComboBoxStyleKodo.FormattingEnabled = True
        ComboBoxStyleKodo.Location = New System.Drawing.Point(116, 60)
        ComboBoxStyleKodo.Name = "ComboBoxStyleKodo"
        ComboBoxStyleKodo.Size = New System.Drawing.Size(90, 20)
        ComboBoxStyleKodo.TabIndex = 29
        '
        'NumericUpDownWidthKodo
        '
        NumericUpDownWidthKodo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownWidthKodo.Location = New System.Drawing.Point(78, 60)
        NumericUpDownWidthKodo.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        NumericUpDownWidthKodo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDownWidthKodo.Name = "NumericUpDownWidthKodo"
        NumericUpDownWidthKodo.Size = New System.Drawing.Size(37, 20)
        NumericUpDownWidthKodo.TabIndex = 28
        NumericUpDownWidthKodo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownWidthKodo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label8.Location = New System.Drawing.Point(3, 64)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(34, 12)
        Label8.TabIndex = 27
        Label8.Text = "･黄道"
        '
        'NumericUpDownWidthKisetsu
        '
        NumericUpDownWidthKisetsu.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownWidthKisetsu.Location = New System.Drawing.Point(78, 36)
        NumericUpDownWidthKisetsu.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        NumericUpDownWidthKisetsu.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDownWidthKisetsu.Name = "NumericUpDownWidthKisetsu"
        NumericUpDownWidthKisetsu.Size = New System.Drawing.Size(37, 20)
        NumericUpDownWidthKisetsu.TabIndex = 26
        NumericUpDownWidthKisetsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownWidthKisetsu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownWidthSeiza
        '
        NumericUpDownWidthSeiza.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownWidthSeiza.Location = New System.Drawing.Point(78, 12)
        NumericUpDownWidthSeiza.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        NumericUpDownWidthSeiza.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumericUpDownWidthSeiza.Name = "NumericUpDownWidthSeiza"
        NumericUpDownWidthSeiza.Size = New System.Drawing.Size(37, 20)
        NumericUpDownWidthSeiza.TabIndex = 25
        NumericUpDownWidthSeiza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownWidthSeiza.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBoxStyleKisetsu
        '
        ComboBoxStyleKisetsu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        ComboBoxStyleKisetsu.FormattingEnabled = True
        ComboBoxStyleKisetsu.Location = New System.Drawing.Point(116, 36)
        ComboBoxStyleKisetsu.Name = "ComboBoxStyleKisetsu"
        ComboBoxStyleKisetsu.Size = New System.Drawing.Size(90, 20)
        ComboBoxStyleKisetsu.TabIndex = 24
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label18.Location = New System.Drawing.Point(3, 40)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(47, 12)
        Label18.TabIndex = 23
        Label18.Text = "・季節線"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label16.Location = New System.Drawing.Point(3, 16)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(47, 12)
        Label16.TabIndex = 22
        Label16.Text = "・星座線"
        '
        'ComboBoxStyleSeiza
        '
        ComboBoxStyleSeiza.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        ComboBoxStyleSeiza.FormattingEnabled = True
        ComboBoxStyleSeiza.Location = New System.Drawing.Point(116, 12)
        ComboBoxStyleSeiza.Name = "ComboBoxStyleSeiza"
        ComboBoxStyleSeiza.Size = New System.Drawing.Size(90, 20)
        ComboBoxStyleSeiza.TabIndex = 21
        '
        'GroupBox7
        '
        GroupBox7.Controls.Add(Me.NumericUpDownSizeM)
        GroupBox7.Controls.Add(Me.ComboBoxFontM)
        GroupBox7.Controls.Add(Me.Label12)
        GroupBox7.Controls.Add(Me.ComboBoxFontS)
        GroupBox7.Controls.Add(Me.NumericUpDownSizeS)
        GroupBox7.Controls.Add(Me.Label6)
        GroupBox7.Controls.Add(Me.NumericUpDownSizeL)
        GroupBox7.Controls.Add(Me.NumericUpDownSizeHoui)
        GroupBox7.Controls.Add(Me.ComboBoxFontL)
        GroupBox7.Controls.Add(Me.ComboBoxFontHoui)
        GroupBox7.Controls.Add(Me.Label11)
        GroupBox7.Controls.Add(Me.Label10)
        GroupBox7.Location = New System.Drawing.Point(3, 121)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New System.Drawing.Size(216, 110)
        GroupBox7.TabIndex = 19
        GroupBox7.TabStop = False
        GroupBox7.Text = "表紙文字"
        '
        'NumericUpDownSizeM
        '
        NumericUpDownSizeM.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeM.Location = New System.Drawing.Point(77, 39)
        NumericUpDownSizeM.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        NumericUpDownSizeM.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NumericUpDownSizeM.Name = "NumericUpDownSizeM"
        NumericUpDownSizeM.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeM.TabIndex = 29
        NumericUpDownSizeM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeM.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'ComboBoxFontM
        '
        ComboBoxFontM.FormattingEnabled = True
        ComboBoxFontM.Location = New System.Drawing.Point(115, 39)
        ComboBoxFontM.Name = "ComboBoxFontM"
        ComboBoxFontM.Size = New System.Drawing.Size(90, 20)
        ComboBoxFontM.TabIndex = 28
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label12.Location = New System.Drawing.Point(3, 42)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(77, 12)
        Label12.TabIndex = 27
        Label12.Text = "・観測地/年月"
        '
        'ComboBoxFontS
        '
        ComboBoxFontS.FormattingEnabled = True
        ComboBoxFontS.Location = New System.Drawing.Point(115, 62)
        ComboBoxFontS.Name = "ComboBoxFontS"
        ComboBoxFontS.Size = New System.Drawing.Size(90, 20)
        ComboBoxFontS.TabIndex = 26
        '
        'NumericUpDownSizeS
        '
        NumericUpDownSizeS.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeS.Location = New System.Drawing.Point(77, 62)
        NumericUpDownSizeS.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        NumericUpDownSizeS.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NumericUpDownSizeS.Name = "NumericUpDownSizeS"
        NumericUpDownSizeS.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeS.TabIndex = 25
        NumericUpDownSizeS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeS.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label6.Location = New System.Drawing.Point(3, 65)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(65, 12)
        Label6.TabIndex = 24
        Label6.Text = "・位置/凡例"
        '
        'NumericUpDownSizeL
        '
        NumericUpDownSizeL.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeL.Location = New System.Drawing.Point(77, 85)
        NumericUpDownSizeL.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NumericUpDownSizeL.Name = "NumericUpDownSizeL"
        NumericUpDownSizeL.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeL.TabIndex = 21
        NumericUpDownSizeL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeL.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDownSizeHoui
        '
        NumericUpDownSizeHoui.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeHoui.Location = New System.Drawing.Point(77, 16)
        NumericUpDownSizeHoui.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDownSizeHoui.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NumericUpDownSizeHoui.Name = "NumericUpDownSizeHoui"
        NumericUpDownSizeHoui.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeHoui.TabIndex = 20
        NumericUpDownSizeHoui.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeHoui.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'ComboBoxFontL
        '
        ComboBoxFontL.FormattingEnabled = True
        ComboBoxFontL.Location = New System.Drawing.Point(115, 85)
        ComboBoxFontL.Name = "ComboBoxFontL"
        ComboBoxFontL.Size = New System.Drawing.Size(90, 20)
        ComboBoxFontL.TabIndex = 16
        '
        'ComboBoxFontHoui
        '
        ComboBoxFontHoui.FormattingEnabled = True
        ComboBoxFontHoui.Location = New System.Drawing.Point(115, 16)
        ComboBoxFontHoui.Name = "ComboBoxFontHoui"
        ComboBoxFontHoui.Size = New System.Drawing.Size(90, 20)
        ComboBoxFontHoui.TabIndex = 15
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label11.Location = New System.Drawing.Point(3, 88)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(71, 12)
        Label11.TabIndex = 12
        Label11.Text = "・挿入テキスト"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label10.Location = New System.Drawing.Point(3, 19)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(35, 12)
        Label10.TabIndex = 10
        Label10.Text = "・方位"
        '
        'GroupBox6
        '
        GroupBox6.Controls.Add(Me.NumericUpDownSizeMoon)
        GroupBox6.Controls.Add(Me.Label17)
        GroupBox6.Controls.Add(Me.ComboBoxFontMoon)
        GroupBox6.Controls.Add(Me.NumericUpDownSizeKisetsu)
        GroupBox6.Controls.Add(Me.NumericUpDownSizeKose)
        GroupBox6.Controls.Add(Me.NumericUpDownSizeSeiza)
        GroupBox6.Controls.Add(Me.Label9)
        GroupBox6.Controls.Add(Me.Label14)
        GroupBox6.Controls.Add(Me.ComboBoxFontSeiza)
        GroupBox6.Controls.Add(Me.Label13)
        GroupBox6.Controls.Add(Me.ComboBoxFontKose)
        GroupBox6.Controls.Add(Me.ComboBoxFontKisetsu)
        GroupBox6.Location = New System.Drawing.Point(3, 6)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(216, 109)
        GroupBox6.TabIndex = 18
        GroupBox6.TabStop = False
        GroupBox6.Text = "星図文字"
        '
        'NumericUpDownSizeMoon
        '
        NumericUpDownSizeMoon.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeMoon.Location = New System.Drawing.Point(77, 84)
        NumericUpDownSizeMoon.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        NumericUpDownSizeMoon.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NumericUpDownSizeMoon.Name = "NumericUpDownSizeMoon"
        NumericUpDownSizeMoon.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeMoon.TabIndex = 25
        NumericUpDownSizeMoon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeMoon.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label17.Location = New System.Drawing.Point(3, 87)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(47, 12)
        Label17.TabIndex = 23
        Label17.Text = "・月惑星"
        '
        'ComboBoxFontMoon
        '
        ComboBoxFontMoon.FormattingEnabled = True
        ComboBoxFontMoon.Location = New System.Drawing.Point(115, 84)
        ComboBoxFontMoon.Name = "ComboBoxFontMoon"
        ComboBoxFontMoon.Size = New System.Drawing.Size(90, 20)
        ComboBoxFontMoon.TabIndex = 21
        '
        'NumericUpDownSizeKisetsu
        '
        NumericUpDownSizeKisetsu.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeKisetsu.Location = New System.Drawing.Point(77, 61)
        NumericUpDownSizeKisetsu.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        NumericUpDownSizeKisetsu.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NumericUpDownSizeKisetsu.Name = "NumericUpDownSizeKisetsu"
        NumericUpDownSizeKisetsu.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeKisetsu.TabIndex = 20
        NumericUpDownSizeKisetsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeKisetsu.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'NumericUpDownSizeKose
        '
        NumericUpDownSizeKose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeKose.Location = New System.Drawing.Point(77, 38)
        NumericUpDownSizeKose.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        NumericUpDownSizeKose.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NumericUpDownSizeKose.Name = "NumericUpDownSizeKose"
        NumericUpDownSizeKose.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeKose.TabIndex = 19
        NumericUpDownSizeKose.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeKose.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'NumericUpDownSizeSeiza
        '
        NumericUpDownSizeSeiza.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        NumericUpDownSizeSeiza.Location = New System.Drawing.Point(77, 14)
        NumericUpDownSizeSeiza.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        NumericUpDownSizeSeiza.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        NumericUpDownSizeSeiza.Name = "NumericUpDownSizeSeiza"
        NumericUpDownSizeSeiza.Size = New System.Drawing.Size(37, 20)
        NumericUpDownSizeSeiza.TabIndex = 18
        NumericUpDownSizeSeiza.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        NumericUpDownSizeSeiza.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label9.Location = New System.Drawing.Point(3, 17)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(47, 12)
        Label9.TabIndex = 9
        Label9.Text = "・星座名"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label14.Location = New System.Drawing.Point(3, 64)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(47, 12)
        Label14.TabIndex = 17
        Label14.Text = "・季節線"
        '
        'ComboBoxFontSeiza
        '
        ComboBoxFontSeiza.FormattingEnabled = True
        ComboBoxFontSeiza.Location = New System.Drawing.Point(115, 14)
        ComboBoxFontSeiza.Name = "ComboBoxFontSeiza"
        ComboBoxFontSeiza.Size = New System.Drawing.Size(90, 20)
        ComboBoxFontSeiza.TabIndex = 8
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label13.Location = New System.Drawing.Point(3, 41)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(47, 12)
        Label13.TabIndex = 16
    End Sub
    Friend WithEvents GroupBoxPlanet As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxStn12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStn1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelStn As System.Windows.Forms.Label
    Friend WithEvents CheckBoxJpt12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelJpt As System.Windows.Forms.Label
    Friend WithEvents CheckBoxVns12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelVns As System.Windows.Forms.Label
    Friend WithEvents CheckBoxMrs12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelMrs As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxStn13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJpt13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVns13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMrs13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TabPageText As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownSizeFun As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxFontFun As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSizeNichi As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSizeGatsu As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSizeJi As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxFontNichi As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFontGatsu As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFontJi As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStyleSekkeiSekii As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownWidthSekkeiSekii As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStyleSekido As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownWidthSekido As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStyleKodo As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownWidthKodo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownWidthKisetsu As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownWidthSeiza As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxStyleKisetsu As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStyleSeiza As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownSizeM As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxFontM As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFontS As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownSizeS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSizeL As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSizeHoui As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxFontL As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFontHoui As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSizeMoon As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFontMoon As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownSizeKisetsu As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSizeKose As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSizeSeiza As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFontSeiza As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFontKose As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFontKisetsu As System.Windows.Forms.ComboBox
    Friend WithEvents TabPageShowColor As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents UserConColor2SpectrumM As hayami7.UserConColor2
    Friend WithEvents UserConColor2SpectrumO As hayami7.UserConColor2
    Friend WithEvents UserConColor2SpectrumK As hayami7.UserConColor2
    Friend WithEvents UserConColor2SpectrumB As hayami7.UserConColor2
    Friend WithEvents UserConColor2SpectrumG As hayami7.UserConColor2
    Friend WithEvents UserConColor2SpectrumA As hayami7.UserConColor2
    Friend WithEvents UserConColor2SpectrumF As hayami7.UserConColor2
    Friend WithEvents UsrConColorMoonKage As hayami7.UsrConColor
    Friend WithEvents UsrConColorSaturn As hayami7.UsrConColor
    Friend WithEvents UsrConColorVenus As hayami7.UsrConColor
    Friend WithEvents UsrConColorMars As hayami7.UsrConColor
    Friend WithEvents UsrConColorMoon As hayami7.UsrConColor
    Friend WithEvents UsrConColorJupiter As hayami7.UsrConColor
    Friend WithEvents UsrConColorAmanogawa As hayami7.UsrConColor
    Friend WithEvents UsrConColorKose As hayami7.UsrConColor
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents UsrConColorWaku As hayami7.UsrConColor
    Friend WithEvents UsrConColorSeizu As hayami7.UsrConColor
    Friend WithEvents UsrConColorMado As hayami7.UsrConColor
    Friend WithEvents TabPageTextColor As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents UsrConColorGatsuNichi As hayami7.UsrConColor
    Friend WithEvents UsrConColorJiFun As hayami7.UsrConColor
    Friend WithEvents UsrConColorLineSekkeiSekii As hayami7.UsrConColor
    Friend WithEvents UsrConColorLineSekido As hayami7.UsrConColor
    Friend WithEvents UsrConColorLineKodo As hayami7.UsrConColor
    Friend WithEvents UsrConColorLineKisetsu As hayami7.UsrConColor
    Friend WithEvents UsrConColorLineSeiza As hayami7.UsrConColor
    Friend WithEvents UsrConColorS As hayami7.UsrConColor
    Friend WithEvents UsrConColorM As hayami7.UsrConColor
    Friend WithEvents UsrConColorL As hayami7.UsrConColor
    Friend WithEvents UsrConColorHoui As hayami7.UsrConColor
    Friend WithEvents UsrConColorNameMoon As hayami7.UsrConColor
    Friend WithEvents UsrConColorNameKisetsu As hayami7.UsrConColor
    Friend WithEvents UsrConColorNameKose As hayami7.UsrConColor
    Friend WithEvents UsrConColorNameSeiza As hayami7.UsrConColor
    Friend WithEvents TabPageOther As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxKoseNum As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMonth As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxYear As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxShi As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxKen As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ViewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DrawToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LineToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents UndoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClearToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HtbmlEditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Htbmlファイル保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Htbmlファイルを閉じるToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents eXitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MadoUserTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MadoNanUserTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DrawToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 検索SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFontNameOnBar As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxLineStyleOnBar As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownFontSizeOnBar As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownLineWidthOnBar As System.Windows.Forms.NumericUpDown
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabControlRight As System.Windows.Forms.TabControl
    Friend WithEvents TabPageZenten As System.Windows.Forms.TabPage
    Friend WithEvents TabPageZenMado As System.Windows.Forms.TabPage
    Friend WithEvents TabPageNanten As System.Windows.Forms.TabPage
    Friend WithEvents TabPageNanMado As System.Windows.Forms.TabPage
    Friend WithEvents TabPageHtbml As System.Windows.Forms.TabPage
    Friend WithEvents TabPageHome As System.Windows.Forms.TabPage
    Friend WithEvents TabPageDoc As System.Windows.Forms.TabPage
    Friend WithEvents PanelZenten As System.Windows.Forms.Panel
    Friend WithEvents PanelZentenMado As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxZentenMado As System.Windows.Forms.PictureBox
    Friend WithEvents PanelZentenMadoKage As System.Windows.Forms.Panel
    Friend WithEvents PanelNanten As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxNanten As System.Windows.Forms.PictureBox
    Friend WithEvents PanelNantenKage As System.Windows.Forms.Panel
    Friend WithEvents PanelNantenMado As System.Windows.Forms.Panel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxNantenMado As System.Windows.Forms.PictureBox
    Friend WithEvents PanelNantenMadoKage As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents TextBoxEditHtbml As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButtonNw As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonOp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSv As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonTbCl As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripButtonBk As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonFw As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonRl As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonHm As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBoxAd As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButtonGo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonCl As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip6 As System.Windows.Forms.ToolStrip
    Friend WithEvents TextBoxDoc As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButtonDocClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents ToolStrip5 As System.Windows.Forms.ToolStrip
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBoxFilename As System.Windows.Forms.TextBox
    Friend WithEvents UsrOdCombo1 As hayami7.UsrOdCombo
    Friend WithEvents TabControlLeft As System.Windows.Forms.TabControl
    Friend WithEvents PictureBoxZenten As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageShow As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownWidthWakuse As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownWidthMoon As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownWidthKose As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownAmanogawaMitsudo As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownTokyu As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownWakuWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSeiyaR As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPagePlanet As System.Windows.Forms.TabPage
End Class
