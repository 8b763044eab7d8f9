Partial Class SettingWin
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox702 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown702 = New System.Windows.Forms.NumericUpDown()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox799 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox701 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NumericUpDown701 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox701 = New System.Windows.Forms.ComboBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox104 = New System.Windows.Forms.GroupBox()
        Me.RadioButton144 = New System.Windows.Forms.RadioButton()
        Me.RadioButton143 = New System.Windows.Forms.RadioButton()
        Me.RadioButton142 = New System.Windows.Forms.RadioButton()
        Me.RadioButton141 = New System.Windows.Forms.RadioButton()
        Me.GroupBox101 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown102 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown101 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox199 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox103 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown105 = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CheckBox101 = New System.Windows.Forms.CheckBox()
        Me.GroupBox102 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown104 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown103 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox202 = New System.Windows.Forms.GroupBox()
        Me.RadioButton204 = New System.Windows.Forms.RadioButton()
        Me.RadioButton203 = New System.Windows.Forms.RadioButton()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox306 = New System.Windows.Forms.GroupBox()
        Me.CheckBox303 = New System.Windows.Forms.CheckBox()
        Me.GroupBox305 = New System.Windows.Forms.GroupBox()
        Me.ComboBox305 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox399 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox303 = New System.Windows.Forms.GroupBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.NumericUpDown304 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown303 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox303 = New System.Windows.Forms.ComboBox()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.GroupBox304 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.NumericUpDown305 = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ComboBox304 = New System.Windows.Forms.ComboBox()
        Me.GroupBox301 = New System.Windows.Forms.GroupBox()
        Me.CheckBox302 = New System.Windows.Forms.CheckBox()
        Me.CheckBox301 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.NumericUpDown302 = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.NumericUpDown301 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox302 = New System.Windows.Forms.ComboBox()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.ComboBox301 = New System.Windows.Forms.ComboBox()
        Me.ComboBox501 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox401 = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox205 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown251 = New System.Windows.Forms.NumericUpDown()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.GroupBox204 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown242 = New System.Windows.Forms.NumericUpDown()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.NumericUpDown241 = New System.Windows.Forms.NumericUpDown()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.GroupBox299 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox203 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown202 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.NumericUpDown201 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox201 = New System.Windows.Forms.GroupBox()
        Me.RadioButton202 = New System.Windows.Forms.RadioButton()
        Me.RadioButton201 = New System.Windows.Forms.RadioButton()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox903 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown920 = New System.Windows.Forms.NumericUpDown()
        Me.Label931 = New System.Windows.Forms.Label()
        Me.GroupBox999 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox999 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox902 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown911 = New System.Windows.Forms.NumericUpDown()
        Me.Label922 = New System.Windows.Forms.Label()
        Me.NumericUpDown910 = New System.Windows.Forms.NumericUpDown()
        Me.Label921 = New System.Windows.Forms.Label()
        Me.GroupBox901 = New System.Windows.Forms.GroupBox()
        Me.Label903 = New System.Windows.Forms.Label()
        Me.NumericUpDown902 = New System.Windows.Forms.NumericUpDown()
        Me.Label902 = New System.Windows.Forms.Label()
        Me.CheckBox903 = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown903 = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.NumericUpDown901 = New System.Windows.Forms.NumericUpDown()
        Me.Label901 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox499 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox401 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown401 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown402 = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CheckBox402 = New System.Windows.Forms.CheckBox()
        Me.CheckBox401 = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox599 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox521 = New System.Windows.Forms.GroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.NumericUpDown521 = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.NumericUpDown523 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown522 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox522 = New System.Windows.Forms.CheckBox()
        Me.CheckBox521 = New System.Windows.Forms.CheckBox()
        Me.ComboBox521 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBox511 = New System.Windows.Forms.GroupBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.NumericUpDown511 = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.NumericUpDown513 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown512 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox512 = New System.Windows.Forms.CheckBox()
        Me.CheckBox511 = New System.Windows.Forms.CheckBox()
        Me.ComboBox511 = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GroupBox501 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.NumericUpDown501 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NumericUpDown503 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown502 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox502 = New System.Windows.Forms.CheckBox()
        Me.CheckBox501 = New System.Windows.Forms.CheckBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.GroupBoxA70 = New System.Windows.Forms.GroupBox()
        Me.LabelA72 = New System.Windows.Forms.Label()
        Me.LabelA71 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.NumericUpDownA71 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxA60 = New System.Windows.Forms.GroupBox()
        Me.LabelA62 = New System.Windows.Forms.Label()
        Me.LabelA61 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.NumericUpDownA61 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxA50 = New System.Windows.Forms.GroupBox()
        Me.LabelA52 = New System.Windows.Forms.Label()
        Me.LabelA51 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.NumericUpDownA51 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxA40 = New System.Windows.Forms.GroupBox()
        Me.LabelA42 = New System.Windows.Forms.Label()
        Me.LabelA41 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.NumericUpDownA41 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxA99 = New System.Windows.Forms.GroupBox()
        Me.RichTextBoxA99 = New System.Windows.Forms.RichTextBox()
        Me.GroupBoxA91 = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBoxA93 = New System.Windows.Forms.ListBox()
        Me.ListBoxA92 = New System.Windows.Forms.ListBox()
        Me.GroupBoxA90 = New System.Windows.Forms.GroupBox()
        Me.ListBoxA91 = New System.Windows.Forms.ListBox()
        Me.GroupBoxA30 = New System.Windows.Forms.GroupBox()
        Me.LabelA32 = New System.Windows.Forms.Label()
        Me.LabelA31 = New System.Windows.Forms.Label()
        Me.LabelA30 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.NumericUpDownA31 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxA20 = New System.Windows.Forms.GroupBox()
        Me.LabelA22 = New System.Windows.Forms.Label()
        Me.LabelA21 = New System.Windows.Forms.Label()
        Me.LabelA20 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.NumericUpDownA21 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxA10 = New System.Windows.Forms.GroupBox()
        Me.LabelA12 = New System.Windows.Forms.Label()
        Me.LabelA11 = New System.Windows.Forms.Label()
        Me.LabelA10 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.NumericUpDownA11 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxA00 = New System.Windows.Forms.GroupBox()
        Me.LabelA02 = New System.Windows.Forms.Label()
        Me.LabelA01 = New System.Windows.Forms.Label()
        Me.LabelA00 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.NumericUpDownA01 = New System.Windows.Forms.NumericUpDown()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox899 = New System.Windows.Forms.GroupBox()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox802 = New System.Windows.Forms.GroupBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox802 = New System.Windows.Forms.TextBox()
        Me.TextBox801 = New System.Windows.Forms.TextBox()
        Me.GroupBox801 = New System.Windows.Forms.GroupBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.NumericUpDown801 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox803 = New System.Windows.Forms.CheckBox()
        Me.CheckBox802 = New System.Windows.Forms.CheckBox()
        Me.CheckBox801 = New System.Windows.Forms.CheckBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.GroupBoxB01 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxB01 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxB99 = New System.Windows.Forms.GroupBox()
        Me.RichTextBoxB99 = New System.Windows.Forms.RichTextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GBC02 = New System.Windows.Forms.GroupBox()
        Me.NUMC01 = New System.Windows.Forms.NumericUpDown()
        Me.LblC04 = New System.Windows.Forms.Label()
        Me.BTNC04 = New System.Windows.Forms.Button()
        Me.LblC03 = New System.Windows.Forms.Label()
        Me.GroupBoxC99 = New System.Windows.Forms.GroupBox()
        Me.RichTextBoxB = New System.Windows.Forms.RichTextBox()
        Me.LblC01 = New System.Windows.Forms.Label()
        Me.BTNC03 = New System.Windows.Forms.Button()
        Me.BTNC02 = New System.Windows.Forms.Button()
        Me.BTNC01 = New System.Windows.Forms.Button()
        Me.TBC01 = New System.Windows.Forms.TextBox()
        Me.GBC01 = New System.Windows.Forms.GroupBox()
        Me.LblC02 = New System.Windows.Forms.Label()
        Me.RBC10 = New System.Windows.Forms.RadioButton()
        Me.RBC09 = New System.Windows.Forms.RadioButton()
        Me.RBC08 = New System.Windows.Forms.RadioButton()
        Me.RBC07 = New System.Windows.Forms.RadioButton()
        Me.RBC06 = New System.Windows.Forms.RadioButton()
        Me.RBC05 = New System.Windows.Forms.RadioButton()
        Me.RBC04 = New System.Windows.Forms.RadioButton()
        Me.RBC03 = New System.Windows.Forms.RadioButton()
        Me.RBC02 = New System.Windows.Forms.RadioButton()
        Me.RBC01 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.Cover = New System.Windows.Forms.Label()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox702.SuspendLayout()
        CType(Me.NumericUpDown702, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox799.SuspendLayout()
        Me.GroupBox701.SuspendLayout()
        CType(Me.NumericUpDown701, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox104.SuspendLayout()
        Me.GroupBox101.SuspendLayout()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox199.SuspendLayout()
        Me.GroupBox103.SuspendLayout()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox102.SuspendLayout()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox202.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox306.SuspendLayout()
        Me.GroupBox305.SuspendLayout()
        Me.GroupBox399.SuspendLayout()
        Me.GroupBox303.SuspendLayout()
        CType(Me.NumericUpDown304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown303, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox304.SuspendLayout()
        CType(Me.NumericUpDown305, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox301.SuspendLayout()
        CType(Me.NumericUpDown302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown301, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox205.SuspendLayout()
        CType(Me.NumericUpDown251, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox204.SuspendLayout()
        CType(Me.NumericUpDown242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown241, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox299.SuspendLayout()
        Me.GroupBox203.SuspendLayout()
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox201.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox903.SuspendLayout()
        CType(Me.NumericUpDown920, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox999.SuspendLayout()
        Me.GroupBox902.SuspendLayout()
        CType(Me.NumericUpDown911, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown910, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox901.SuspendLayout()
        CType(Me.NumericUpDown902, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown903, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown901, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox499.SuspendLayout()
        Me.GroupBox401.SuspendLayout()
        CType(Me.NumericUpDown401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown402, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox599.SuspendLayout()
        Me.GroupBox521.SuspendLayout()
        CType(Me.NumericUpDown521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown522, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox511.SuspendLayout()
        CType(Me.NumericUpDown511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown512, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox501.SuspendLayout()
        CType(Me.NumericUpDown501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown502, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.GroupBoxA70.SuspendLayout()
        CType(Me.NumericUpDownA71, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxA60.SuspendLayout()
        CType(Me.NumericUpDownA61, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxA50.SuspendLayout()
        CType(Me.NumericUpDownA51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxA40.SuspendLayout()
        CType(Me.NumericUpDownA41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxA99.SuspendLayout()
        Me.GroupBoxA91.SuspendLayout()
        Me.GroupBoxA90.SuspendLayout()
        Me.GroupBoxA30.SuspendLayout()
        CType(Me.NumericUpDownA31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxA20.SuspendLayout()
        CType(Me.NumericUpDownA21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxA10.SuspendLayout()
        CType(Me.NumericUpDownA11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxA00.SuspendLayout()
        CType(Me.NumericUpDownA01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox899.SuspendLayout()
        Me.GroupBox802.SuspendLayout()
        Me.GroupBox801.SuspendLayout()
        CType(Me.NumericUpDown801, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.GroupBoxB01.SuspendLayout()
        Me.GroupBoxB99.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GBC02.SuspendLayout()
        CType(Me.NUMC01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxC99.SuspendLayout()
        Me.GBC01.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(581, 439)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 26)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(101, 439)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(87, 26)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"リーフ 原種", "アミストル 原種", "フィーリル 原種", "バニルミルト 原種", "リーフ 亜種", "アミストル 亜種", "フィーリル 亜種", "バニルミルト 亜種", "進化リーフ 原種", "進化アミストル 原種", "進化フィーリル 原種", "進化バニルミルト 原種", "進化リーフ 亜種", "進化アミストル 亜種", "進化フィーリル 亜種", "進化バニルミルト 亜種", "エイラ", "バリエリ", "セラ", "ディータ", "エレノア"})
        Me.ComboBox1.Location = New System.Drawing.Point(183, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(104, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "種類"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 15)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "ホムンクルス"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(289, 439)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(188, 19)
        Me.TextBox1.TabIndex = 19
        Me.TextBox1.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox702)
        Me.TabPage3.Controls.Add(Me.GroupBox799)
        Me.TabPage3.Controls.Add(Me.GroupBox701)
        Me.TabPage3.Controls.Add(Me.TextBox7)
        Me.TabPage3.Controls.Add(Me.TextBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(664, 342)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "共通：基本動作"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox702
        '
        Me.GroupBox702.Controls.Add(Me.NumericUpDown702)
        Me.GroupBox702.Controls.Add(Me.Label66)
        Me.GroupBox702.Location = New System.Drawing.Point(15, 88)
        Me.GroupBox702.Name = "GroupBox702"
        Me.GroupBox702.Size = New System.Drawing.Size(212, 65)
        Me.GroupBox702.TabIndex = 39
        Me.GroupBox702.TabStop = False
        Me.GroupBox702.Text = "動作インターバル"
        '
        'NumericUpDown702
        '
        Me.NumericUpDown702.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown702.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDown702.Location = New System.Drawing.Point(103, 29)
        Me.NumericUpDown702.Name = "NumericUpDown702"
        Me.NumericUpDown702.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown702.TabIndex = 36
        Me.NumericUpDown702.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(46, 32)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(138, 12)
        Me.Label66.TabIndex = 37
        Me.Label66.Text = "抑止時間　　　　　　サイクル"
        '
        'GroupBox799
        '
        Me.GroupBox799.Controls.Add(Me.RichTextBox7)
        Me.GroupBox799.Location = New System.Drawing.Point(10, 274)
        Me.GroupBox799.Name = "GroupBox799"
        Me.GroupBox799.Size = New System.Drawing.Size(648, 62)
        Me.GroupBox799.TabIndex = 35
        Me.GroupBox799.TabStop = False
        Me.GroupBox799.Text = "説明"
        '
        'RichTextBox7
        '
        Me.RichTextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox7.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBox7.TabIndex = 34
        Me.RichTextBox7.Text = ""
        '
        'GroupBox701
        '
        Me.GroupBox701.Controls.Add(Me.Label16)
        Me.GroupBox701.Controls.Add(Me.NumericUpDown701)
        Me.GroupBox701.Controls.Add(Me.Label7)
        Me.GroupBox701.Controls.Add(Me.ComboBox701)
        Me.GroupBox701.Location = New System.Drawing.Point(15, 13)
        Me.GroupBox701.Name = "GroupBox701"
        Me.GroupBox701.Size = New System.Drawing.Size(458, 65)
        Me.GroupBox701.TabIndex = 3
        Me.GroupBox701.TabStop = False
        Me.GroupBox701.Text = "出現直後動作"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(44, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "戦闘抑止"
        '
        'NumericUpDown701
        '
        Me.NumericUpDown701.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown701.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDown701.Location = New System.Drawing.Point(333, 25)
        Me.NumericUpDown701.Name = "NumericUpDown701"
        Me.NumericUpDown701.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown701.TabIndex = 36
        Me.NumericUpDown701.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown701.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(276, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 12)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "抑止時間　　　　　　サイクル"
        '
        'ComboBox701
        '
        Me.ComboBox701.FormattingEnabled = True
        Me.ComboBox701.Items.AddRange(New Object() {"抑止なし", "積極的な自立攻撃禁止", "すべての自立攻撃禁止"})
        Me.ComboBox701.Location = New System.Drawing.Point(103, 24)
        Me.ComboBox701.Name = "ComboBox701"
        Me.ComboBox701.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox701.TabIndex = 12
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(483, 59)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(247, 19)
        Me.TextBox7.TabIndex = 2
        Me.TextBox7.Text = "C:\game\Gravity\RagnarokOnline\AI\USER_AI\master"
        Me.TextBox7.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(483, 21)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(247, 19)
        Me.TextBox6.TabIndex = 0
        Me.TextBox6.Text = "C:\game\Gravity\RagnarokOnline\AI\USER_AI"
        Me.TextBox6.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox104)
        Me.TabPage2.Controls.Add(Me.GroupBox101)
        Me.TabPage2.Controls.Add(Me.GroupBox199)
        Me.TabPage2.Controls.Add(Me.GroupBox103)
        Me.TabPage2.Controls.Add(Me.GroupBox102)
        Me.TabPage2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(664, 342)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "共通：攻撃"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox104
        '
        Me.GroupBox104.Controls.Add(Me.RadioButton144)
        Me.GroupBox104.Controls.Add(Me.RadioButton143)
        Me.GroupBox104.Controls.Add(Me.RadioButton142)
        Me.GroupBox104.Controls.Add(Me.RadioButton141)
        Me.GroupBox104.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox104.Location = New System.Drawing.Point(224, 113)
        Me.GroupBox104.Name = "GroupBox104"
        Me.GroupBox104.Size = New System.Drawing.Size(207, 155)
        Me.GroupBox104.TabIndex = 24
        Me.GroupBox104.TabStop = False
        Me.GroupBox104.Text = "優先度チェック"
        '
        'RadioButton144
        '
        Me.RadioButton144.AutoSize = True
        Me.RadioButton144.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.RadioButton144.Location = New System.Drawing.Point(15, 95)
        Me.RadioButton144.Name = "RadioButton144"
        Me.RadioButton144.Size = New System.Drawing.Size(127, 16)
        Me.RadioButton144.TabIndex = 3
        Me.RadioButton144.TabStop = True
        Me.RadioButton144.Text = "わずかな変更もチェック"
        Me.RadioButton144.UseVisualStyleBackColor = True
        '
        'RadioButton143
        '
        Me.RadioButton143.AutoSize = True
        Me.RadioButton143.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.RadioButton143.Location = New System.Drawing.Point(15, 73)
        Me.RadioButton143.Name = "RadioButton143"
        Me.RadioButton143.Size = New System.Drawing.Size(187, 16)
        Me.RadioButton143.TabIndex = 2
        Me.RadioButton143.TabStop = True
        Me.RadioButton143.Text = "同時攻撃および優先度7以上のみ"
        Me.RadioButton143.UseVisualStyleBackColor = True
        '
        'RadioButton142
        '
        Me.RadioButton142.AutoSize = True
        Me.RadioButton142.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.RadioButton142.Location = New System.Drawing.Point(15, 51)
        Me.RadioButton142.Name = "RadioButton142"
        Me.RadioButton142.Size = New System.Drawing.Size(92, 16)
        Me.RadioButton142.TabIndex = 1
        Me.RadioButton142.TabStop = True
        Me.RadioButton142.Text = "同時攻撃のみ"
        Me.RadioButton142.UseVisualStyleBackColor = True
        '
        'RadioButton141
        '
        Me.RadioButton141.AutoSize = True
        Me.RadioButton141.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.RadioButton141.Location = New System.Drawing.Point(15, 28)
        Me.RadioButton141.Name = "RadioButton141"
        Me.RadioButton141.Size = New System.Drawing.Size(128, 16)
        Me.RadioButton141.TabIndex = 0
        Me.RadioButton141.TabStop = True
        Me.RadioButton141.Text = "戦闘中にチェックしない"
        Me.RadioButton141.UseVisualStyleBackColor = True
        '
        'GroupBox101
        '
        Me.GroupBox101.Controls.Add(Me.NumericUpDown102)
        Me.GroupBox101.Controls.Add(Me.NumericUpDown101)
        Me.GroupBox101.Controls.Add(Me.Label15)
        Me.GroupBox101.Controls.Add(Me.Label14)
        Me.GroupBox101.Controls.Add(Me.Label13)
        Me.GroupBox101.Controls.Add(Me.Label12)
        Me.GroupBox101.Controls.Add(Me.Label11)
        Me.GroupBox101.Controls.Add(Me.Label10)
        Me.GroupBox101.Controls.Add(Me.Label9)
        Me.GroupBox101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox101.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox101.Name = "GroupBox101"
        Me.GroupBox101.Size = New System.Drawing.Size(644, 93)
        Me.GroupBox101.TabIndex = 23
        Me.GroupBox101.TabStop = False
        Me.GroupBox101.Text = "体力による動作設定"
        '
        'NumericUpDown102
        '
        Me.NumericUpDown102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown102.Location = New System.Drawing.Point(389, 19)
        Me.NumericUpDown102.Name = "NumericUpDown102"
        Me.NumericUpDown102.Size = New System.Drawing.Size(47, 19)
        Me.NumericUpDown102.TabIndex = 20
        Me.NumericUpDown102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown102.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'NumericUpDown101
        '
        Me.NumericUpDown101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown101.Location = New System.Drawing.Point(210, 17)
        Me.NumericUpDown101.Name = "NumericUpDown101"
        Me.NumericUpDown101.Size = New System.Drawing.Size(47, 19)
        Me.NumericUpDown101.TabIndex = 19
        Me.NumericUpDown101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown101.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(442, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 12)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "% "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(263, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 12)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "% "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(602, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 12)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "0 %"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(62, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "100%"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(423, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(185, 36)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Escapeモード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "敵に隣接しないよう逃げ回る"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(241, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(185, 36)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Passiveモード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自分からの積極的行動は行わない"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(75, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(173, 36)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Active モード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自ら積極的に攻撃する"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox199
        '
        Me.GroupBox199.Controls.Add(Me.RichTextBox1)
        Me.GroupBox199.Location = New System.Drawing.Point(10, 274)
        Me.GroupBox199.Name = "GroupBox199"
        Me.GroupBox199.Size = New System.Drawing.Size(645, 62)
        Me.GroupBox199.TabIndex = 22
        Me.GroupBox199.TabStop = False
        Me.GroupBox199.Text = "説明"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBox1.TabIndex = 34
        Me.RichTextBox1.Text = ""
        '
        'GroupBox103
        '
        Me.GroupBox103.Controls.Add(Me.NumericUpDown105)
        Me.GroupBox103.Controls.Add(Me.Label20)
        Me.GroupBox103.Controls.Add(Me.CheckBox101)
        Me.GroupBox103.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox103.Location = New System.Drawing.Point(11, 194)
        Me.GroupBox103.Name = "GroupBox103"
        Me.GroupBox103.Size = New System.Drawing.Size(207, 74)
        Me.GroupBox103.TabIndex = 21
        Me.GroupBox103.TabStop = False
        Me.GroupBox103.Text = "手加減動作"
        '
        'NumericUpDown105
        '
        Me.NumericUpDown105.Enabled = False
        Me.NumericUpDown105.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown105.Location = New System.Drawing.Point(67, 47)
        Me.NumericUpDown105.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown105.Name = "NumericUpDown105"
        Me.NumericUpDown105.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown105.TabIndex = 23
        Me.NumericUpDown105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown105.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Enabled = False
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(25, 51)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(159, 12)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "優先度　　　　　　以上は対象外"
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CheckBox101.Location = New System.Drawing.Point(27, 25)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(103, 16)
        Me.CheckBox101.TabIndex = 0
        Me.CheckBox101.Text = "手加減動作する"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'GroupBox102
        '
        Me.GroupBox102.Controls.Add(Me.NumericUpDown104)
        Me.GroupBox102.Controls.Add(Me.NumericUpDown103)
        Me.GroupBox102.Controls.Add(Me.Label17)
        Me.GroupBox102.Controls.Add(Me.Label18)
        Me.GroupBox102.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox102.Location = New System.Drawing.Point(10, 113)
        Me.GroupBox102.Name = "GroupBox102"
        Me.GroupBox102.Size = New System.Drawing.Size(208, 74)
        Me.GroupBox102.TabIndex = 18
        Me.GroupBox102.TabStop = False
        Me.GroupBox102.Text = "Active索敵範囲"
        '
        'NumericUpDown104
        '
        Me.NumericUpDown104.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown104.Location = New System.Drawing.Point(115, 48)
        Me.NumericUpDown104.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown104.Name = "NumericUpDown104"
        Me.NumericUpDown104.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown104.TabIndex = 22
        Me.NumericUpDown104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown103
        '
        Me.NumericUpDown103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown103.Location = New System.Drawing.Point(115, 26)
        Me.NumericUpDown103.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown103.Name = "NumericUpDown103"
        Me.NumericUpDown103.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown103.TabIndex = 21
        Me.NumericUpDown103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown103.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(34, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 12)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "通常状態　　　　　　　　　セル"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(34, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(145, 12)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "第三者存在時　  　　　　セル"
        '
        'GroupBox202
        '
        Me.GroupBox202.Controls.Add(Me.RadioButton204)
        Me.GroupBox202.Controls.Add(Me.RadioButton203)
        Me.GroupBox202.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox202.Location = New System.Drawing.Point(224, 6)
        Me.GroupBox202.Name = "GroupBox202"
        Me.GroupBox202.Size = New System.Drawing.Size(208, 90)
        Me.GroupBox202.TabIndex = 17
        Me.GroupBox202.TabStop = False
        Me.GroupBox202.Text = "Follow状態の手動操作後"
        '
        'RadioButton204
        '
        Me.RadioButton204.AutoSize = True
        Me.RadioButton204.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton204.Location = New System.Drawing.Point(40, 52)
        Me.RadioButton204.Name = "RadioButton204"
        Me.RadioButton204.Size = New System.Drawing.Size(89, 16)
        Me.RadioButton204.TabIndex = 1
        Me.RadioButton204.TabStop = True
        Me.RadioButton204.Text = "Followを維持"
        Me.RadioButton204.UseVisualStyleBackColor = True
        '
        'RadioButton203
        '
        Me.RadioButton203.AutoSize = True
        Me.RadioButton203.Checked = True
        Me.RadioButton203.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton203.Location = New System.Drawing.Point(40, 30)
        Me.RadioButton203.Name = "RadioButton203"
        Me.RadioButton203.Size = New System.Drawing.Size(96, 16)
        Me.RadioButton203.TabIndex = 0
        Me.RadioButton203.TabStop = True
        Me.RadioButton203.Text = "Normal に移行"
        Me.RadioButton203.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox306)
        Me.TabPage1.Controls.Add(Me.GroupBox305)
        Me.TabPage1.Controls.Add(Me.GroupBox399)
        Me.TabPage1.Controls.Add(Me.GroupBox303)
        Me.TabPage1.Controls.Add(Me.GroupBox304)
        Me.TabPage1.Controls.Add(Me.GroupBox301)
        Me.TabPage1.Location = New System.Drawing.Point(4, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(664, 342)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "個別：攻撃ｽｷﾙ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox306
        '
        Me.GroupBox306.Controls.Add(Me.CheckBox303)
        Me.GroupBox306.Location = New System.Drawing.Point(10, 217)
        Me.GroupBox306.Name = "GroupBox306"
        Me.GroupBox306.Size = New System.Drawing.Size(203, 50)
        Me.GroupBox306.TabIndex = 31
        Me.GroupBox306.TabStop = False
        Me.GroupBox306.Text = "EQC/SBR44 制限"
        '
        'CheckBox303
        '
        Me.CheckBox303.AutoSize = True
        Me.CheckBox303.Location = New System.Drawing.Point(14, 21)
        Me.CheckBox303.Name = "CheckBox303"
        Me.CheckBox303.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox303.TabIndex = 32
        Me.CheckBox303.Text = "制限しない"
        Me.CheckBox303.UseVisualStyleBackColor = True
        '
        'GroupBox305
        '
        Me.GroupBox305.Controls.Add(Me.ComboBox305)
        Me.GroupBox305.Controls.Add(Me.Label6)
        Me.GroupBox305.Location = New System.Drawing.Point(412, 155)
        Me.GroupBox305.Name = "GroupBox305"
        Me.GroupBox305.Size = New System.Drawing.Size(237, 50)
        Me.GroupBox305.TabIndex = 30
        Me.GroupBox305.TabStop = False
        Me.GroupBox305.Text = "詠唱反応"
        '
        'ComboBox305
        '
        Me.ComboBox305.FormattingEnabled = True
        Me.ComboBox305.Items.AddRange(New Object() {"（なし）", "カプリス", "イレイサーカッター"})
        Me.ComboBox305.Location = New System.Drawing.Point(88, 20)
        Me.ComboBox305.Name = "ComboBox305"
        Me.ComboBox305.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox305.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 12)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "スキル"
        '
        'GroupBox399
        '
        Me.GroupBox399.Controls.Add(Me.RichTextBox3)
        Me.GroupBox399.Location = New System.Drawing.Point(10, 274)
        Me.GroupBox399.Name = "GroupBox399"
        Me.GroupBox399.Size = New System.Drawing.Size(645, 62)
        Me.GroupBox399.TabIndex = 29
        Me.GroupBox399.TabStop = False
        Me.GroupBox399.Text = "説明"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBox3.TabIndex = 34
        Me.RichTextBox3.Text = ""
        '
        'GroupBox303
        '
        Me.GroupBox303.Controls.Add(Me.Label46)
        Me.GroupBox303.Controls.Add(Me.Label47)
        Me.GroupBox303.Controls.Add(Me.NumericUpDown304)
        Me.GroupBox303.Controls.Add(Me.NumericUpDown303)
        Me.GroupBox303.Controls.Add(Me.ComboBox303)
        Me.GroupBox303.Controls.Add(Me.Label311)
        Me.GroupBox303.Location = New System.Drawing.Point(10, 95)
        Me.GroupBox303.Name = "GroupBox303"
        Me.GroupBox303.Size = New System.Drawing.Size(645, 52)
        Me.GroupBox303.TabIndex = 17
        Me.GroupBox303.TabStop = False
        Me.GroupBox303.Text = "範囲攻撃スキル"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(395, 26)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(89, 12)
        Me.Label46.TabIndex = 31
        Me.Label46.Text = "使用優先度合計"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(260, 26)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(58, 12)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "使用レベル"
        '
        'NumericUpDown304
        '
        Me.NumericUpDown304.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown304.Location = New System.Drawing.Point(490, 24)
        Me.NumericUpDown304.Name = "NumericUpDown304"
        Me.NumericUpDown304.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown304.TabIndex = 27
        Me.NumericUpDown304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown304.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown303
        '
        Me.NumericUpDown303.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown303.Location = New System.Drawing.Point(324, 23)
        Me.NumericUpDown303.Name = "NumericUpDown303"
        Me.NumericUpDown303.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown303.TabIndex = 26
        Me.NumericUpDown303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown303.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'ComboBox303
        '
        Me.ComboBox303.FormattingEnabled = True
        Me.ComboBox303.Items.AddRange(New Object() {"（なし）", "ハイリエージュシュタンゲ", "ラーヴァスライド", "ボルカニックアッシュ", "ゼノスラッシャー", "ポイズンミスト"})
        Me.ComboBox303.Location = New System.Drawing.Point(85, 22)
        Me.ComboBox303.Name = "ComboBox303"
        Me.ComboBox303.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox303.TabIndex = 11
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(10, 25)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(58, 12)
        Me.Label311.TabIndex = 8
        Me.Label311.Text = "範囲スキル"
        '
        'GroupBox304
        '
        Me.GroupBox304.Controls.Add(Me.Label40)
        Me.GroupBox304.Controls.Add(Me.NumericUpDown305)
        Me.GroupBox304.Controls.Add(Me.Label41)
        Me.GroupBox304.Controls.Add(Me.ComboBox304)
        Me.GroupBox304.Location = New System.Drawing.Point(10, 155)
        Me.GroupBox304.Name = "GroupBox304"
        Me.GroupBox304.Size = New System.Drawing.Size(396, 52)
        Me.GroupBox304.TabIndex = 28
        Me.GroupBox304.TabStop = False
        Me.GroupBox304.Text = "初撃専用スキル"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(249, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(58, 12)
        Me.Label40.TabIndex = 26
        Me.Label40.Text = "使用レベル"
        '
        'NumericUpDown305
        '
        Me.NumericUpDown305.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown305.Location = New System.Drawing.Point(324, 21)
        Me.NumericUpDown305.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown305.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown305.Name = "NumericUpDown305"
        Me.NumericUpDown305.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown305.TabIndex = 25
        Me.NumericUpDown305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown305.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(10, 23)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(34, 12)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "スキル"
        '
        'ComboBox304
        '
        Me.ComboBox304.FormattingEnabled = True
        Me.ComboBox304.Location = New System.Drawing.Point(85, 20)
        Me.ComboBox304.Name = "ComboBox304"
        Me.ComboBox304.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox304.TabIndex = 10
        '
        'GroupBox301
        '
        Me.GroupBox301.Controls.Add(Me.CheckBox302)
        Me.GroupBox301.Controls.Add(Me.CheckBox301)
        Me.GroupBox301.Controls.Add(Me.Label38)
        Me.GroupBox301.Controls.Add(Me.NumericUpDown302)
        Me.GroupBox301.Controls.Add(Me.Label23)
        Me.GroupBox301.Controls.Add(Me.Label302)
        Me.GroupBox301.Controls.Add(Me.NumericUpDown301)
        Me.GroupBox301.Controls.Add(Me.ComboBox302)
        Me.GroupBox301.Controls.Add(Me.Label301)
        Me.GroupBox301.Controls.Add(Me.ComboBox301)
        Me.GroupBox301.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox301.Name = "GroupBox301"
        Me.GroupBox301.Size = New System.Drawing.Size(645, 80)
        Me.GroupBox301.TabIndex = 27
        Me.GroupBox301.TabStop = False
        Me.GroupBox301.Text = "単体攻撃スキル"
        '
        'CheckBox302
        '
        Me.CheckBox302.AutoSize = True
        Me.CheckBox302.Location = New System.Drawing.Point(397, 53)
        Me.CheckBox302.Name = "CheckBox302"
        Me.CheckBox302.Size = New System.Drawing.Size(156, 16)
        Me.CheckBox302.TabIndex = 28
        Me.CheckBox302.Text = "全力攻撃時サブスキル優先"
        Me.CheckBox302.UseVisualStyleBackColor = True
        '
        'CheckBox301
        '
        Me.CheckBox301.AutoSize = True
        Me.CheckBox301.Location = New System.Drawing.Point(397, 22)
        Me.CheckBox301.Name = "CheckBox301"
        Me.CheckBox301.Size = New System.Drawing.Size(171, 16)
        Me.CheckBox301.TabIndex = 27
        Me.CheckBox301.Text = "全力攻撃時メインスキル１優先"
        Me.CheckBox301.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(240, 54)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(78, 12)
        Me.Label38.TabIndex = 26
        Me.Label38.Text = "デフォルトレベル"
        '
        'NumericUpDown302
        '
        Me.NumericUpDown302.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown302.Location = New System.Drawing.Point(324, 51)
        Me.NumericUpDown302.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown302.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown302.Name = "NumericUpDown302"
        Me.NumericUpDown302.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown302.TabIndex = 25
        Me.NumericUpDown302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown302.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(240, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 12)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "デフォルトレベル"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(10, 54)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(53, 12)
        Me.Label302.TabIndex = 7
        Me.Label302.Text = "サブスキル"
        '
        'NumericUpDown301
        '
        Me.NumericUpDown301.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown301.Location = New System.Drawing.Point(324, 20)
        Me.NumericUpDown301.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown301.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown301.Name = "NumericUpDown301"
        Me.NumericUpDown301.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown301.TabIndex = 25
        Me.NumericUpDown301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown301.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ComboBox302
        '
        Me.ComboBox302.FormattingEnabled = True
        Me.ComboBox302.Location = New System.Drawing.Point(85, 51)
        Me.ComboBox302.Name = "ComboBox302"
        Me.ComboBox302.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox302.TabIndex = 10
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(10, 23)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(60, 12)
        Me.Label301.TabIndex = 7
        Me.Label301.Text = "メインスキル"
        '
        'ComboBox301
        '
        Me.ComboBox301.FormattingEnabled = True
        Me.ComboBox301.Location = New System.Drawing.Point(85, 20)
        Me.ComboBox301.Name = "ComboBox301"
        Me.ComboBox301.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox301.TabIndex = 10
        '
        'ComboBox501
        '
        Me.ComboBox501.FormattingEnabled = True
        Me.ComboBox501.Items.AddRange(New Object() {"（なし）", "緊急回避", "メンタルチェンジ", "ディフェンス", "ブラッドラスト", "フリットムーブ", "オーバードスピード", "ゴールデンフェルゼ", "アングリフスモドス", "マグマフロー", "グラニティックアーマー", "パイロクラスティック", "オーバードブースト", "ペインキラー"})
        Me.ComboBox501.Location = New System.Drawing.Point(85, 15)
        Me.ComboBox501.Name = "ComboBox501"
        Me.ComboBox501.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox501.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "強化スキル"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "回復スキル"
        '
        'ComboBox401
        '
        Me.ComboBox401.FormattingEnabled = True
        Me.ComboBox401.Items.AddRange(New Object() {"（なし）", "カオティックベネディクション", "治癒の手", "サイレントブリーズ"})
        Me.ComboBox401.Location = New System.Drawing.Point(88, 26)
        Me.ComboBox401.Name = "ComboBox401"
        Me.ComboBox401.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox401.TabIndex = 12
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(0, 47)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(672, 386)
        Me.TabControl1.TabIndex = 20
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox205)
        Me.TabPage4.Controls.Add(Me.GroupBox204)
        Me.TabPage4.Controls.Add(Me.GroupBox299)
        Me.TabPage4.Controls.Add(Me.GroupBox203)
        Me.TabPage4.Controls.Add(Me.GroupBox201)
        Me.TabPage4.Controls.Add(Me.GroupBox202)
        Me.TabPage4.Location = New System.Drawing.Point(4, 40)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(664, 342)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "共通：移動/SP管理"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox205
        '
        Me.GroupBox205.Controls.Add(Me.NumericUpDown251)
        Me.GroupBox205.Controls.Add(Me.Label251)
        Me.GroupBox205.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox205.Location = New System.Drawing.Point(438, 102)
        Me.GroupBox205.Name = "GroupBox205"
        Me.GroupBox205.Size = New System.Drawing.Size(208, 90)
        Me.GroupBox205.TabIndex = 29
        Me.GroupBox205.TabStop = False
        Me.GroupBox205.Text = "SP回復待ち動作"
        '
        'NumericUpDown251
        '
        Me.NumericUpDown251.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown251.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown251.Location = New System.Drawing.Point(62, 35)
        Me.NumericUpDown251.Maximum = New Decimal(New Integer() {3500, 0, 0, 0})
        Me.NumericUpDown251.Name = "NumericUpDown251"
        Me.NumericUpDown251.Size = New System.Drawing.Size(55, 19)
        Me.NumericUpDown251.TabIndex = 28
        Me.NumericUpDown251.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown251.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.Location = New System.Drawing.Point(29, 38)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(145, 12)
        Me.Label251.TabIndex = 27
        Me.Label251.Text = "最大　   　  　　　  msec待つ"
        '
        'GroupBox204
        '
        Me.GroupBox204.Controls.Add(Me.NumericUpDown242)
        Me.GroupBox204.Controls.Add(Me.Label242)
        Me.GroupBox204.Controls.Add(Me.NumericUpDown241)
        Me.GroupBox204.Controls.Add(Me.Label241)
        Me.GroupBox204.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox204.Location = New System.Drawing.Point(438, 6)
        Me.GroupBox204.Name = "GroupBox204"
        Me.GroupBox204.Size = New System.Drawing.Size(208, 90)
        Me.GroupBox204.TabIndex = 24
        Me.GroupBox204.TabStop = False
        Me.GroupBox204.Text = "SP自然回復量"
        '
        'NumericUpDown242
        '
        Me.NumericUpDown242.Enabled = False
        Me.NumericUpDown242.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown242.Location = New System.Drawing.Point(104, 57)
        Me.NumericUpDown242.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown242.Name = "NumericUpDown242"
        Me.NumericUpDown242.Size = New System.Drawing.Size(42, 19)
        Me.NumericUpDown242.TabIndex = 30
        Me.NumericUpDown242.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.Location = New System.Drawing.Point(21, 60)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(153, 12)
        Me.Label242.TabIndex = 29
        Me.Label242.Text = "自動計測値                /4秒"
        '
        'NumericUpDown241
        '
        Me.NumericUpDown241.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown241.Location = New System.Drawing.Point(104, 26)
        Me.NumericUpDown241.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown241.Name = "NumericUpDown241"
        Me.NumericUpDown241.Size = New System.Drawing.Size(42, 19)
        Me.NumericUpDown241.TabIndex = 28
        Me.NumericUpDown241.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown241.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label241.Location = New System.Drawing.Point(21, 30)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(155, 12)
        Me.Label241.TabIndex = 27
        Me.Label241.Text = "iniファイル情報              /4秒"
        '
        'GroupBox299
        '
        Me.GroupBox299.Controls.Add(Me.RichTextBox2)
        Me.GroupBox299.Location = New System.Drawing.Point(10, 274)
        Me.GroupBox299.Name = "GroupBox299"
        Me.GroupBox299.Size = New System.Drawing.Size(645, 62)
        Me.GroupBox299.TabIndex = 23
        Me.GroupBox299.TabStop = False
        Me.GroupBox299.Text = "説明"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBox2.TabIndex = 34
        Me.RichTextBox2.Text = ""
        '
        'GroupBox203
        '
        Me.GroupBox203.Controls.Add(Me.NumericUpDown202)
        Me.GroupBox203.Controls.Add(Me.Label22)
        Me.GroupBox203.Controls.Add(Me.NumericUpDown201)
        Me.GroupBox203.Controls.Add(Me.Label21)
        Me.GroupBox203.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox203.Location = New System.Drawing.Point(10, 102)
        Me.GroupBox203.Name = "GroupBox203"
        Me.GroupBox203.Size = New System.Drawing.Size(207, 90)
        Me.GroupBox203.TabIndex = 19
        Me.GroupBox203.TabStop = False
        Me.GroupBox203.Text = "追従距離"
        '
        'NumericUpDown202
        '
        Me.NumericUpDown202.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown202.Location = New System.Drawing.Point(87, 59)
        Me.NumericUpDown202.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown202.Name = "NumericUpDown202"
        Me.NumericUpDown202.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown202.TabIndex = 25
        Me.NumericUpDown202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown202.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(45, 61)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(107, 12)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "SP減時　 　　　　セル"
        '
        'NumericUpDown201
        '
        Me.NumericUpDown201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown201.Location = New System.Drawing.Point(87, 30)
        Me.NumericUpDown201.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown201.Name = "NumericUpDown201"
        Me.NumericUpDown201.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown201.TabIndex = 24
        Me.NumericUpDown201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown201.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(45, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(105, 12)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "通常時　 　　　　セル"
        '
        'GroupBox201
        '
        Me.GroupBox201.Controls.Add(Me.RadioButton202)
        Me.GroupBox201.Controls.Add(Me.RadioButton201)
        Me.GroupBox201.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox201.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox201.Name = "GroupBox201"
        Me.GroupBox201.Size = New System.Drawing.Size(207, 90)
        Me.GroupBox201.TabIndex = 18
        Me.GroupBox201.TabStop = False
        Me.GroupBox201.Text = "追従位置"
        '
        'RadioButton202
        '
        Me.RadioButton202.AutoSize = True
        Me.RadioButton202.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton202.Location = New System.Drawing.Point(39, 56)
        Me.RadioButton202.Name = "RadioButton202"
        Me.RadioButton202.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton202.TabIndex = 1
        Me.RadioButton202.Text = "前方先行"
        Me.RadioButton202.UseVisualStyleBackColor = True
        '
        'RadioButton201
        '
        Me.RadioButton201.AutoSize = True
        Me.RadioButton201.Checked = True
        Me.RadioButton201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton201.Location = New System.Drawing.Point(39, 30)
        Me.RadioButton201.Name = "RadioButton201"
        Me.RadioButton201.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton201.TabIndex = 0
        Me.RadioButton201.TabStop = True
        Me.RadioButton201.Text = "後方追従"
        Me.RadioButton201.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox903)
        Me.TabPage9.Controls.Add(Me.GroupBox999)
        Me.TabPage9.Controls.Add(Me.GroupBox902)
        Me.TabPage9.Controls.Add(Me.GroupBox901)
        Me.TabPage9.Location = New System.Drawing.Point(4, 40)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(664, 342)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "個別:スキル条件"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox903
        '
        Me.GroupBox903.Controls.Add(Me.NumericUpDown920)
        Me.GroupBox903.Controls.Add(Me.Label931)
        Me.GroupBox903.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox903.Location = New System.Drawing.Point(249, 154)
        Me.GroupBox903.Name = "GroupBox903"
        Me.GroupBox903.Size = New System.Drawing.Size(203, 53)
        Me.GroupBox903.TabIndex = 37
        Me.GroupBox903.TabStop = False
        Me.GroupBox903.Text = "自動全力攻撃条件"
        '
        'NumericUpDown920
        '
        Me.NumericUpDown920.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown920.Location = New System.Drawing.Point(95, 24)
        Me.NumericUpDown920.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown920.Name = "NumericUpDown920"
        Me.NumericUpDown920.Size = New System.Drawing.Size(46, 19)
        Me.NumericUpDown920.TabIndex = 24
        Me.NumericUpDown920.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown920.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label931
        '
        Me.Label931.AutoSize = True
        Me.Label931.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label931.Location = New System.Drawing.Point(15, 26)
        Me.Label931.Name = "Label931"
        Me.Label931.Size = New System.Drawing.Size(157, 12)
        Me.Label931.TabIndex = 26
        Me.Label931.Text = "敵脅威度合計　　　　　　　以上"
        '
        'GroupBox999
        '
        Me.GroupBox999.Controls.Add(Me.RichTextBox999)
        Me.GroupBox999.Location = New System.Drawing.Point(10, 274)
        Me.GroupBox999.Name = "GroupBox999"
        Me.GroupBox999.Size = New System.Drawing.Size(648, 62)
        Me.GroupBox999.TabIndex = 36
        Me.GroupBox999.TabStop = False
        Me.GroupBox999.Text = "説明"
        '
        'RichTextBox999
        '
        Me.RichTextBox999.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox999.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox999.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBox999.Name = "RichTextBox999"
        Me.RichTextBox999.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBox999.TabIndex = 34
        Me.RichTextBox999.Text = ""
        '
        'GroupBox902
        '
        Me.GroupBox902.Controls.Add(Me.NumericUpDown911)
        Me.GroupBox902.Controls.Add(Me.Label922)
        Me.GroupBox902.Controls.Add(Me.NumericUpDown910)
        Me.GroupBox902.Controls.Add(Me.Label921)
        Me.GroupBox902.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox902.Location = New System.Drawing.Point(10, 154)
        Me.GroupBox902.Name = "GroupBox902"
        Me.GroupBox902.Size = New System.Drawing.Size(233, 78)
        Me.GroupBox902.TabIndex = 21
        Me.GroupBox902.TabStop = False
        Me.GroupBox902.Text = "SP限界"
        '
        'NumericUpDown911
        '
        Me.NumericUpDown911.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown911.Location = New System.Drawing.Point(128, 46)
        Me.NumericUpDown911.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown911.Name = "NumericUpDown911"
        Me.NumericUpDown911.Size = New System.Drawing.Size(53, 19)
        Me.NumericUpDown911.TabIndex = 27
        Me.NumericUpDown911.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown911.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label922
        '
        Me.Label922.AutoSize = True
        Me.Label922.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label922.Location = New System.Drawing.Point(10, 49)
        Me.Label922.Name = "Label922"
        Me.Label922.Size = New System.Drawing.Size(206, 12)
        Me.Label922.TabIndex = 38
        Me.Label922.Text = "強化スキル禁止：SP残　　　　　　　　 以下"
        '
        'NumericUpDown910
        '
        Me.NumericUpDown910.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown910.Location = New System.Drawing.Point(128, 23)
        Me.NumericUpDown910.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown910.Name = "NumericUpDown910"
        Me.NumericUpDown910.Size = New System.Drawing.Size(53, 19)
        Me.NumericUpDown910.TabIndex = 24
        Me.NumericUpDown910.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown910.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label921
        '
        Me.Label921.AutoSize = True
        Me.Label921.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label921.Location = New System.Drawing.Point(10, 25)
        Me.Label921.Name = "Label921"
        Me.Label921.Size = New System.Drawing.Size(206, 12)
        Me.Label921.TabIndex = 26
        Me.Label921.Text = "攻撃スキル禁止：SP残　　　    　   　以下"
        '
        'GroupBox901
        '
        Me.GroupBox901.Controls.Add(Me.Label903)
        Me.GroupBox901.Controls.Add(Me.NumericUpDown902)
        Me.GroupBox901.Controls.Add(Me.Label902)
        Me.GroupBox901.Controls.Add(Me.CheckBox903)
        Me.GroupBox901.Controls.Add(Me.NumericUpDown903)
        Me.GroupBox901.Controls.Add(Me.Label73)
        Me.GroupBox901.Controls.Add(Me.NumericUpDown901)
        Me.GroupBox901.Controls.Add(Me.Label901)
        Me.GroupBox901.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox901.Location = New System.Drawing.Point(10, 14)
        Me.GroupBox901.Name = "GroupBox901"
        Me.GroupBox901.Size = New System.Drawing.Size(646, 133)
        Me.GroupBox901.TabIndex = 20
        Me.GroupBox901.TabStop = False
        Me.GroupBox901.Text = "攻撃スキル自動使用率"
        '
        'Label903
        '
        Me.Label903.AutoSize = True
        Me.Label903.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label903.Location = New System.Drawing.Point(53, 89)
        Me.Label903.Name = "Label903"
        Me.Label903.Size = New System.Drawing.Size(279, 12)
        Me.Label903.TabIndex = 36
        Me.Label903.Text = "・使用回数補正：基本使用率-<その敵に使用した回数>x"
        '
        'NumericUpDown902
        '
        Me.NumericUpDown902.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown902.Location = New System.Drawing.Point(439, 63)
        Me.NumericUpDown902.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown902.Name = "NumericUpDown902"
        Me.NumericUpDown902.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown902.TabIndex = 35
        Me.NumericUpDown902.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown902.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label902
        '
        Me.Label902.AutoSize = True
        Me.Label902.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label902.Location = New System.Drawing.Point(53, 67)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(389, 12)
        Me.Label902.TabIndex = 34
        Me.Label902.Text = "・敵数・種類による補正： 基本使用率+<周囲にいる敵すべての脅威度合計値>x "
        '
        'CheckBox903
        '
        Me.CheckBox903.AutoSize = True
        Me.CheckBox903.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CheckBox903.Location = New System.Drawing.Point(55, 112)
        Me.CheckBox903.Name = "CheckBox903"
        Me.CheckBox903.Size = New System.Drawing.Size(479, 16)
        Me.CheckBox903.TabIndex = 32
        Me.CheckBox903.Text = "SP残量補正： 基本使用率 x <SPの残量比率%> （例：SP残が30%なら、使用率も基本率ｘ30%）"
        Me.CheckBox903.UseVisualStyleBackColor = True
        '
        'NumericUpDown903
        '
        Me.NumericUpDown903.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown903.Location = New System.Drawing.Point(334, 87)
        Me.NumericUpDown903.Name = "NumericUpDown903"
        Me.NumericUpDown903.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown903.TabIndex = 33
        Me.NumericUpDown903.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown903.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(39, 47)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(53, 12)
        Me.Label73.TabIndex = 27
        Me.Label73.Text = "補正条件"
        '
        'NumericUpDown901
        '
        Me.NumericUpDown901.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown901.Location = New System.Drawing.Point(268, 20)
        Me.NumericUpDown901.Name = "NumericUpDown901"
        Me.NumericUpDown901.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown901.TabIndex = 24
        Me.NumericUpDown901.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown901.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label901
        '
        Me.Label901.AutoSize = True
        Me.Label901.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label901.Location = New System.Drawing.Point(15, 24)
        Me.Label901.Name = "Label901"
        Me.Label901.Size = New System.Drawing.Size(313, 12)
        Me.Label901.TabIndex = 26
        Me.Label901.Text = "基本使用率 = <その敵種別のスキル率学習値> x　　　　　　　(%)"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox499)
        Me.TabPage6.Controls.Add(Me.GroupBox401)
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(664, 342)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "個別：回復ｽｷﾙ"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox499
        '
        Me.GroupBox499.Controls.Add(Me.RichTextBox5)
        Me.GroupBox499.Location = New System.Drawing.Point(10, 274)
        Me.GroupBox499.Name = "GroupBox499"
        Me.GroupBox499.Size = New System.Drawing.Size(645, 62)
        Me.GroupBox499.TabIndex = 42
        Me.GroupBox499.TabStop = False
        Me.GroupBox499.Text = "説明"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBox5.TabIndex = 34
        Me.RichTextBox5.Text = ""
        '
        'GroupBox401
        '
        Me.GroupBox401.Controls.Add(Me.NumericUpDown401)
        Me.GroupBox401.Controls.Add(Me.NumericUpDown402)
        Me.GroupBox401.Controls.Add(Me.Label42)
        Me.GroupBox401.Controls.Add(Me.Label43)
        Me.GroupBox401.Controls.Add(Me.Label44)
        Me.GroupBox401.Controls.Add(Me.Label45)
        Me.GroupBox401.Controls.Add(Me.CheckBox402)
        Me.GroupBox401.Controls.Add(Me.CheckBox401)
        Me.GroupBox401.Controls.Add(Me.ComboBox401)
        Me.GroupBox401.Controls.Add(Me.Label5)
        Me.GroupBox401.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox401.Name = "GroupBox401"
        Me.GroupBox401.Size = New System.Drawing.Size(645, 78)
        Me.GroupBox401.TabIndex = 41
        Me.GroupBox401.TabStop = False
        Me.GroupBox401.Text = "回復スキル"
        '
        'NumericUpDown401
        '
        Me.NumericUpDown401.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown401.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDown401.Location = New System.Drawing.Point(527, 20)
        Me.NumericUpDown401.Name = "NumericUpDown401"
        Me.NumericUpDown401.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown401.TabIndex = 35
        Me.NumericUpDown401.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown401.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'NumericUpDown402
        '
        Me.NumericUpDown402.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown402.Location = New System.Drawing.Point(527, 43)
        Me.NumericUpDown402.Name = "NumericUpDown402"
        Me.NumericUpDown402.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown402.TabIndex = 36
        Me.NumericUpDown402.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown402.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(474, 47)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(135, 12)
        Me.Label42.TabIndex = 40
        Me.Label42.Text = "ホム体力　 　　　　　% 以下"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(474, 23)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(134, 12)
        Me.Label43.TabIndex = 39
        Me.Label43.Text = "ボス体力　　 　　　　% 以下"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(401, 17)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(53, 12)
        Me.Label44.TabIndex = 38
        Me.Label44.Text = "使用条件"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(241, 17)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(71, 12)
        Me.Label45.TabIndex = 37
        Me.Label45.Text = "使用タイミング"
        '
        'CheckBox402
        '
        Me.CheckBox402.AutoSize = True
        Me.CheckBox402.Location = New System.Drawing.Point(317, 46)
        Me.CheckBox402.Name = "CheckBox402"
        Me.CheckBox402.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox402.TabIndex = 34
        Me.CheckBox402.Text = "戦闘中"
        Me.CheckBox402.UseVisualStyleBackColor = True
        '
        'CheckBox401
        '
        Me.CheckBox401.AutoSize = True
        Me.CheckBox401.Location = New System.Drawing.Point(317, 23)
        Me.CheckBox401.Name = "CheckBox401"
        Me.CheckBox401.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox401.TabIndex = 33
        Me.CheckBox401.Text = "通常時"
        Me.CheckBox401.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox599)
        Me.TabPage5.Controls.Add(Me.GroupBox521)
        Me.TabPage5.Controls.Add(Me.GroupBox511)
        Me.TabPage5.Controls.Add(Me.GroupBox501)
        Me.TabPage5.Location = New System.Drawing.Point(4, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(664, 342)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "個別：強化ｽｷﾙ"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox599
        '
        Me.GroupBox599.Controls.Add(Me.RichTextBox6)
        Me.GroupBox599.Location = New System.Drawing.Point(10, 274)
        Me.GroupBox599.Name = "GroupBox599"
        Me.GroupBox599.Size = New System.Drawing.Size(645, 62)
        Me.GroupBox599.TabIndex = 33
        Me.GroupBox599.TabStop = False
        Me.GroupBox599.Text = "説明"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBox6.TabIndex = 34
        Me.RichTextBox6.Text = ""
        '
        'GroupBox521
        '
        Me.GroupBox521.Controls.Add(Me.Label53)
        Me.GroupBox521.Controls.Add(Me.NumericUpDown521)
        Me.GroupBox521.Controls.Add(Me.Label33)
        Me.GroupBox521.Controls.Add(Me.Label34)
        Me.GroupBox521.Controls.Add(Me.Label35)
        Me.GroupBox521.Controls.Add(Me.Label36)
        Me.GroupBox521.Controls.Add(Me.NumericUpDown523)
        Me.GroupBox521.Controls.Add(Me.NumericUpDown522)
        Me.GroupBox521.Controls.Add(Me.CheckBox522)
        Me.GroupBox521.Controls.Add(Me.CheckBox521)
        Me.GroupBox521.Controls.Add(Me.ComboBox521)
        Me.GroupBox521.Controls.Add(Me.Label37)
        Me.GroupBox521.Location = New System.Drawing.Point(10, 170)
        Me.GroupBox521.Name = "GroupBox521"
        Me.GroupBox521.Size = New System.Drawing.Size(645, 76)
        Me.GroupBox521.TabIndex = 32
        Me.GroupBox521.TabStop = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(10, 51)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 12)
        Me.Label53.TabIndex = 35
        Me.Label53.Text = "使用レベル"
        '
        'NumericUpDown521
        '
        Me.NumericUpDown521.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown521.Location = New System.Drawing.Point(85, 49)
        Me.NumericUpDown521.Name = "NumericUpDown521"
        Me.NumericUpDown521.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown521.TabIndex = 34
        Me.NumericUpDown521.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown521.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(471, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 12)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "戦闘継続中"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(471, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 12)
        Me.Label34.TabIndex = 30
        Me.Label34.Text = "戦闘開始時"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(398, 18)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 24)
        Me.Label35.TabIndex = 29
        Me.Label35.Text = "戦闘時条件" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "優先度合計"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(238, 18)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(71, 12)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "使用タイミング"
        '
        'NumericUpDown523
        '
        Me.NumericUpDown523.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown523.Location = New System.Drawing.Point(547, 44)
        Me.NumericUpDown523.Name = "NumericUpDown523"
        Me.NumericUpDown523.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown523.TabIndex = 27
        Me.NumericUpDown523.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown523.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown522
        '
        Me.NumericUpDown522.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown522.Location = New System.Drawing.Point(547, 21)
        Me.NumericUpDown522.Name = "NumericUpDown522"
        Me.NumericUpDown522.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown522.TabIndex = 26
        Me.NumericUpDown522.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown522.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'CheckBox522
        '
        Me.CheckBox522.AutoSize = True
        Me.CheckBox522.Location = New System.Drawing.Point(314, 47)
        Me.CheckBox522.Name = "CheckBox522"
        Me.CheckBox522.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox522.TabIndex = 14
        Me.CheckBox522.Text = "戦闘中"
        Me.CheckBox522.UseVisualStyleBackColor = True
        '
        'CheckBox521
        '
        Me.CheckBox521.AutoSize = True
        Me.CheckBox521.Location = New System.Drawing.Point(314, 24)
        Me.CheckBox521.Name = "CheckBox521"
        Me.CheckBox521.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox521.TabIndex = 13
        Me.CheckBox521.Text = "通常時"
        Me.CheckBox521.UseVisualStyleBackColor = True
        '
        'ComboBox521
        '
        Me.ComboBox521.FormattingEnabled = True
        Me.ComboBox521.Items.AddRange(New Object() {"（なし）", "緊急回避", "メンタルチェンジ", "ディフェンス", "ブラッドラスト", "フリットムーブ", "オーバードスピード", "ゴールデンフェルゼ", "アングリフスモドス", "マグマフロー", "グラニティックアーマー", "パイロクラスティック", "オーバードブースト", "ペインキラー"})
        Me.ComboBox521.Location = New System.Drawing.Point(85, 22)
        Me.ComboBox521.Name = "ComboBox521"
        Me.ComboBox521.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox521.TabIndex = 11
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(10, 25)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(64, 12)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "強化スキル3"
        '
        'GroupBox511
        '
        Me.GroupBox511.Controls.Add(Me.Label52)
        Me.GroupBox511.Controls.Add(Me.NumericUpDown511)
        Me.GroupBox511.Controls.Add(Me.Label28)
        Me.GroupBox511.Controls.Add(Me.Label29)
        Me.GroupBox511.Controls.Add(Me.Label30)
        Me.GroupBox511.Controls.Add(Me.Label31)
        Me.GroupBox511.Controls.Add(Me.NumericUpDown513)
        Me.GroupBox511.Controls.Add(Me.NumericUpDown512)
        Me.GroupBox511.Controls.Add(Me.CheckBox512)
        Me.GroupBox511.Controls.Add(Me.CheckBox511)
        Me.GroupBox511.Controls.Add(Me.ComboBox511)
        Me.GroupBox511.Controls.Add(Me.Label32)
        Me.GroupBox511.Location = New System.Drawing.Point(10, 89)
        Me.GroupBox511.Name = "GroupBox511"
        Me.GroupBox511.Size = New System.Drawing.Size(645, 76)
        Me.GroupBox511.TabIndex = 32
        Me.GroupBox511.TabStop = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(10, 51)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(58, 12)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "使用レベル"
        '
        'NumericUpDown511
        '
        Me.NumericUpDown511.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown511.Location = New System.Drawing.Point(85, 49)
        Me.NumericUpDown511.Name = "NumericUpDown511"
        Me.NumericUpDown511.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown511.TabIndex = 34
        Me.NumericUpDown511.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown511.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(471, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 12)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "戦闘継続中"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(471, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 12)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = "戦闘開始時"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(398, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 24)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "戦闘時条件" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "優先度合計"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(238, 18)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 12)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = "使用タイミング"
        '
        'NumericUpDown513
        '
        Me.NumericUpDown513.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown513.Location = New System.Drawing.Point(547, 44)
        Me.NumericUpDown513.Name = "NumericUpDown513"
        Me.NumericUpDown513.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown513.TabIndex = 27
        Me.NumericUpDown513.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown513.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown512
        '
        Me.NumericUpDown512.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown512.Location = New System.Drawing.Point(547, 21)
        Me.NumericUpDown512.Name = "NumericUpDown512"
        Me.NumericUpDown512.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown512.TabIndex = 26
        Me.NumericUpDown512.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown512.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'CheckBox512
        '
        Me.CheckBox512.AutoSize = True
        Me.CheckBox512.Location = New System.Drawing.Point(314, 47)
        Me.CheckBox512.Name = "CheckBox512"
        Me.CheckBox512.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox512.TabIndex = 14
        Me.CheckBox512.Text = "戦闘中"
        Me.CheckBox512.UseVisualStyleBackColor = True
        '
        'CheckBox511
        '
        Me.CheckBox511.AutoSize = True
        Me.CheckBox511.Location = New System.Drawing.Point(314, 24)
        Me.CheckBox511.Name = "CheckBox511"
        Me.CheckBox511.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox511.TabIndex = 13
        Me.CheckBox511.Text = "通常時"
        Me.CheckBox511.UseVisualStyleBackColor = True
        '
        'ComboBox511
        '
        Me.ComboBox511.FormattingEnabled = True
        Me.ComboBox511.Items.AddRange(New Object() {"（なし）", "緊急回避", "メンタルチェンジ", "ディフェンス", "ブラッドラスト", "フリットムーブ", "オーバードスピード", "ゴールデンフェルゼ", "アングリフスモドス", "マグマフロー", "グラニティックアーマー", "パイロクラスティック", "オーバードブースト", "ペインキラー"})
        Me.ComboBox511.Location = New System.Drawing.Point(85, 22)
        Me.ComboBox511.Name = "ComboBox511"
        Me.ComboBox511.Size = New System.Drawing.Size(132, 20)
        Me.ComboBox511.TabIndex = 11
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 25)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 12)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "強化スキル2"
        '
        'GroupBox501
        '
        Me.GroupBox501.Controls.Add(Me.Label49)
        Me.GroupBox501.Controls.Add(Me.NumericUpDown501)
        Me.GroupBox501.Controls.Add(Me.Label27)
        Me.GroupBox501.Controls.Add(Me.Label26)
        Me.GroupBox501.Controls.Add(Me.Label25)
        Me.GroupBox501.Controls.Add(Me.Label24)
        Me.GroupBox501.Controls.Add(Me.NumericUpDown503)
        Me.GroupBox501.Controls.Add(Me.NumericUpDown502)
        Me.GroupBox501.Controls.Add(Me.CheckBox502)
        Me.GroupBox501.Controls.Add(Me.CheckBox501)
        Me.GroupBox501.Controls.Add(Me.ComboBox501)
        Me.GroupBox501.Controls.Add(Me.Label4)
        Me.GroupBox501.Location = New System.Drawing.Point(10, 11)
        Me.GroupBox501.Name = "GroupBox501"
        Me.GroupBox501.Size = New System.Drawing.Size(645, 76)
        Me.GroupBox501.TabIndex = 16
        Me.GroupBox501.TabStop = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(10, 49)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(58, 12)
        Me.Label49.TabIndex = 33
        Me.Label49.Text = "使用レベル"
        '
        'NumericUpDown501
        '
        Me.NumericUpDown501.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown501.Location = New System.Drawing.Point(85, 47)
        Me.NumericUpDown501.Name = "NumericUpDown501"
        Me.NumericUpDown501.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown501.TabIndex = 32
        Me.NumericUpDown501.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown501.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(471, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 12)
        Me.Label27.TabIndex = 31
        Me.Label27.Text = "戦闘継続中"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(471, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 12)
        Me.Label26.TabIndex = 30
        Me.Label26.Text = "戦闘開始時"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(398, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 24)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "戦闘時条件" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "優先度合計"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(238, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 12)
        Me.Label24.TabIndex = 28
        Me.Label24.Text = "使用タイミング"
        '
        'NumericUpDown503
        '
        Me.NumericUpDown503.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown503.Location = New System.Drawing.Point(547, 44)
        Me.NumericUpDown503.Name = "NumericUpDown503"
        Me.NumericUpDown503.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown503.TabIndex = 27
        Me.NumericUpDown503.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown503.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown502
        '
        Me.NumericUpDown502.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown502.Location = New System.Drawing.Point(547, 21)
        Me.NumericUpDown502.Name = "NumericUpDown502"
        Me.NumericUpDown502.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown502.TabIndex = 26
        Me.NumericUpDown502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown502.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'CheckBox502
        '
        Me.CheckBox502.AutoSize = True
        Me.CheckBox502.Location = New System.Drawing.Point(314, 47)
        Me.CheckBox502.Name = "CheckBox502"
        Me.CheckBox502.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox502.TabIndex = 14
        Me.CheckBox502.Text = "戦闘中"
        Me.CheckBox502.UseVisualStyleBackColor = True
        '
        'CheckBox501
        '
        Me.CheckBox501.AutoSize = True
        Me.CheckBox501.Location = New System.Drawing.Point(314, 24)
        Me.CheckBox501.Name = "CheckBox501"
        Me.CheckBox501.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox501.TabIndex = 13
        Me.CheckBox501.Text = "通常時"
        Me.CheckBox501.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Label75)
        Me.TabPage10.Controls.Add(Me.GroupBoxA70)
        Me.TabPage10.Controls.Add(Me.GroupBoxA60)
        Me.TabPage10.Controls.Add(Me.GroupBoxA50)
        Me.TabPage10.Controls.Add(Me.GroupBoxA40)
        Me.TabPage10.Controls.Add(Me.GroupBoxA99)
        Me.TabPage10.Controls.Add(Me.GroupBoxA91)
        Me.TabPage10.Controls.Add(Me.GroupBoxA90)
        Me.TabPage10.Controls.Add(Me.GroupBoxA30)
        Me.TabPage10.Controls.Add(Me.GroupBoxA20)
        Me.TabPage10.Controls.Add(Me.GroupBoxA10)
        Me.TabPage10.Controls.Add(Me.GroupBoxA00)
        Me.TabPage10.Controls.Add(Me.Label74)
        Me.TabPage10.Location = New System.Drawing.Point(4, 40)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(664, 342)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "個別:ｽｷﾙ割当"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(364, 10)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(237, 12)
        Me.Label75.TabIndex = 46
        Me.Label75.Text = "対象スキル　　　　　　　レベル 　　　置き換え操作"
        '
        'GroupBoxA70
        '
        Me.GroupBoxA70.Controls.Add(Me.LabelA72)
        Me.GroupBoxA70.Controls.Add(Me.LabelA71)
        Me.GroupBoxA70.Controls.Add(Me.Label93)
        Me.GroupBoxA70.Controls.Add(Me.Label94)
        Me.GroupBoxA70.Controls.Add(Me.NumericUpDownA71)
        Me.GroupBoxA70.Location = New System.Drawing.Point(332, 145)
        Me.GroupBoxA70.Name = "GroupBoxA70"
        Me.GroupBoxA70.Size = New System.Drawing.Size(317, 39)
        Me.GroupBoxA70.TabIndex = 45
        Me.GroupBoxA70.TabStop = False
        '
        'LabelA72
        '
        Me.LabelA72.AllowDrop = True
        Me.LabelA72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA72.Location = New System.Drawing.Point(204, 11)
        Me.LabelA72.Name = "LabelA72"
        Me.LabelA72.Size = New System.Drawing.Size(107, 20)
        Me.LabelA72.TabIndex = 31
        Me.LabelA72.Text = "Label78"
        Me.LabelA72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA71
        '
        Me.LabelA71.AllowDrop = True
        Me.LabelA71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA71.Location = New System.Drawing.Point(34, 12)
        Me.LabelA71.Name = "LabelA71"
        Me.LabelA71.Size = New System.Drawing.Size(107, 20)
        Me.LabelA71.TabIndex = 30
        Me.LabelA71.Text = "Label77"
        Me.LabelA71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(11, 15)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(17, 12)
        Me.Label93.TabIndex = 29
        Me.Label93.Text = "#8"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(186, 15)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(17, 12)
        Me.Label94.TabIndex = 28
        Me.Label94.Text = "⇒"
        '
        'NumericUpDownA71
        '
        Me.NumericUpDownA71.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA71.Location = New System.Drawing.Point(147, 12)
        Me.NumericUpDownA71.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA71.Name = "NumericUpDownA71"
        Me.NumericUpDownA71.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDownA71.TabIndex = 25
        Me.NumericUpDownA71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownA71.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBoxA60
        '
        Me.GroupBoxA60.Controls.Add(Me.LabelA62)
        Me.GroupBoxA60.Controls.Add(Me.LabelA61)
        Me.GroupBoxA60.Controls.Add(Me.Label88)
        Me.GroupBoxA60.Controls.Add(Me.Label89)
        Me.GroupBoxA60.Controls.Add(Me.NumericUpDownA61)
        Me.GroupBoxA60.Location = New System.Drawing.Point(332, 105)
        Me.GroupBoxA60.Name = "GroupBoxA60"
        Me.GroupBoxA60.Size = New System.Drawing.Size(317, 39)
        Me.GroupBoxA60.TabIndex = 44
        Me.GroupBoxA60.TabStop = False
        '
        'LabelA62
        '
        Me.LabelA62.AllowDrop = True
        Me.LabelA62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA62.Location = New System.Drawing.Point(204, 11)
        Me.LabelA62.Name = "LabelA62"
        Me.LabelA62.Size = New System.Drawing.Size(107, 20)
        Me.LabelA62.TabIndex = 31
        Me.LabelA62.Text = "Label78"
        Me.LabelA62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA61
        '
        Me.LabelA61.AllowDrop = True
        Me.LabelA61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA61.Location = New System.Drawing.Point(34, 12)
        Me.LabelA61.Name = "LabelA61"
        Me.LabelA61.Size = New System.Drawing.Size(107, 20)
        Me.LabelA61.TabIndex = 30
        Me.LabelA61.Text = "Label77"
        Me.LabelA61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(11, 15)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(17, 12)
        Me.Label88.TabIndex = 29
        Me.Label88.Text = "#7"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(186, 15)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(17, 12)
        Me.Label89.TabIndex = 28
        Me.Label89.Text = "⇒"
        '
        'NumericUpDownA61
        '
        Me.NumericUpDownA61.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA61.Location = New System.Drawing.Point(147, 12)
        Me.NumericUpDownA61.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA61.Name = "NumericUpDownA61"
        Me.NumericUpDownA61.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDownA61.TabIndex = 25
        Me.NumericUpDownA61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownA61.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBoxA50
        '
        Me.GroupBoxA50.Controls.Add(Me.LabelA52)
        Me.GroupBoxA50.Controls.Add(Me.LabelA51)
        Me.GroupBoxA50.Controls.Add(Me.Label83)
        Me.GroupBoxA50.Controls.Add(Me.Label84)
        Me.GroupBoxA50.Controls.Add(Me.NumericUpDownA51)
        Me.GroupBoxA50.Location = New System.Drawing.Point(332, 65)
        Me.GroupBoxA50.Name = "GroupBoxA50"
        Me.GroupBoxA50.Size = New System.Drawing.Size(317, 39)
        Me.GroupBoxA50.TabIndex = 43
        Me.GroupBoxA50.TabStop = False
        '
        'LabelA52
        '
        Me.LabelA52.AllowDrop = True
        Me.LabelA52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA52.Location = New System.Drawing.Point(204, 11)
        Me.LabelA52.Name = "LabelA52"
        Me.LabelA52.Size = New System.Drawing.Size(107, 20)
        Me.LabelA52.TabIndex = 31
        Me.LabelA52.Text = "Label78"
        Me.LabelA52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA51
        '
        Me.LabelA51.AllowDrop = True
        Me.LabelA51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA51.Location = New System.Drawing.Point(34, 12)
        Me.LabelA51.Name = "LabelA51"
        Me.LabelA51.Size = New System.Drawing.Size(107, 20)
        Me.LabelA51.TabIndex = 30
        Me.LabelA51.Text = "Label77"
        Me.LabelA51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(11, 15)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(17, 12)
        Me.Label83.TabIndex = 29
        Me.Label83.Text = "#6"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(186, 15)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(17, 12)
        Me.Label84.TabIndex = 28
        Me.Label84.Text = "⇒"
        '
        'NumericUpDownA51
        '
        Me.NumericUpDownA51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA51.Location = New System.Drawing.Point(147, 12)
        Me.NumericUpDownA51.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA51.Name = "NumericUpDownA51"
        Me.NumericUpDownA51.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDownA51.TabIndex = 25
        Me.NumericUpDownA51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownA51.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBoxA40
        '
        Me.GroupBoxA40.Controls.Add(Me.LabelA42)
        Me.GroupBoxA40.Controls.Add(Me.LabelA41)
        Me.GroupBoxA40.Controls.Add(Me.Label78)
        Me.GroupBoxA40.Controls.Add(Me.Label79)
        Me.GroupBoxA40.Controls.Add(Me.NumericUpDownA41)
        Me.GroupBoxA40.Location = New System.Drawing.Point(332, 25)
        Me.GroupBoxA40.Name = "GroupBoxA40"
        Me.GroupBoxA40.Size = New System.Drawing.Size(317, 39)
        Me.GroupBoxA40.TabIndex = 42
        Me.GroupBoxA40.TabStop = False
        '
        'LabelA42
        '
        Me.LabelA42.AllowDrop = True
        Me.LabelA42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA42.Location = New System.Drawing.Point(204, 11)
        Me.LabelA42.Name = "LabelA42"
        Me.LabelA42.Size = New System.Drawing.Size(107, 20)
        Me.LabelA42.TabIndex = 31
        Me.LabelA42.Text = "Label78"
        Me.LabelA42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA41
        '
        Me.LabelA41.AllowDrop = True
        Me.LabelA41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA41.Location = New System.Drawing.Point(34, 12)
        Me.LabelA41.Name = "LabelA41"
        Me.LabelA41.Size = New System.Drawing.Size(107, 20)
        Me.LabelA41.TabIndex = 30
        Me.LabelA41.Text = "Label77"
        Me.LabelA41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(11, 15)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(17, 12)
        Me.Label78.TabIndex = 29
        Me.Label78.Text = "#5"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(186, 15)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(17, 12)
        Me.Label79.TabIndex = 28
        Me.Label79.Text = "⇒"
        '
        'NumericUpDownA41
        '
        Me.NumericUpDownA41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA41.Location = New System.Drawing.Point(147, 12)
        Me.NumericUpDownA41.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA41.Name = "NumericUpDownA41"
        Me.NumericUpDownA41.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDownA41.TabIndex = 25
        Me.NumericUpDownA41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownA41.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBoxA99
        '
        Me.GroupBoxA99.Controls.Add(Me.RichTextBoxA99)
        Me.GroupBoxA99.Location = New System.Drawing.Point(10, 274)
        Me.GroupBoxA99.Name = "GroupBoxA99"
        Me.GroupBoxA99.Size = New System.Drawing.Size(648, 62)
        Me.GroupBoxA99.TabIndex = 41
        Me.GroupBoxA99.TabStop = False
        Me.GroupBoxA99.Text = "説明"
        '
        'RichTextBoxA99
        '
        Me.RichTextBoxA99.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBoxA99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxA99.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBoxA99.Name = "RichTextBoxA99"
        Me.RichTextBoxA99.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBoxA99.TabIndex = 34
        Me.RichTextBoxA99.Text = ""
        '
        'GroupBoxA91
        '
        Me.GroupBoxA91.Controls.Add(Me.Label48)
        Me.GroupBoxA91.Controls.Add(Me.Label2)
        Me.GroupBoxA91.Controls.Add(Me.ListBoxA93)
        Me.GroupBoxA91.Controls.Add(Me.ListBoxA92)
        Me.GroupBoxA91.Location = New System.Drawing.Point(198, 190)
        Me.GroupBoxA91.Name = "GroupBoxA91"
        Me.GroupBoxA91.Size = New System.Drawing.Size(451, 78)
        Me.GroupBoxA91.TabIndex = 40
        Me.GroupBoxA91.TabStop = False
        Me.GroupBoxA91.Text = "置き換え操作"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(215, 18)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 12)
        Me.Label48.TabIndex = 31
        Me.Label48.Text = "行動"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 12)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "ｸﾞﾙｰﾌﾟ"
        '
        'ListBoxA93
        '
        Me.ListBoxA93.FormattingEnabled = True
        Me.ListBoxA93.ItemHeight = 12
        Me.ListBoxA93.Location = New System.Drawing.Point(250, 18)
        Me.ListBoxA93.Name = "ListBoxA93"
        Me.ListBoxA93.Size = New System.Drawing.Size(192, 52)
        Me.ListBoxA93.TabIndex = 2
        '
        'ListBoxA92
        '
        Me.ListBoxA92.FormattingEnabled = True
        Me.ListBoxA92.ItemHeight = 12
        Me.ListBoxA92.Location = New System.Drawing.Point(64, 18)
        Me.ListBoxA92.Name = "ListBoxA92"
        Me.ListBoxA92.Size = New System.Drawing.Size(130, 52)
        Me.ListBoxA92.TabIndex = 1
        '
        'GroupBoxA90
        '
        Me.GroupBoxA90.Controls.Add(Me.ListBoxA91)
        Me.GroupBoxA90.Location = New System.Drawing.Point(6, 190)
        Me.GroupBoxA90.Name = "GroupBoxA90"
        Me.GroupBoxA90.Size = New System.Drawing.Size(186, 78)
        Me.GroupBoxA90.TabIndex = 39
        Me.GroupBoxA90.TabStop = False
        Me.GroupBoxA90.Text = "対象スキル"
        '
        'ListBoxA91
        '
        Me.ListBoxA91.FormattingEnabled = True
        Me.ListBoxA91.ItemHeight = 12
        Me.ListBoxA91.Location = New System.Drawing.Point(13, 18)
        Me.ListBoxA91.Name = "ListBoxA91"
        Me.ListBoxA91.Size = New System.Drawing.Size(158, 52)
        Me.ListBoxA91.TabIndex = 0
        '
        'GroupBoxA30
        '
        Me.GroupBoxA30.Controls.Add(Me.LabelA32)
        Me.GroupBoxA30.Controls.Add(Me.LabelA31)
        Me.GroupBoxA30.Controls.Add(Me.LabelA30)
        Me.GroupBoxA30.Controls.Add(Me.Label90)
        Me.GroupBoxA30.Controls.Add(Me.NumericUpDownA31)
        Me.GroupBoxA30.Location = New System.Drawing.Point(6, 145)
        Me.GroupBoxA30.Name = "GroupBoxA30"
        Me.GroupBoxA30.Size = New System.Drawing.Size(317, 39)
        Me.GroupBoxA30.TabIndex = 38
        Me.GroupBoxA30.TabStop = False
        '
        'LabelA32
        '
        Me.LabelA32.AllowDrop = True
        Me.LabelA32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA32.Location = New System.Drawing.Point(204, 11)
        Me.LabelA32.Name = "LabelA32"
        Me.LabelA32.Size = New System.Drawing.Size(107, 20)
        Me.LabelA32.TabIndex = 31
        Me.LabelA32.Text = "Label87"
        Me.LabelA32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA31
        '
        Me.LabelA31.AllowDrop = True
        Me.LabelA31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA31.Location = New System.Drawing.Point(34, 12)
        Me.LabelA31.Name = "LabelA31"
        Me.LabelA31.Size = New System.Drawing.Size(107, 20)
        Me.LabelA31.TabIndex = 30
        Me.LabelA31.Text = "Label88"
        Me.LabelA31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA30
        '
        Me.LabelA30.AutoSize = True
        Me.LabelA30.Location = New System.Drawing.Point(11, 15)
        Me.LabelA30.Name = "LabelA30"
        Me.LabelA30.Size = New System.Drawing.Size(17, 12)
        Me.LabelA30.TabIndex = 29
        Me.LabelA30.Text = "#4"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(186, 15)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(17, 12)
        Me.Label90.TabIndex = 28
        Me.Label90.Text = "⇒"
        '
        'NumericUpDownA31
        '
        Me.NumericUpDownA31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA31.Location = New System.Drawing.Point(147, 12)
        Me.NumericUpDownA31.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA31.Name = "NumericUpDownA31"
        Me.NumericUpDownA31.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDownA31.TabIndex = 25
        Me.NumericUpDownA31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownA31.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBoxA20
        '
        Me.GroupBoxA20.Controls.Add(Me.LabelA22)
        Me.GroupBoxA20.Controls.Add(Me.LabelA21)
        Me.GroupBoxA20.Controls.Add(Me.LabelA20)
        Me.GroupBoxA20.Controls.Add(Me.Label86)
        Me.GroupBoxA20.Controls.Add(Me.NumericUpDownA21)
        Me.GroupBoxA20.Location = New System.Drawing.Point(6, 105)
        Me.GroupBoxA20.Name = "GroupBoxA20"
        Me.GroupBoxA20.Size = New System.Drawing.Size(317, 39)
        Me.GroupBoxA20.TabIndex = 37
        Me.GroupBoxA20.TabStop = False
        '
        'LabelA22
        '
        Me.LabelA22.AllowDrop = True
        Me.LabelA22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA22.Location = New System.Drawing.Point(204, 11)
        Me.LabelA22.Name = "LabelA22"
        Me.LabelA22.Size = New System.Drawing.Size(107, 20)
        Me.LabelA22.TabIndex = 31
        Me.LabelA22.Text = "Label83"
        Me.LabelA22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA21
        '
        Me.LabelA21.AllowDrop = True
        Me.LabelA21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA21.Location = New System.Drawing.Point(34, 12)
        Me.LabelA21.Name = "LabelA21"
        Me.LabelA21.Size = New System.Drawing.Size(107, 20)
        Me.LabelA21.TabIndex = 30
        Me.LabelA21.Text = "Label84"
        Me.LabelA21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA20
        '
        Me.LabelA20.AutoSize = True
        Me.LabelA20.Location = New System.Drawing.Point(11, 15)
        Me.LabelA20.Name = "LabelA20"
        Me.LabelA20.Size = New System.Drawing.Size(17, 12)
        Me.LabelA20.TabIndex = 29
        Me.LabelA20.Text = "#3"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(186, 15)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(17, 12)
        Me.Label86.TabIndex = 28
        Me.Label86.Text = "⇒"
        '
        'NumericUpDownA21
        '
        Me.NumericUpDownA21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA21.Location = New System.Drawing.Point(147, 12)
        Me.NumericUpDownA21.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA21.Name = "NumericUpDownA21"
        Me.NumericUpDownA21.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDownA21.TabIndex = 25
        Me.NumericUpDownA21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownA21.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBoxA10
        '
        Me.GroupBoxA10.Controls.Add(Me.LabelA12)
        Me.GroupBoxA10.Controls.Add(Me.LabelA11)
        Me.GroupBoxA10.Controls.Add(Me.LabelA10)
        Me.GroupBoxA10.Controls.Add(Me.Label82)
        Me.GroupBoxA10.Controls.Add(Me.NumericUpDownA11)
        Me.GroupBoxA10.Location = New System.Drawing.Point(6, 65)
        Me.GroupBoxA10.Name = "GroupBoxA10"
        Me.GroupBoxA10.Size = New System.Drawing.Size(317, 39)
        Me.GroupBoxA10.TabIndex = 36
        Me.GroupBoxA10.TabStop = False
        '
        'LabelA12
        '
        Me.LabelA12.AllowDrop = True
        Me.LabelA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA12.Location = New System.Drawing.Point(204, 11)
        Me.LabelA12.Name = "LabelA12"
        Me.LabelA12.Size = New System.Drawing.Size(107, 20)
        Me.LabelA12.TabIndex = 31
        Me.LabelA12.Text = "Label79"
        Me.LabelA12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA11
        '
        Me.LabelA11.AllowDrop = True
        Me.LabelA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA11.Location = New System.Drawing.Point(34, 12)
        Me.LabelA11.Name = "LabelA11"
        Me.LabelA11.Size = New System.Drawing.Size(107, 20)
        Me.LabelA11.TabIndex = 30
        Me.LabelA11.Text = "Label80"
        Me.LabelA11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA10
        '
        Me.LabelA10.AutoSize = True
        Me.LabelA10.Location = New System.Drawing.Point(11, 15)
        Me.LabelA10.Name = "LabelA10"
        Me.LabelA10.Size = New System.Drawing.Size(17, 12)
        Me.LabelA10.TabIndex = 29
        Me.LabelA10.Text = "#2"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(186, 15)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(17, 12)
        Me.Label82.TabIndex = 28
        Me.Label82.Text = "⇒"
        '
        'NumericUpDownA11
        '
        Me.NumericUpDownA11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA11.Location = New System.Drawing.Point(147, 12)
        Me.NumericUpDownA11.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA11.Name = "NumericUpDownA11"
        Me.NumericUpDownA11.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDownA11.TabIndex = 25
        Me.NumericUpDownA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownA11.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBoxA00
        '
        Me.GroupBoxA00.Controls.Add(Me.LabelA02)
        Me.GroupBoxA00.Controls.Add(Me.LabelA01)
        Me.GroupBoxA00.Controls.Add(Me.LabelA00)
        Me.GroupBoxA00.Controls.Add(Me.Label76)
        Me.GroupBoxA00.Controls.Add(Me.NumericUpDownA01)
        Me.GroupBoxA00.Location = New System.Drawing.Point(6, 25)
        Me.GroupBoxA00.Name = "GroupBoxA00"
        Me.GroupBoxA00.Size = New System.Drawing.Size(317, 39)
        Me.GroupBoxA00.TabIndex = 35
        Me.GroupBoxA00.TabStop = False
        '
        'LabelA02
        '
        Me.LabelA02.AllowDrop = True
        Me.LabelA02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA02.Location = New System.Drawing.Point(204, 11)
        Me.LabelA02.Name = "LabelA02"
        Me.LabelA02.Size = New System.Drawing.Size(107, 20)
        Me.LabelA02.TabIndex = 31
        Me.LabelA02.Text = "Label78"
        Me.LabelA02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA01
        '
        Me.LabelA01.AllowDrop = True
        Me.LabelA01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelA01.Location = New System.Drawing.Point(34, 12)
        Me.LabelA01.Name = "LabelA01"
        Me.LabelA01.Size = New System.Drawing.Size(107, 20)
        Me.LabelA01.TabIndex = 30
        Me.LabelA01.Text = "Label77"
        Me.LabelA01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelA00
        '
        Me.LabelA00.AutoSize = True
        Me.LabelA00.Location = New System.Drawing.Point(11, 15)
        Me.LabelA00.Name = "LabelA00"
        Me.LabelA00.Size = New System.Drawing.Size(17, 12)
        Me.LabelA00.TabIndex = 29
        Me.LabelA00.Text = "#1"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(186, 15)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(17, 12)
        Me.Label76.TabIndex = 28
        Me.Label76.Text = "⇒"
        '
        'NumericUpDownA01
        '
        Me.NumericUpDownA01.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA01.Location = New System.Drawing.Point(147, 12)
        Me.NumericUpDownA01.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA01.Name = "NumericUpDownA01"
        Me.NumericUpDownA01.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDownA01.TabIndex = 25
        Me.NumericUpDownA01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownA01.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(38, 10)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(237, 12)
        Me.Label74.TabIndex = 34
        Me.Label74.Text = "対象スキル　　　　　　　レベル 　　　置き換え操作"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox899)
        Me.TabPage8.Controls.Add(Me.GroupBox802)
        Me.TabPage8.Controls.Add(Me.GroupBox801)
        Me.TabPage8.Location = New System.Drawing.Point(4, 40)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(664, 342)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "共通：Chatコマンド"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox899
        '
        Me.GroupBox899.Controls.Add(Me.RichTextBox8)
        Me.GroupBox899.Location = New System.Drawing.Point(10, 274)
        Me.GroupBox899.Name = "GroupBox899"
        Me.GroupBox899.Size = New System.Drawing.Size(648, 62)
        Me.GroupBox899.TabIndex = 36
        Me.GroupBox899.TabStop = False
        Me.GroupBox899.Text = "説明"
        '
        'RichTextBox8
        '
        Me.RichTextBox8.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox8.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBox8.TabIndex = 34
        Me.RichTextBox8.Text = ""
        '
        'GroupBox802
        '
        Me.GroupBox802.Controls.Add(Me.Label63)
        Me.GroupBox802.Controls.Add(Me.Label19)
        Me.GroupBox802.Controls.Add(Me.TextBox802)
        Me.GroupBox802.Controls.Add(Me.TextBox801)
        Me.GroupBox802.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox802.Location = New System.Drawing.Point(10, 102)
        Me.GroupBox802.Name = "GroupBox802"
        Me.GroupBox802.Size = New System.Drawing.Size(633, 122)
        Me.GroupBox802.TabIndex = 20
        Me.GroupBox802.TabStop = False
        Me.GroupBox802.Text = "chatdata.lua 内容"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(16, 82)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(81, 12)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "許可キャラクター"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(16, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 12)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "チャットファイル"
        '
        'TextBox802
        '
        Me.TextBox802.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox802.Location = New System.Drawing.Point(99, 76)
        Me.TextBox802.Name = "TextBox802"
        Me.TextBox802.Size = New System.Drawing.Size(423, 19)
        Me.TextBox802.TabIndex = 1
        '
        'TextBox801
        '
        Me.TextBox801.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox801.Location = New System.Drawing.Point(99, 32)
        Me.TextBox801.Name = "TextBox801"
        Me.TextBox801.Size = New System.Drawing.Size(423, 19)
        Me.TextBox801.TabIndex = 0
        '
        'GroupBox801
        '
        Me.GroupBox801.Controls.Add(Me.Label64)
        Me.GroupBox801.Controls.Add(Me.NumericUpDown801)
        Me.GroupBox801.Controls.Add(Me.CheckBox803)
        Me.GroupBox801.Controls.Add(Me.CheckBox802)
        Me.GroupBox801.Controls.Add(Me.CheckBox801)
        Me.GroupBox801.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox801.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox801.Name = "GroupBox801"
        Me.GroupBox801.Size = New System.Drawing.Size(427, 88)
        Me.GroupBox801.TabIndex = 19
        Me.GroupBox801.TabStop = False
        Me.GroupBox801.Text = "チャットコマンド動作条件"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(258, 33)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(61, 12)
        Me.Label64.TabIndex = 38
        Me.Label64.Text = "インターバル"
        '
        'NumericUpDown801
        '
        Me.NumericUpDown801.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown801.Location = New System.Drawing.Point(328, 30)
        Me.NumericUpDown801.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown801.Name = "NumericUpDown801"
        Me.NumericUpDown801.Size = New System.Drawing.Size(39, 19)
        Me.NumericUpDown801.TabIndex = 37
        Me.NumericUpDown801.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown801.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'CheckBox803
        '
        Me.CheckBox803.AutoSize = True
        Me.CheckBox803.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox803.Location = New System.Drawing.Point(111, 57)
        Me.CheckBox803.Name = "CheckBox803"
        Me.CheckBox803.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox803.TabIndex = 36
        Me.CheckBox803.Text = "常時許可"
        Me.CheckBox803.UseVisualStyleBackColor = True
        '
        'CheckBox802
        '
        Me.CheckBox802.AutoSize = True
        Me.CheckBox802.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox802.Location = New System.Drawing.Point(111, 32)
        Me.CheckBox802.Name = "CheckBox802"
        Me.CheckBox802.Size = New System.Drawing.Size(105, 16)
        Me.CheckBox802.TabIndex = 35
        Me.CheckBox802.Text = "命令待ち時許可"
        Me.CheckBox802.UseVisualStyleBackColor = True
        '
        'CheckBox801
        '
        Me.CheckBox801.AutoSize = True
        Me.CheckBox801.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox801.Location = New System.Drawing.Point(28, 32)
        Me.CheckBox801.Name = "CheckBox801"
        Me.CheckBox801.Size = New System.Drawing.Size(77, 16)
        Me.CheckBox801.TabIndex = 34
        Me.CheckBox801.Text = "許可しない"
        Me.CheckBox801.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBoxB01)
        Me.TabPage11.Controls.Add(Me.GroupBoxB99)
        Me.TabPage11.Location = New System.Drawing.Point(4, 40)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(664, 342)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "個別:ﾎﾑS特有"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'GroupBoxB01
        '
        Me.GroupBoxB01.Controls.Add(Me.CheckBoxB01)
        Me.GroupBoxB01.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxB01.Location = New System.Drawing.Point(10, 12)
        Me.GroupBoxB01.Name = "GroupBoxB01"
        Me.GroupBoxB01.Size = New System.Drawing.Size(207, 56)
        Me.GroupBoxB01.TabIndex = 24
        Me.GroupBoxB01.TabStop = False
        Me.GroupBoxB01.Text = "エレノア：標準スキル割当"
        '
        'CheckBoxB01
        '
        Me.CheckBoxB01.AutoSize = True
        Me.CheckBoxB01.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.CheckBoxB01.Location = New System.Drawing.Point(27, 28)
        Me.CheckBoxB01.Name = "CheckBoxB01"
        Me.CheckBoxB01.Size = New System.Drawing.Size(67, 16)
        Me.CheckBoxB01.TabIndex = 0
        Me.CheckBoxB01.Text = "採用する"
        Me.CheckBoxB01.UseVisualStyleBackColor = True
        '
        'GroupBoxB99
        '
        Me.GroupBoxB99.Controls.Add(Me.RichTextBoxB99)
        Me.GroupBoxB99.Location = New System.Drawing.Point(10, 274)
        Me.GroupBoxB99.Name = "GroupBoxB99"
        Me.GroupBoxB99.Size = New System.Drawing.Size(645, 62)
        Me.GroupBoxB99.TabIndex = 23
        Me.GroupBoxB99.TabStop = False
        Me.GroupBoxB99.Text = "説明"
        '
        'RichTextBoxB99
        '
        Me.RichTextBoxB99.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBoxB99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxB99.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBoxB99.Name = "RichTextBoxB99"
        Me.RichTextBoxB99.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBoxB99.TabIndex = 34
        Me.RichTextBoxB99.Text = ""
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GBC02)
        Me.TabPage7.Controls.Add(Me.GroupBoxC99)
        Me.TabPage7.Controls.Add(Me.LblC01)
        Me.TabPage7.Controls.Add(Me.BTNC03)
        Me.TabPage7.Controls.Add(Me.BTNC02)
        Me.TabPage7.Controls.Add(Me.BTNC01)
        Me.TabPage7.Controls.Add(Me.TBC01)
        Me.TabPage7.Controls.Add(Me.GBC01)
        Me.TabPage7.Location = New System.Drawing.Point(4, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(664, 342)
        Me.TabPage7.TabIndex = 11
        Me.TabPage7.Text = "管理:設定複製"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GBC02
        '
        Me.GBC02.Controls.Add(Me.NUMC01)
        Me.GBC02.Controls.Add(Me.LblC04)
        Me.GBC02.Controls.Add(Me.BTNC04)
        Me.GBC02.Controls.Add(Me.LblC03)
        Me.GBC02.Location = New System.Drawing.Point(328, 107)
        Me.GBC02.Name = "GBC02"
        Me.GBC02.Size = New System.Drawing.Size(320, 124)
        Me.GBC02.TabIndex = 26
        Me.GBC02.TabStop = False
        Me.GBC02.Text = "一時的リストア"
        '
        'NUMC01
        '
        Me.NUMC01.Location = New System.Drawing.Point(83, 22)
        Me.NUMC01.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUMC01.Name = "NUMC01"
        Me.NUMC01.Size = New System.Drawing.Size(62, 19)
        Me.NUMC01.TabIndex = 26
        Me.NUMC01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUMC01.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LblC04
        '
        Me.LblC04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblC04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblC04.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblC04.Location = New System.Drawing.Point(18, 91)
        Me.LblC04.Name = "LblC04"
        Me.LblC04.Size = New System.Drawing.Size(285, 21)
        Me.LblC04.TabIndex = 1
        Me.LblC04.Text = "<<自動リストアなし>>"
        Me.LblC04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTNC04
        '
        Me.BTNC04.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNC04.Location = New System.Drawing.Point(239, 18)
        Me.BTNC04.Name = "BTNC04"
        Me.BTNC04.Size = New System.Drawing.Size(75, 23)
        Me.BTNC04.TabIndex = 25
        Me.BTNC04.Text = "実行"
        Me.BTNC04.UseVisualStyleBackColor = True
        '
        'LblC03
        '
        Me.LblC03.AutoSize = True
        Me.LblC03.Location = New System.Drawing.Point(18, 26)
        Me.LblC03.Name = "LblC03"
        Me.LblC03.Size = New System.Drawing.Size(255, 48)
        Me.LblC03.TabIndex = 0
        Me.LblC03.Text = "リストア時間　　　　　　　　　時間後" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下記時刻に #0 のバックアップが自動リストアされます"& _ 
            "。"
        '
        'GroupBoxC99
        '
        Me.GroupBoxC99.Controls.Add(Me.RichTextBoxB)
        Me.GroupBoxC99.Location = New System.Drawing.Point(10, 274)
        Me.GroupBoxC99.Name = "GroupBoxC99"
        Me.GroupBoxC99.Size = New System.Drawing.Size(645, 62)
        Me.GroupBoxC99.TabIndex = 24
        Me.GroupBoxC99.TabStop = False
        Me.GroupBoxC99.Text = "説明"
        '
        'RichTextBoxB
        '
        Me.RichTextBoxB.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBoxB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxB.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBoxB.Name = "RichTextBoxB"
        Me.RichTextBoxB.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBoxB.TabIndex = 34
        Me.RichTextBoxB.Text = ""
        '
        'LblC01
        '
        Me.LblC01.AutoSize = True
        Me.LblC01.Location = New System.Drawing.Point(326, 26)
        Me.LblC01.Name = "LblC01"
        Me.LblC01.Size = New System.Drawing.Size(53, 12)
        Me.LblC01.TabIndex = 5
        Me.LblC01.Text = "保存名称"
        '
        'BTNC03
        '
        Me.BTNC03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNC03.Location = New System.Drawing.Point(567, 59)
        Me.BTNC03.Name = "BTNC03"
        Me.BTNC03.Size = New System.Drawing.Size(75, 23)
        Me.BTNC03.TabIndex = 4
        Me.BTNC03.Text = "削除"
        Me.BTNC03.UseVisualStyleBackColor = True
        '
        'BTNC02
        '
        Me.BTNC02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNC02.Location = New System.Drawing.Point(453, 59)
        Me.BTNC02.Name = "BTNC02"
        Me.BTNC02.Size = New System.Drawing.Size(75, 23)
        Me.BTNC02.TabIndex = 3
        Me.BTNC02.Text = "リストア"
        Me.BTNC02.UseVisualStyleBackColor = True
        '
        'BTNC01
        '
        Me.BTNC01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNC01.Location = New System.Drawing.Point(339, 59)
        Me.BTNC01.Name = "BTNC01"
        Me.BTNC01.Size = New System.Drawing.Size(75, 23)
        Me.BTNC01.TabIndex = 2
        Me.BTNC01.Text = "バックアップ"
        Me.BTNC01.UseVisualStyleBackColor = True
        '
        'TBC01
        '
        Me.TBC01.Location = New System.Drawing.Point(383, 23)
        Me.TBC01.Name = "TBC01"
        Me.TBC01.Size = New System.Drawing.Size(266, 19)
        Me.TBC01.TabIndex = 1
        '
        'GBC01
        '
        Me.GBC01.Controls.Add(Me.LblC02)
        Me.GBC01.Controls.Add(Me.RBC10)
        Me.GBC01.Controls.Add(Me.RBC09)
        Me.GBC01.Controls.Add(Me.RBC08)
        Me.GBC01.Controls.Add(Me.RBC07)
        Me.GBC01.Controls.Add(Me.RBC06)
        Me.GBC01.Controls.Add(Me.RBC05)
        Me.GBC01.Controls.Add(Me.RBC04)
        Me.GBC01.Controls.Add(Me.RBC03)
        Me.GBC01.Controls.Add(Me.RBC02)
        Me.GBC01.Controls.Add(Me.RBC01)
        Me.GBC01.Location = New System.Drawing.Point(14, 16)
        Me.GBC01.Name = "GBC01"
        Me.GBC01.Size = New System.Drawing.Size(297, 255)
        Me.GBC01.TabIndex = 0
        Me.GBC01.TabStop = False
        Me.GBC01.Text = "保存領域を選択してください"
        '
        'LblC02
        '
        Me.LblC02.AutoSize = True
        Me.LblC02.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblC02.Location = New System.Drawing.Point(8, 21)
        Me.LblC02.Name = "LblC02"
        Me.LblC02.Size = New System.Drawing.Size(17, 228)
        Me.LblC02.TabIndex = 10
        Me.LblC02.Text = "#0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#2" &
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#9"
        '
        'RBC10
        '
        Me.RBC10.AutoSize = True
        Me.RBC10.Location = New System.Drawing.Point(33, 235)
        Me.RBC10.Name = "RBC10"
        Me.RBC10.Size = New System.Drawing.Size(78, 16)
        Me.RBC10.TabIndex = 9
        Me.RBC10.TabStop = True
        Me.RBC10.Tag = "10"
        Me.RBC10.Text = "<保存なし>"
        Me.RBC10.UseVisualStyleBackColor = True
        '
        'RBC09
        '
        Me.RBC09.AutoSize = True
        Me.RBC09.Location = New System.Drawing.Point(33, 211)
        Me.RBC09.Name = "RBC09"
        Me.RBC09.Size = New System.Drawing.Size(78, 16)
        Me.RBC09.TabIndex = 8
        Me.RBC09.TabStop = True
        Me.RBC09.Tag = "9"
        Me.RBC09.Text = "<保存なし>"
        Me.RBC09.UseVisualStyleBackColor = True
        '
        'RBC08
        '
        Me.RBC08.AutoSize = True
        Me.RBC08.Location = New System.Drawing.Point(33, 187)
        Me.RBC08.Name = "RBC08"
        Me.RBC08.Size = New System.Drawing.Size(78, 16)
        Me.RBC08.TabIndex = 7
        Me.RBC08.TabStop = True
        Me.RBC08.Tag = "8"
        Me.RBC08.Text = "<保存なし>"
        Me.RBC08.UseVisualStyleBackColor = True
        '
        'RBC07
        '
        Me.RBC07.AutoSize = True
        Me.RBC07.Location = New System.Drawing.Point(33, 163)
        Me.RBC07.Name = "RBC07"
        Me.RBC07.Size = New System.Drawing.Size(78, 16)
        Me.RBC07.TabIndex = 6
        Me.RBC07.TabStop = True
        Me.RBC07.Tag = "7"
        Me.RBC07.Text = "<保存なし>"
        Me.RBC07.UseVisualStyleBackColor = True
        '
        'RBC06
        '
        Me.RBC06.AutoSize = True
        Me.RBC06.Location = New System.Drawing.Point(33, 139)
        Me.RBC06.Name = "RBC06"
        Me.RBC06.Size = New System.Drawing.Size(78, 16)
        Me.RBC06.TabIndex = 5
        Me.RBC06.TabStop = True
        Me.RBC06.Tag = "6"
        Me.RBC06.Text = "<保存なし>"
        Me.RBC06.UseVisualStyleBackColor = True
        '
        'RBC05
        '
        Me.RBC05.AutoSize = True
        Me.RBC05.Location = New System.Drawing.Point(33, 115)
        Me.RBC05.Name = "RBC05"
        Me.RBC05.Size = New System.Drawing.Size(78, 16)
        Me.RBC05.TabIndex = 4
        Me.RBC05.TabStop = True
        Me.RBC05.Tag = "5"
        Me.RBC05.Text = "<保存なし>"
        Me.RBC05.UseVisualStyleBackColor = True
        '
        'RBC04
        '
        Me.RBC04.AutoSize = True
        Me.RBC04.Location = New System.Drawing.Point(33, 91)
        Me.RBC04.Name = "RBC04"
        Me.RBC04.Size = New System.Drawing.Size(78, 16)
        Me.RBC04.TabIndex = 3
        Me.RBC04.TabStop = True
        Me.RBC04.Tag = "4"
        Me.RBC04.Text = "<保存なし>"
        Me.RBC04.UseVisualStyleBackColor = True
        '
        'RBC03
        '
        Me.RBC03.AutoSize = True
        Me.RBC03.Location = New System.Drawing.Point(33, 67)
        Me.RBC03.Name = "RBC03"
        Me.RBC03.Size = New System.Drawing.Size(78, 16)
        Me.RBC03.TabIndex = 2
        Me.RBC03.TabStop = True
        Me.RBC03.Tag = "3"
        Me.RBC03.Text = "<保存なし>"
        Me.RBC03.UseVisualStyleBackColor = True
        '
        'RBC02
        '
        Me.RBC02.AutoSize = True
        Me.RBC02.Location = New System.Drawing.Point(33, 43)
        Me.RBC02.Name = "RBC02"
        Me.RBC02.Size = New System.Drawing.Size(78, 16)
        Me.RBC02.TabIndex = 1
        Me.RBC02.TabStop = True
        Me.RBC02.Tag = "2"
        Me.RBC02.Text = "<保存なし>"
        Me.RBC02.UseVisualStyleBackColor = True
        '
        'RBC01
        '
        Me.RBC01.AutoSize = True
        Me.RBC01.Location = New System.Drawing.Point(33, 19)
        Me.RBC01.Name = "RBC01"
        Me.RBC01.Size = New System.Drawing.Size(78, 16)
        Me.RBC01.TabIndex = 0
        Me.RBC01.TabStop = True
        Me.RBC01.Tag = "1"
        Me.RBC01.Text = "<保存なし>"
        Me.RBC01.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(4, 439)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 25)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Load"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 472)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(672, 22)
        Me.StatusStrip1.TabIndex = 21
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = False
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(400, 17)
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RichTextBox9
        '
        Me.RichTextBox9.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox9.Location = New System.Drawing.Point(6, 18)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(633, 38)
        Me.RichTextBox9.TabIndex = 34
        Me.RichTextBox9.Text = ""
        '
        'Cover
        '
        Me.Cover.Location = New System.Drawing.Point(584, 9)
        Me.Cover.Name = "Cover"
        Me.Cover.Size = New System.Drawing.Size(80, 21)
        Me.Cover.TabIndex = 22
        Me.Cover.Text = "cover"
        Me.Cover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SettingWin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 494)
        Me.Controls.Add(Me.Cover)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SettingWin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "AI動作設定"
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox702.ResumeLayout(False)
        Me.GroupBox702.PerformLayout()
        CType(Me.NumericUpDown702, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox799.ResumeLayout(False)
        Me.GroupBox701.ResumeLayout(False)
        Me.GroupBox701.PerformLayout()
        CType(Me.NumericUpDown701, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox104.ResumeLayout(False)
        Me.GroupBox104.PerformLayout()
        Me.GroupBox101.ResumeLayout(False)
        Me.GroupBox101.PerformLayout()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox199.ResumeLayout(False)
        Me.GroupBox103.ResumeLayout(False)
        Me.GroupBox103.PerformLayout()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox102.ResumeLayout(False)
        Me.GroupBox102.PerformLayout()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox202.ResumeLayout(False)
        Me.GroupBox202.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox306.ResumeLayout(False)
        Me.GroupBox306.PerformLayout()
        Me.GroupBox305.ResumeLayout(False)
        Me.GroupBox305.PerformLayout()
        Me.GroupBox399.ResumeLayout(False)
        Me.GroupBox303.ResumeLayout(False)
        Me.GroupBox303.PerformLayout()
        CType(Me.NumericUpDown304, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown303, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox304.ResumeLayout(False)
        Me.GroupBox304.PerformLayout()
        CType(Me.NumericUpDown305, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox301.ResumeLayout(False)
        Me.GroupBox301.PerformLayout()
        CType(Me.NumericUpDown302, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown301, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox205.ResumeLayout(False)
        Me.GroupBox205.PerformLayout()
        CType(Me.NumericUpDown251, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox204.ResumeLayout(False)
        Me.GroupBox204.PerformLayout()
        CType(Me.NumericUpDown242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown241, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox299.ResumeLayout(False)
        Me.GroupBox203.ResumeLayout(False)
        Me.GroupBox203.PerformLayout()
        CType(Me.NumericUpDown202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown201, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox201.ResumeLayout(False)
        Me.GroupBox201.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox903.ResumeLayout(False)
        Me.GroupBox903.PerformLayout()
        CType(Me.NumericUpDown920, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox999.ResumeLayout(False)
        Me.GroupBox902.ResumeLayout(False)
        Me.GroupBox902.PerformLayout()
        CType(Me.NumericUpDown911, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown910, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox901.ResumeLayout(False)
        Me.GroupBox901.PerformLayout()
        CType(Me.NumericUpDown902, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown903, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown901, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox499.ResumeLayout(False)
        Me.GroupBox401.ResumeLayout(False)
        Me.GroupBox401.PerformLayout()
        CType(Me.NumericUpDown401, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown402, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox599.ResumeLayout(False)
        Me.GroupBox521.ResumeLayout(False)
        Me.GroupBox521.PerformLayout()
        CType(Me.NumericUpDown521, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown523, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown522, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox511.ResumeLayout(False)
        Me.GroupBox511.PerformLayout()
        CType(Me.NumericUpDown511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown513, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown512, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox501.ResumeLayout(False)
        Me.GroupBox501.PerformLayout()
        CType(Me.NumericUpDown501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown503, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown502, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBoxA70.ResumeLayout(False)
        Me.GroupBoxA70.PerformLayout()
        CType(Me.NumericUpDownA71, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxA60.ResumeLayout(False)
        Me.GroupBoxA60.PerformLayout()
        CType(Me.NumericUpDownA61, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxA50.ResumeLayout(False)
        Me.GroupBoxA50.PerformLayout()
        CType(Me.NumericUpDownA51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxA40.ResumeLayout(False)
        Me.GroupBoxA40.PerformLayout()
        CType(Me.NumericUpDownA41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxA99.ResumeLayout(False)
        Me.GroupBoxA91.ResumeLayout(False)
        Me.GroupBoxA91.PerformLayout()
        Me.GroupBoxA90.ResumeLayout(False)
        Me.GroupBoxA30.ResumeLayout(False)
        Me.GroupBoxA30.PerformLayout()
        CType(Me.NumericUpDownA31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxA20.ResumeLayout(False)
        Me.GroupBoxA20.PerformLayout()
        CType(Me.NumericUpDownA21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxA10.ResumeLayout(False)
        Me.GroupBoxA10.PerformLayout()
        CType(Me.NumericUpDownA11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxA00.ResumeLayout(False)
        Me.GroupBoxA00.PerformLayout()
        CType(Me.NumericUpDownA01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox899.ResumeLayout(False)
        Me.GroupBox802.ResumeLayout(False)
        Me.GroupBox802.PerformLayout()
        Me.GroupBox801.ResumeLayout(False)
        Me.GroupBox801.PerformLayout()
        CType(Me.NumericUpDown801, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBoxB01.ResumeLayout(False)
        Me.GroupBoxB01.PerformLayout()
        Me.GroupBoxB99.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GBC02.ResumeLayout(False)
        Me.GBC02.PerformLayout()
        CType(Me.NUMC01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxC99.ResumeLayout(False)
        Me.GBC01.ResumeLayout(False)
        Me.GBC01.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
