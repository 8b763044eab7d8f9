<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ComEdit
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dg1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Layout1 = New System.Windows.Forms.TableLayoutPanel()
        Me.L01 = New System.Windows.Forms.Label()
        Me.L02 = New System.Windows.Forms.Label()
        Me.L03 = New System.Windows.Forms.Label()
        Me.L04 = New System.Windows.Forms.Label()
        Me.L05 = New System.Windows.Forms.Label()
        Me.L06 = New System.Windows.Forms.Label()
        Me.L07 = New System.Windows.Forms.Label()
        Me.L08 = New System.Windows.Forms.Label()
        Me.L09 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Layout2 = New System.Windows.Forms.TableLayoutPanel()
        Me.L11 = New System.Windows.Forms.Label()
        Me.L12 = New System.Windows.Forms.Label()
        Me.L13 = New System.Windows.Forms.Label()
        Me.L14 = New System.Windows.Forms.Label()
        Me.L15 = New System.Windows.Forms.Label()
        Me.L16 = New System.Windows.Forms.Label()
        Me.L17 = New System.Windows.Forms.Label()
        Me.L18 = New System.Windows.Forms.Label()
        Me.L19 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Layout3 = New System.Windows.Forms.TableLayoutPanel()
        Me.L21 = New System.Windows.Forms.Label()
        Me.L22 = New System.Windows.Forms.Label()
        Me.L23 = New System.Windows.Forms.Label()
        Me.L24 = New System.Windows.Forms.Label()
        Me.L25 = New System.Windows.Forms.Label()
        Me.L26 = New System.Windows.Forms.Label()
        Me.L27 = New System.Windows.Forms.Label()
        Me.L28 = New System.Windows.Forms.Label()
        Me.L29 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Layout4 = New System.Windows.Forms.TableLayoutPanel()
        Me.L31 = New System.Windows.Forms.Label()
        Me.L32 = New System.Windows.Forms.Label()
        Me.L33 = New System.Windows.Forms.Label()
        Me.L34 = New System.Windows.Forms.Label()
        Me.L35 = New System.Windows.Forms.Label()
        Me.L36 = New System.Windows.Forms.Label()
        Me.L37 = New System.Windows.Forms.Label()
        Me.L38 = New System.Windows.Forms.Label()
        Me.L39 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.L91 = New System.Windows.Forms.Label()
        Me.L92 = New System.Windows.Forms.Label()
        Me.L93 = New System.Windows.Forms.Label()
        Me.L94 = New System.Windows.Forms.Label()
        Me.L95 = New System.Windows.Forms.Label()
        Me.L96 = New System.Windows.Forms.Label()
        Me.L97 = New System.Windows.Forms.Label()
        Me.L98 = New System.Windows.Forms.Label()
        Me.L99 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Layout1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Layout2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Layout3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Layout4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dg1
        '
        Me.dg1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg1.Location = New System.Drawing.Point(-28, 406)
        Me.dg1.MultiSelect = False
        Me.dg1.Name = "dg1"
        Me.dg1.RowTemplate.Height = 21
        Me.dg1.Size = New System.Drawing.Size(419, 0)
        Me.dg1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(343, 322)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(10, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(510, 178)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Layout1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(502, 152)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "標準状態"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Layout1
        '
        Me.Layout1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Layout1.ColumnCount = 3
        Me.Layout1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout1.Controls.Add(Me.L01, 0, 2)
        Me.Layout1.Controls.Add(Me.L02, 0, 2)
        Me.Layout1.Controls.Add(Me.L03, 0, 2)
        Me.Layout1.Controls.Add(Me.L04, 0, 1)
        Me.Layout1.Controls.Add(Me.L05, 1, 1)
        Me.Layout1.Controls.Add(Me.L06, 2, 1)
        Me.Layout1.Controls.Add(Me.L07, 0, 0)
        Me.Layout1.Controls.Add(Me.L08, 1, 0)
        Me.Layout1.Controls.Add(Me.L09, 2, 0)
        Me.Layout1.Location = New System.Drawing.Point(24, 20)
        Me.Layout1.Name = "Layout1"
        Me.Layout1.RowCount = 3
        Me.Layout1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout1.Size = New System.Drawing.Size(455, 113)
        Me.Layout1.TabIndex = 0
        '
        'L01
        '
        Me.L01.AllowDrop = True
        Me.L01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L01.Location = New System.Drawing.Point(3, 74)
        Me.L01.Name = "L01"
        Me.L01.Size = New System.Drawing.Size(145, 39)
        Me.L01.TabIndex = 8
        Me.L01.Text = "Label9"
        Me.L01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L02
        '
        Me.L02.AllowDrop = True
        Me.L02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L02.Location = New System.Drawing.Point(154, 74)
        Me.L02.Name = "L02"
        Me.L02.Size = New System.Drawing.Size(145, 39)
        Me.L02.TabIndex = 7
        Me.L02.Text = "Label8"
        Me.L02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L03
        '
        Me.L03.AllowDrop = True
        Me.L03.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L03.Location = New System.Drawing.Point(305, 74)
        Me.L03.Name = "L03"
        Me.L03.Size = New System.Drawing.Size(147, 39)
        Me.L03.TabIndex = 6
        Me.L03.Text = "Label7"
        Me.L03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L04
        '
        Me.L04.AllowDrop = True
        Me.L04.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L04.Location = New System.Drawing.Point(3, 37)
        Me.L04.Name = "L04"
        Me.L04.Size = New System.Drawing.Size(145, 37)
        Me.L04.TabIndex = 3
        Me.L04.Text = "Label4"
        Me.L04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L05
        '
        Me.L05.AllowDrop = True
        Me.L05.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L05.Location = New System.Drawing.Point(154, 37)
        Me.L05.Name = "L05"
        Me.L05.Size = New System.Drawing.Size(145, 37)
        Me.L05.TabIndex = 4
        Me.L05.Text = "Label5"
        Me.L05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L06
        '
        Me.L06.AllowDrop = True
        Me.L06.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L06.Location = New System.Drawing.Point(305, 37)
        Me.L06.Name = "L06"
        Me.L06.Size = New System.Drawing.Size(147, 37)
        Me.L06.TabIndex = 5
        Me.L06.Text = "Label6"
        Me.L06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L07
        '
        Me.L07.AllowDrop = True
        Me.L07.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L07.Location = New System.Drawing.Point(3, 0)
        Me.L07.Name = "L07"
        Me.L07.Size = New System.Drawing.Size(145, 37)
        Me.L07.TabIndex = 0
        Me.L07.Text = "Label1"
        Me.L07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L08
        '
        Me.L08.AllowDrop = True
        Me.L08.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L08.Location = New System.Drawing.Point(154, 0)
        Me.L08.Name = "L08"
        Me.L08.Size = New System.Drawing.Size(145, 37)
        Me.L08.TabIndex = 1
        Me.L08.Text = "Label2"
        Me.L08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L09
        '
        Me.L09.AllowDrop = True
        Me.L09.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L09.Location = New System.Drawing.Point(305, 0)
        Me.L09.Name = "L09"
        Me.L09.Size = New System.Drawing.Size(147, 37)
        Me.L09.TabIndex = 2
        Me.L09.Text = "Label3"
        Me.L09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Layout2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(502, 152)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "追従状態"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Layout2
        '
        Me.Layout2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Layout2.ColumnCount = 3
        Me.Layout2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout2.Controls.Add(Me.L11, 0, 2)
        Me.Layout2.Controls.Add(Me.L12, 0, 2)
        Me.Layout2.Controls.Add(Me.L13, 0, 2)
        Me.Layout2.Controls.Add(Me.L14, 0, 1)
        Me.Layout2.Controls.Add(Me.L15, 1, 1)
        Me.Layout2.Controls.Add(Me.L16, 2, 1)
        Me.Layout2.Controls.Add(Me.L17, 0, 0)
        Me.Layout2.Controls.Add(Me.L18, 1, 0)
        Me.Layout2.Controls.Add(Me.L19, 2, 0)
        Me.Layout2.Location = New System.Drawing.Point(24, 20)
        Me.Layout2.Name = "Layout2"
        Me.Layout2.RowCount = 3
        Me.Layout2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout2.Size = New System.Drawing.Size(455, 113)
        Me.Layout2.TabIndex = 1
        '
        'L11
        '
        Me.L11.AllowDrop = True
        Me.L11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L11.Location = New System.Drawing.Point(3, 74)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(145, 39)
        Me.L11.TabIndex = 8
        Me.L11.Text = "Label9"
        Me.L11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L12
        '
        Me.L12.AllowDrop = True
        Me.L12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L12.Location = New System.Drawing.Point(154, 74)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(145, 39)
        Me.L12.TabIndex = 7
        Me.L12.Text = "Label8"
        Me.L12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L13
        '
        Me.L13.AllowDrop = True
        Me.L13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L13.Location = New System.Drawing.Point(305, 74)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(147, 39)
        Me.L13.TabIndex = 6
        Me.L13.Text = "Label7"
        Me.L13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L14
        '
        Me.L14.AllowDrop = True
        Me.L14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L14.Location = New System.Drawing.Point(3, 37)
        Me.L14.Name = "L14"
        Me.L14.Size = New System.Drawing.Size(145, 37)
        Me.L14.TabIndex = 3
        Me.L14.Text = "Label4"
        Me.L14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L15
        '
        Me.L15.AllowDrop = True
        Me.L15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L15.Location = New System.Drawing.Point(154, 37)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(145, 37)
        Me.L15.TabIndex = 4
        Me.L15.Text = "Label5"
        Me.L15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L16
        '
        Me.L16.AllowDrop = True
        Me.L16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L16.Location = New System.Drawing.Point(305, 37)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(147, 37)
        Me.L16.TabIndex = 5
        Me.L16.Text = "Label6"
        Me.L16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L17
        '
        Me.L17.AllowDrop = True
        Me.L17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L17.Location = New System.Drawing.Point(3, 0)
        Me.L17.Name = "L17"
        Me.L17.Size = New System.Drawing.Size(145, 37)
        Me.L17.TabIndex = 0
        Me.L17.Text = "Label1"
        Me.L17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L18
        '
        Me.L18.AllowDrop = True
        Me.L18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L18.Location = New System.Drawing.Point(154, 0)
        Me.L18.Name = "L18"
        Me.L18.Size = New System.Drawing.Size(145, 37)
        Me.L18.TabIndex = 1
        Me.L18.Text = "Label2"
        Me.L18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L19
        '
        Me.L19.AllowDrop = True
        Me.L19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L19.Location = New System.Drawing.Point(305, 0)
        Me.L19.Name = "L19"
        Me.L19.Size = New System.Drawing.Size(147, 37)
        Me.L19.TabIndex = 2
        Me.L19.Text = "Label3"
        Me.L19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Layout3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(502, 152)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "命令待ち状態"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Layout3
        '
        Me.Layout3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Layout3.ColumnCount = 3
        Me.Layout3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout3.Controls.Add(Me.L21, 0, 2)
        Me.Layout3.Controls.Add(Me.L22, 0, 2)
        Me.Layout3.Controls.Add(Me.L23, 0, 2)
        Me.Layout3.Controls.Add(Me.L24, 0, 1)
        Me.Layout3.Controls.Add(Me.L25, 1, 1)
        Me.Layout3.Controls.Add(Me.L26, 2, 1)
        Me.Layout3.Controls.Add(Me.L27, 0, 0)
        Me.Layout3.Controls.Add(Me.L28, 1, 0)
        Me.Layout3.Controls.Add(Me.L29, 2, 0)
        Me.Layout3.Location = New System.Drawing.Point(24, 20)
        Me.Layout3.Name = "Layout3"
        Me.Layout3.RowCount = 3
        Me.Layout3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout3.Size = New System.Drawing.Size(455, 113)
        Me.Layout3.TabIndex = 2
        '
        'L21
        '
        Me.L21.AllowDrop = True
        Me.L21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L21.Location = New System.Drawing.Point(3, 74)
        Me.L21.Name = "L21"
        Me.L21.Size = New System.Drawing.Size(145, 39)
        Me.L21.TabIndex = 8
        Me.L21.Text = "Label9"
        Me.L21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L22
        '
        Me.L22.AllowDrop = True
        Me.L22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L22.Location = New System.Drawing.Point(154, 74)
        Me.L22.Name = "L22"
        Me.L22.Size = New System.Drawing.Size(145, 39)
        Me.L22.TabIndex = 7
        Me.L22.Text = "Label8"
        Me.L22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L23
        '
        Me.L23.AllowDrop = True
        Me.L23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L23.Location = New System.Drawing.Point(305, 74)
        Me.L23.Name = "L23"
        Me.L23.Size = New System.Drawing.Size(147, 39)
        Me.L23.TabIndex = 6
        Me.L23.Text = "Label7"
        Me.L23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L24
        '
        Me.L24.AllowDrop = True
        Me.L24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L24.Location = New System.Drawing.Point(3, 37)
        Me.L24.Name = "L24"
        Me.L24.Size = New System.Drawing.Size(145, 37)
        Me.L24.TabIndex = 3
        Me.L24.Text = "Label13"
        Me.L24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L25
        '
        Me.L25.AllowDrop = True
        Me.L25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L25.Location = New System.Drawing.Point(154, 37)
        Me.L25.Name = "L25"
        Me.L25.Size = New System.Drawing.Size(145, 37)
        Me.L25.TabIndex = 4
        Me.L25.Text = "Label14"
        Me.L25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L26
        '
        Me.L26.AllowDrop = True
        Me.L26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L26.Location = New System.Drawing.Point(305, 37)
        Me.L26.Name = "L26"
        Me.L26.Size = New System.Drawing.Size(147, 37)
        Me.L26.TabIndex = 5
        Me.L26.Text = "Label15"
        Me.L26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L27
        '
        Me.L27.AllowDrop = True
        Me.L27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L27.Location = New System.Drawing.Point(3, 0)
        Me.L27.Name = "L27"
        Me.L27.Size = New System.Drawing.Size(145, 37)
        Me.L27.TabIndex = 0
        Me.L27.Text = "Label1"
        Me.L27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L28
        '
        Me.L28.AllowDrop = True
        Me.L28.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L28.Location = New System.Drawing.Point(154, 0)
        Me.L28.Name = "L28"
        Me.L28.Size = New System.Drawing.Size(145, 37)
        Me.L28.TabIndex = 1
        Me.L28.Text = "Label2"
        Me.L28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L29
        '
        Me.L29.AllowDrop = True
        Me.L29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L29.Location = New System.Drawing.Point(305, 0)
        Me.L29.Name = "L29"
        Me.L29.Size = New System.Drawing.Size(147, 37)
        Me.L29.TabIndex = 2
        Me.L29.Text = "Label3"
        Me.L29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Layout4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(502, 152)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "追加学習状態"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Layout4
        '
        Me.Layout4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Layout4.ColumnCount = 3
        Me.Layout4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout4.Controls.Add(Me.L31, 0, 2)
        Me.Layout4.Controls.Add(Me.L32, 0, 2)
        Me.Layout4.Controls.Add(Me.L33, 0, 2)
        Me.Layout4.Controls.Add(Me.L34, 0, 1)
        Me.Layout4.Controls.Add(Me.L35, 1, 1)
        Me.Layout4.Controls.Add(Me.L36, 2, 1)
        Me.Layout4.Controls.Add(Me.L37, 0, 0)
        Me.Layout4.Controls.Add(Me.L38, 1, 0)
        Me.Layout4.Controls.Add(Me.L39, 2, 0)
        Me.Layout4.Location = New System.Drawing.Point(24, 20)
        Me.Layout4.Name = "Layout4"
        Me.Layout4.RowCount = 3
        Me.Layout4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.Layout4.Size = New System.Drawing.Size(455, 113)
        Me.Layout4.TabIndex = 2
        '
        'L31
        '
        Me.L31.AllowDrop = True
        Me.L31.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L31.Location = New System.Drawing.Point(3, 74)
        Me.L31.Name = "L31"
        Me.L31.Size = New System.Drawing.Size(145, 39)
        Me.L31.TabIndex = 8
        Me.L31.Text = "Label9"
        Me.L31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L32
        '
        Me.L32.AllowDrop = True
        Me.L32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L32.Location = New System.Drawing.Point(154, 74)
        Me.L32.Name = "L32"
        Me.L32.Size = New System.Drawing.Size(145, 39)
        Me.L32.TabIndex = 7
        Me.L32.Text = "Label8"
        Me.L32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L33
        '
        Me.L33.AllowDrop = True
        Me.L33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L33.Location = New System.Drawing.Point(305, 74)
        Me.L33.Name = "L33"
        Me.L33.Size = New System.Drawing.Size(147, 39)
        Me.L33.TabIndex = 6
        Me.L33.Text = "Label7"
        Me.L33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L34
        '
        Me.L34.AllowDrop = True
        Me.L34.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L34.Location = New System.Drawing.Point(3, 37)
        Me.L34.Name = "L34"
        Me.L34.Size = New System.Drawing.Size(145, 37)
        Me.L34.TabIndex = 3
        Me.L34.Text = "Label22"
        Me.L34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L35
        '
        Me.L35.AllowDrop = True
        Me.L35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L35.Location = New System.Drawing.Point(154, 37)
        Me.L35.Name = "L35"
        Me.L35.Size = New System.Drawing.Size(145, 37)
        Me.L35.TabIndex = 4
        Me.L35.Text = "Label23"
        Me.L35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L36
        '
        Me.L36.AllowDrop = True
        Me.L36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L36.Location = New System.Drawing.Point(305, 37)
        Me.L36.Name = "L36"
        Me.L36.Size = New System.Drawing.Size(147, 37)
        Me.L36.TabIndex = 5
        Me.L36.Text = "Label24"
        Me.L36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L37
        '
        Me.L37.AllowDrop = True
        Me.L37.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L37.Location = New System.Drawing.Point(3, 0)
        Me.L37.Name = "L37"
        Me.L37.Size = New System.Drawing.Size(145, 37)
        Me.L37.TabIndex = 0
        Me.L37.Text = "Label1"
        Me.L37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L38
        '
        Me.L38.AllowDrop = True
        Me.L38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L38.Location = New System.Drawing.Point(154, 0)
        Me.L38.Name = "L38"
        Me.L38.Size = New System.Drawing.Size(145, 37)
        Me.L38.TabIndex = 1
        Me.L38.Text = "Label2"
        Me.L38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L39
        '
        Me.L39.AllowDrop = True
        Me.L39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L39.Location = New System.Drawing.Point(305, 0)
        Me.L39.Name = "L39"
        Me.L39.Size = New System.Drawing.Size(147, 37)
        Me.L39.TabIndex = 2
        Me.L39.Text = "Label3"
        Me.L39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(502, 152)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Watch用"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Controls.Add(Me.L91, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.L92, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.L93, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.L94, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.L95, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.L96, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.L97, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.L98, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.L99, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(24, 20)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(455, 113)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'L91
        '
        Me.L91.AllowDrop = True
        Me.L91.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L91.Location = New System.Drawing.Point(3, 74)
        Me.L91.Name = "L91"
        Me.L91.Size = New System.Drawing.Size(145, 39)
        Me.L91.TabIndex = 8
        Me.L91.Text = "Label9"
        Me.L91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L92
        '
        Me.L92.AllowDrop = True
        Me.L92.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L92.Location = New System.Drawing.Point(154, 74)
        Me.L92.Name = "L92"
        Me.L92.Size = New System.Drawing.Size(145, 39)
        Me.L92.TabIndex = 7
        Me.L92.Text = "Label8"
        Me.L92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L93
        '
        Me.L93.AllowDrop = True
        Me.L93.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L93.Location = New System.Drawing.Point(305, 74)
        Me.L93.Name = "L93"
        Me.L93.Size = New System.Drawing.Size(147, 39)
        Me.L93.TabIndex = 6
        Me.L93.Text = "Label7"
        Me.L93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L94
        '
        Me.L94.AllowDrop = True
        Me.L94.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L94.Location = New System.Drawing.Point(3, 37)
        Me.L94.Name = "L94"
        Me.L94.Size = New System.Drawing.Size(145, 37)
        Me.L94.TabIndex = 3
        Me.L94.Text = "Label4"
        Me.L94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L95
        '
        Me.L95.AllowDrop = True
        Me.L95.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L95.Location = New System.Drawing.Point(154, 37)
        Me.L95.Name = "L95"
        Me.L95.Size = New System.Drawing.Size(145, 37)
        Me.L95.TabIndex = 4
        Me.L95.Text = "Label5"
        Me.L95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L96
        '
        Me.L96.AllowDrop = True
        Me.L96.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L96.Location = New System.Drawing.Point(305, 37)
        Me.L96.Name = "L96"
        Me.L96.Size = New System.Drawing.Size(147, 37)
        Me.L96.TabIndex = 5
        Me.L96.Text = "Label6"
        Me.L96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L97
        '
        Me.L97.AllowDrop = True
        Me.L97.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L97.Location = New System.Drawing.Point(3, 0)
        Me.L97.Name = "L97"
        Me.L97.Size = New System.Drawing.Size(145, 37)
        Me.L97.TabIndex = 0
        Me.L97.Text = "Label1"
        Me.L97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L98
        '
        Me.L98.AllowDrop = True
        Me.L98.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L98.Location = New System.Drawing.Point(154, 0)
        Me.L98.Name = "L98"
        Me.L98.Size = New System.Drawing.Size(145, 37)
        Me.L98.TabIndex = 1
        Me.L98.Text = "Label2"
        Me.L98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L99
        '
        Me.L99.AllowDrop = True
        Me.L99.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L99.Location = New System.Drawing.Point(305, 0)
        Me.L99.Name = "L99"
        Me.L99.Size = New System.Drawing.Size(147, 37)
        Me.L99.TabIndex = 2
        Me.L99.Text = "Label3"
        Me.L99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Items.AddRange(New Object() {"Data1", "Data2"})
        Me.ListBox1.Location = New System.Drawing.Point(143, 209)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(176, 88)
        Me.ListBox1.TabIndex = 4
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 12
        Me.ListBox2.Items.AddRange(New Object() {"敵ごとの学習", "すべて共通の学習", "行動実行", "メニュー切り替え"})
        Me.ListBox2.Location = New System.Drawing.Point(12, 209)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(125, 88)
        Me.ListBox2.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 191)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "カテゴリ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(144, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "利用できるメニュー"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(436, 323)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 22)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "閉じる"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 315)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(242, 12)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "・利用できるメニューから、上の枠にD&Dしてください。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 333)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(307, 12)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "設定変更した場合、AI＆AlviVel両方の再起動が必要。"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(343, 293)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "初期値"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(537, 360)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dg1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "ComEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "A+S＋R メニュー編集"
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Layout1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Layout2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Layout3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Layout4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dg1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Layout1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents L07 As System.Windows.Forms.Label
    Friend WithEvents L04 As System.Windows.Forms.Label
    Friend WithEvents L05 As System.Windows.Forms.Label
    Friend WithEvents L06 As System.Windows.Forms.Label
    Friend WithEvents L08 As System.Windows.Forms.Label
    Friend WithEvents L09 As System.Windows.Forms.Label
    Friend WithEvents L01 As System.Windows.Forms.Label
    Friend WithEvents L02 As System.Windows.Forms.Label
    Friend WithEvents L03 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Layout2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents L11 As System.Windows.Forms.Label
    Friend WithEvents L12 As System.Windows.Forms.Label
    Friend WithEvents L13 As System.Windows.Forms.Label
    Friend WithEvents L14 As System.Windows.Forms.Label
    Friend WithEvents L15 As System.Windows.Forms.Label
    Friend WithEvents L16 As System.Windows.Forms.Label
    Friend WithEvents L17 As System.Windows.Forms.Label
    Friend WithEvents L18 As System.Windows.Forms.Label
    Friend WithEvents L19 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Layout3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents L21 As System.Windows.Forms.Label
    Friend WithEvents L22 As System.Windows.Forms.Label
    Friend WithEvents L23 As System.Windows.Forms.Label
    Friend WithEvents L24 As System.Windows.Forms.Label
    Friend WithEvents L25 As System.Windows.Forms.Label
    Friend WithEvents L26 As System.Windows.Forms.Label
    Friend WithEvents L27 As System.Windows.Forms.Label
    Friend WithEvents L28 As System.Windows.Forms.Label
    Friend WithEvents L29 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Layout4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents L31 As System.Windows.Forms.Label
    Friend WithEvents L32 As System.Windows.Forms.Label
    Friend WithEvents L33 As System.Windows.Forms.Label
    Friend WithEvents L34 As System.Windows.Forms.Label
    Friend WithEvents L35 As System.Windows.Forms.Label
    Friend WithEvents L36 As System.Windows.Forms.Label
    Friend WithEvents L37 As System.Windows.Forms.Label
    Friend WithEvents L38 As System.Windows.Forms.Label
    Friend WithEvents L39 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents L91 As System.Windows.Forms.Label
    Friend WithEvents L92 As System.Windows.Forms.Label
    Friend WithEvents L93 As System.Windows.Forms.Label
    Friend WithEvents L94 As System.Windows.Forms.Label
    Friend WithEvents L95 As System.Windows.Forms.Label
    Friend WithEvents L96 As System.Windows.Forms.Label
    Friend WithEvents L97 As System.Windows.Forms.Label
    Friend WithEvents L98 As System.Windows.Forms.Label
    Friend WithEvents L99 As System.Windows.Forms.Label
End Class
