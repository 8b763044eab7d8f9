' Builds lookup tables that pair each numeric skill or mode code (row 0) with its display label
' (row 1), fills the skill lists from them, and then loads the selected type's settings into the
' editor. LoadIni reads the shared ai_option.ini and then the per-type ai_option_N.ini into opt,
' and pushes each value into a control. Stored codes are turned back into list positions by
' searching the sk_ tables, so those tables must be filled before LoadIni runs. The Cover label
' hides the tabs until a load succeeds. Changing the type in ComboBox1 covers them again, and
' Button2 repeats the load.
Imports System.IO.Directory
Imports System.IO.File

Partial Public Class SettingWin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form opens, and the order of its steps matters: the sk_ tables and combo items
    ''' must exist before any SelectedIndex is set, and before LoadIni searches the tables near the
    ''' end.
    ''' </summary>
    Private Sub SettingWin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 墨塗り(非ロード状態)
        Cover.Width = 672
        Cover.Height = 386
        Cover.Location = New Point(0, 47)
        Cover.Text = "設定するホム種類を選び、[Load]を押してください。"
        ' The tabs stay hidden until LoadIni returns True, so no control shows values that were
        ' never read.
        TabControl1.Visible = False
        '------------------------
        ' 環境設定
        '------------------------

        'オプションの読み込み
        opt = New cOpt

        ' The debug text box is shown only when DebugMode is True.
        TextBox1.Visible = DebugMode

        ' スキル：ATTACK_SKILL_TYPE
        sk_atk(0, 0) = "0" : sk_atk(1, 0) = "（なし）"
        ' Column i of each table is also item i in the combo boxes it fills, so inserting a row
        ' here shifts every later index. The fixed loop bounds below and in LoadIni (0 To 15 here)
        ' must then change with it. Column 0 is always the "(none)" entry with code "0".
        sk_atk(0, 1) = "8009" : sk_atk(1, 1) = "ムーンライト"
        sk_atk(0, 2) = "8013" : sk_atk(1, 2) = "カプリス"
        sk_atk(0, 3) = "8031" : sk_atk(1, 3) = "シュタールホーン"
        sk_atk(0, 4) = "8034" : sk_atk(1, 4) = "ハイリエージュスタンジェ"
        sk_atk(0, 5) = "8024" : sk_atk(1, 5) = "イレイサーカッター"
        sk_atk(0, 6) = "8028" : sk_atk(1, 6) = "ソニッククロー"
        sk_atk(0, 7) = "8036" : sk_atk(1, 7) = "ティンダーブレイカー"
        sk_atk(0, 8) = "8019" : sk_atk(1, 8) = "ニードルオブパラライズ"
        sk_atk(0, 9) = "8018" : sk_atk(1, 9) = "サモンレギオン"
        sk_atk(0, 10) = "8026" : sk_atk(1, 10) = "サイレントブリーズ"
        sk_atk(0, 11) = "8029" : sk_atk(1, 11) = "シルバーベインラッシュ"
        sk_atk(0, 12) = "8030" : sk_atk(1, 12) = "ミッドナイトフレンジ"
        sk_atk(0, 13) = "8037" : sk_atk(1, 13) = "CBC"
        sk_atk(0, 14) = "8038" : sk_atk(1, 14) = "EQD"
        sk_atk(0, 15) = "8033" : sk_atk(1, 15) = "シュタインワンド"

        ' BeginUpdate pauses repainting while the lists are rebuilt, and Clear keeps a reopened
        ' form from doubling the items.
        ComboBox301.BeginUpdate()
        ComboBox302.BeginUpdate()
        ComboBox304.BeginUpdate()
        ComboBox301.Items.Clear()
        ComboBox302.Items.Clear()
        ComboBox304.Items.Clear()

        For i = 0 To 15
            ComboBox301.Items.Add(sk_atk(1, i))
            ComboBox302.Items.Add(sk_atk(1, i))
            ComboBox304.Items.Add(sk_atk(1, i))
            If i <= 9 Then
                ListBoxA91.Items.Add(sk_atk(1, i))
            End If
        Next

        ComboBox301.EndUpdate()
        ComboBox302.EndUpdate()
        ComboBox304.EndUpdate()

        ListBoxA91.Items.Clear()
        ' After this loop, ListBoxA91 holds exactly the first ten attack entries, columns 0
        ' through 9.
        For i = 0 To 9
            ListBoxA91.Items.Add(sk_atk(1, i))
        Next

        ' スキル：BREAK_SKILL_TYPE
        sk_brk(0, 0) = "0" : sk_brk(1, 0) = "（なし）"
        ' The break table reuses attack codes, but in its own order. ComboBox305's index therefore
        ' follows sk_brk columns, not sk_atk columns.
        sk_brk(0, 1) = "8013" : sk_brk(1, 1) = "カプリス"
        sk_brk(0, 2) = "8024" : sk_brk(1, 2) = "イレイサーカッター"
        sk_brk(0, 3) = "8031" : sk_brk(1, 3) = "シュタールホーン"
        sk_brk(0, 4) = "8024" : sk_brk(1, 4) = "イレイサーカッター"
        sk_brk(0, 5) = "8019" : sk_brk(1, 5) = "ニードルオブパラライズ"
        sk_brk(0, 6) = "8018" : sk_brk(1, 6) = "サモンレギオン"

        ComboBox305.BeginUpdate()
        ComboBox305.Items.Clear()

        ' Seven entries, columns 0 to 6. LoadIni searches the same range when it restores
        ' BREAK_SKILL_TYPE.
        For i = 0 To 6
            If i <= 6 Then
                ComboBox305.Items.Add(sk_brk(1, i))
            End If
        Next

        ComboBox305.EndUpdate()

        ' スキル：BOOST_SKILL_TYPE(3)/REPLACE_BOOST_SKILL(1,3)
        sk_bst(0, 0) = "0" : sk_bst(1, 0) = "（なし）"
        ' sk_bst, sk_rst and sk_ara are not bound to any list here. LoadIni searches them with
        ' bounds 13, 3 and 5 and uses the matching column as the SelectedIndex of
        ' ComboBox501/511/521, ComboBox401 and ComboBox303, so each table's column order has to
        ' match its combo's item order.
        sk_bst(0, 1) = "8002" : sk_bst(1, 1) = "緊急回避"
        sk_bst(0, 2) = "8004" : sk_bst(1, 2) = "メンタルチェンジ"
        sk_bst(0, 3) = "8006" : sk_bst(1, 3) = "ディフェンス"
        sk_bst(0, 4) = "8008" : sk_bst(1, 4) = "ブラッドラスト"
        sk_bst(0, 5) = "8010" : sk_bst(1, 5) = "フリットムーブ"
        sk_bst(0, 6) = "8011" : sk_bst(1, 6) = "オーバードスピード"
        sk_bst(0, 7) = "8032" : sk_bst(1, 7) = "ゴールデンフェルゼ"
        sk_bst(0, 8) = "8035" : sk_bst(1, 8) = "アングリフスモドス"
        sk_bst(0, 9) = "8039" : sk_bst(1, 9) = "マグマフロー"
        sk_bst(0, 10) = "8040" : sk_bst(1, 10) = "グラニティックアーマー"
        sk_bst(0, 11) = "8042" : sk_bst(1, 11) = "パイロクラスティック"
        sk_bst(0, 12) = "8023" : sk_bst(1, 12) = "オーバードブースト"
        sk_bst(0, 13) = "8021" : sk_bst(1, 13) = "ペインキラー"

        ' スキル：HEAL_SKILL_TYPE
        sk_rst(0, 0) = "0" : sk_rst(1, 0) = "（なし）"
        sk_rst(0, 1) = "8014" : sk_rst(1, 1) = "カオティックベネディクション"
        sk_rst(0, 2) = "8001" : sk_rst(1, 2) = "治癒の手"
        sk_rst(0, 3) = "8026" : sk_rst(1, 3) = "サイレントブリーズ"

        ' スキル：AREA_SKILL_TYPE
        sk_ara(0, 0) = "0" : sk_ara(1, 0) = "（なし）"
        sk_ara(0, 1) = "8034" : sk_ara(1, 1) = "ハイリエージュシュタンゲ"
        sk_ara(0, 2) = "8041" : sk_ara(1, 2) = "ラーヴァスライド"
        sk_ara(0, 3) = "8043" : sk_ara(1, 3) = "ボルカニックアッシュ"
        sk_ara(0, 4) = "8025" : sk_ara(1, 4) = "ゼノスラッシャー"
        sk_ara(0, 5) = "8020" : sk_ara(1, 5) = "ポイズンミスト"

        ' 動作設定
        sk_rep(0, 0) = "0" : sk_rep(1, 0) = "（なし）"
        ' Mode codes are not the same as column numbers. Column 12 holds code "14" and column 13
        ' holds "101", so LoadIni matches REPLACE_MODE values by code string, never by position.
        sk_rep(0, 1) = "1" : sk_rep(1, 1) = "対象を攻撃"
        sk_rep(0, 2) = "2" : sk_rep(1, 2) = "対象のID確認"
        sk_rep(0, 3) = "3" : sk_rep(1, 3) = "対象を特友に設定"
        sk_rep(0, 4) = "4" : sk_rep(1, 4) = "射撃・白兵戦切替"
        sk_rep(0, 5) = "5" : sk_rep(1, 5) = "詠唱反応設定"
        sk_rep(0, 6) = "6" : sk_rep(1, 6) = "植物探索"
        sk_rep(0, 7) = "7" : sk_rep(1, 7) = "打撃コンボ２段"
        sk_rep(0, 8) = "8" : sk_rep(1, 8) = "打撃コンボ３段"
        sk_rep(0, 9) = "9" : sk_rep(1, 9) = "捕縛コンボ2段"
        sk_rep(0, 10) = "10" : sk_rep(1, 10) = "捕縛コンボ3段"
        sk_rep(0, 11) = "11" : sk_rep(1, 11) = "ループコンボ"
        sk_rep(0, 12) = "14" : sk_rep(1, 12) = "能動/受動切替"
        sk_rep(0, 13) = "101" : sk_rep(1, 13) = "全員友達モード設定/解除"
        sk_rep(0, 14) = "102" : sk_rep(1, 14) = "対象を友達登録/解除"
        sk_rep(0, 15) = "15" : sk_rep(1, 15) = "対象へのスキル全力使用切替"
        sk_rep(0, 16) = "16" : sk_rep(1, 16) = "全力攻撃モード"
        'bia
        sk_rep(0, 17) = "8033" : sk_rep(1, 17) = "シュタインワンド"
        'sera
        sk_rep(0, 18) = "103" : sk_rep(1, 18) = "自動ペインキラー"

        sk_menu(0, 0) = "攻撃操作"
        ' Row 0 holds the menu title and row 1 a comma-separated list of sk_rep column numbers,
        ' not codes. For example, "0,17" points at column 17, whose code is 8033, and "0,12,1"
        ' lists "(none)", the column with code 14, and code 1.
        sk_menu(1, 0) = "0,12,1,15,7,8,9,10,11"
        sk_menu(0, 1) = "特殊行動"
        sk_menu(1, 1) = "0,16,6"
        sk_menu(0, 2) = "学習操作"
        sk_menu(1, 2) = "0,4,5"
        sk_menu(0, 3) = "操作支援"
        sk_menu(1, 3) = "0,2"
        sk_menu(0, 4) = "友達関連"
        sk_menu(1, 4) = "0,14,13,3"
        'eleonor
        sk_menu(0, 5) = "エレノアスキル"
        sk_menu(1, 5) = "0,7,8,9,10,11"
        'bia
        sk_menu(0, 6) = "バイエリスキル"
        sk_menu(1, 6) = "0,17"
        'sera
        sk_menu(0, 7) = "セラスキル"
        sk_menu(1, 7) = "0,18"


        ' ListBoxA92 gets the eight menu titles in column order, and the first one is selected.
        ListBoxA92.Items.Clear()
        For i = 0 To 7
            ListBoxA92.Items.Add(sk_menu(0, i))
        Next
        ListBoxA92.SelectedIndex = 0

        ' Every combo starts at index 0 so none is left at -1 when no load happens. Setting
        ' ComboBox1 here also raises ComboBox1_SelectedIndexChanged, which covers the tabs and
        ' disables Button3.
        ComboBox1.SelectedIndex = 0
        ComboBox301.SelectedIndex = 0
        ComboBox302.SelectedIndex = 0
        ComboBox304.SelectedIndex = 0
        ComboBox303.SelectedIndex = 0
        ComboBox501.SelectedIndex = 0
        ComboBox511.SelectedIndex = 0
        ComboBox521.SelectedIndex = 0
        ComboBox401.SelectedIndex = 0
        ComboBox305.SelectedIndex = 0
        ComboBox701.SelectedIndex = 0

        ' currenthom is mapped to a ComboBox1 position: 1..16 become 0..15, and 48..52 become
        ' 16..20. For example, 50 becomes 50 − 32 = 18, and LoadIni reverses this as 18 + 1 + 31 =
        ' 50.
        If 1 <= currenthom And currenthom <= 16 Then
            ' The index is set before LoadIni because the change handler covers the tabs. A
            ' successful load then uncovers them, while a failed one leaves them covered.
            ComboBox1.SelectedIndex = currenthom - 1
            If LoadIni() Then
                RBC01.Select()
                Button3.Enabled = True
                Cover.Visible = False
                TabControl1.Visible = True
            End If
        ElseIf 48 <= currenthom And currenthom <= 52 Then
            ComboBox1.SelectedIndex = currenthom - 32
            If LoadIni() Then
                RBC01.Select()
                Button3.Enabled = True
                Cover.Visible = False
                TabControl1.Visible = True
            End If
        Else
            ' Any other value falls back to the first type and leaves the editor covered until
            ' Load is pressed.
            ComboBox1.SelectedIndex = 0
        End If

        ' Slot 0 holds the shared file. Slots 1–16 hold ai_option_1..16 and slots 17–32 hold
        ' vs_enemy_1..16. The 48..52 types follow: ai_option at slots 33–37 (48 − 15 = 33) and
        ' vs_enemy at slots 38–42 (48 − 10 = 38). backup_files therefore needs at least 43 slots.
        backup_files(0) = "ai_option.ini"
        For i As Integer = 1 To 16
            backup_files(i) = "ai_option_" & i.ToString() & ".ini"
            backup_files(i + 16) = "vs_enemy_" & i.ToString() & ".ini"
        Next
        For i As Integer = 48 To 52
            backup_files(i - 15) = "ai_option_" & i.ToString() & ".ini"
            backup_files(i - 10) = "vs_enemy_" & i.ToString() & ".ini"
        Next
    End Sub

    ''' <summary>
    ''' Any change of type disables Button3 and covers the tabs. This keeps values read for one type
    ''' from being edited as another until Load is pressed.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Button3.Enabled = False
        Cover.Visible = True
    End Sub

    'Iniファイルの読み込み
    ''' <summary>
    ''' Returns False when a file is missing or cannot be read; the controls are then left as they
    ''' were, and the callers keep the editor covered.
    ''' </summary>
    Private Function LoadIni() As Boolean
        Dim sel As Integer
        Dim temp As Long
        Dim row As DataRow
        Try
            ' Both files are read into the same opt, shared file first. Clearing it first keeps
            ' keys from an earlier load from carrying over.
            opt.Clear()
            If Not opt.LoadOpt(TextBox6.Text & "\ai_option.ini") Then
                StatusLabel.Text = "ai_option.ini ファイルがありません。"
                Return False
            End If
            ' This undoes the currenthom mapping from SettingWin_Load. Index 17 gives sel 18,
            ' which is above 16, so it becomes 49 and the file read is ai_option_49.ini.
            sel = ComboBox1.SelectedIndex + 1
            If sel > 16 Then sel += 31
            If Not opt.LoadOpt(TextBox6.Text & "\ai_option_" & sel.ToString & ".ini") Then
                StatusLabel.Text = "ai_option_" & sel.ToString & ".ini ファイルがありません。"
                Return False
            End If
            ' chat.Load sits inside the Try, so its failure also ends the load with False and a
            ' message box.
            chat.Load()
        Catch
            ' A missing file is reported through LoadOpt returning False, with only StatusLabel
            ' changed. Exceptions from the reads land here and show a message instead.
            MsgBox("読み込み失敗。再挑戦してみてください。")
            Return False
        End Try

        '環境設定
        NumericUpDown101.Value = Decimal.Parse(opt.GetString("IN_THRESH_FOR_PASSIVE"))
        NumericUpDown102.Value = Decimal.Parse(opt.GetString("IN_THRESH_FOR_ESCAPE"))
        NumericUpDown103.Value = Decimal.Parse(opt.GetString("ACTIVERANGE_NORMAL"))
        NumericUpDown104.Value = Decimal.Parse(opt.GetString("ACTIVERANGE_OPC_INSIGHT"))
        NumericUpDown105.Value = Decimal.Parse(opt.GetString("IN_PARTY_ATTACK_LEVEL"))
        ' Values 0 to 3 check the matching button. Any other value sets all four Checked
        ' properties to False.
        RadioButton141.Checked = opt.GetInt("CHANGE_ENEMY_ONATTACK") = 0
        RadioButton142.Checked = opt.GetInt("CHANGE_ENEMY_ONATTACK") = 1
        RadioButton143.Checked = opt.GetInt("CHANGE_ENEMY_ONATTACK") = 2
        RadioButton144.Checked = opt.GetInt("CHANGE_ENEMY_ONATTACK") = 3

        NumericUpDown201.Value = Decimal.Parse(opt.GetString("DISTANCE_OWNER_NORMAL"))
        NumericUpDown202.Value = Decimal.Parse(opt.GetString("DISTANCE_OWNER_REST"))
        ' The stored flag is inverted. False checks RadioButton203, True checks RadioButton204,
        ' and the second line keeps the pair opposite.
        RadioButton203.Checked = Not opt.GetBoolean("KEEP_FOLLOW_AFTER_OPERATION")
        RadioButton204.Checked = Not RadioButton203.Checked
        RadioButton201.Checked = Not opt.GetBoolean("FOLLOW_RULE")
        RadioButton202.Checked = Not RadioButton201.Checked

        NumericUpDown241.Value = Decimal.Parse(opt.GetString("VALUE_SP_RECOVER"))
        NumericUpDown251.Value = Decimal.Parse(opt.GetString("WAITING_SP_RECOVER"))
        ' This value comes from the shared currentSPR, not from either ini file.
        NumericUpDown242.Value = currentSPR
        CheckBox101.Checked = opt.GetBoolean("IN_PARTY_ATTACK_DEFAULT")

        ' 攻撃関連
        NumericUpDown301.Value = Decimal.Parse(opt.GetString("ATTACK_SKILL_LEVEL"))
        NumericUpDown302.Value = Decimal.Parse(opt.GetString("ATTACK_SKILL_LEVEL1"))
        NumericUpDown305.Value = Decimal.Parse(opt.GetString("ATTACK_SKILL_LEVEL2"))
        ' 1 checks CheckBox301 and 2 checks CheckBox302, while 0 or any other value leaves both
        ' clear. CheckBox303 is checked when SP_SKILL_LIMIT is 0.
        CheckBox301.Checked = opt.GetInt("USE_SUB_AT_CRAZY") = 1
        CheckBox302.Checked = opt.GetInt("USE_SUB_AT_CRAZY") = 2
        CheckBox303.Checked = opt.GetInt("SP_SKILL_LIMIT") = 0

        ' Each combo is reset to "(none)" before the search, so a missing key or unknown code
        ' leaves index 0. If a code appears in more than one column, the last matching column
        ' wins.
        row = opt.Rows.Find("ATTACK_SKILL_TYPE")
        ComboBox301.SelectedIndex = 0
        If row IsNot Nothing Then
            For i = 0 To 15
                If sk_atk(0, i) = row("Value").ToString Then
                    ComboBox301.SelectedIndex = i
                End If
            Next
        End If

        row = opt.Rows.Find("ATTACK_SKILL_TYPE1")
        ComboBox302.SelectedIndex = 0
        If row IsNot Nothing Then
            For i = 0 To 15
                If sk_atk(0, i) = row("Value").ToString Then
                    ComboBox302.SelectedIndex = i
                End If
            Next
        End If

        row = opt.Rows.Find("ATTACK_SKILL_TYPE2")
        ComboBox304.SelectedIndex = 0
        If row IsNot Nothing Then
            For i = 0 To 15
                If sk_atk(0, i) = row("Value").ToString Then
                    ComboBox304.SelectedIndex = i
                End If
            Next
        End If

        row = opt.Rows.Find("BREAK_SKILL_TYPE")
        ComboBox305.SelectedIndex = 0
        If row IsNot Nothing Then
            ' The bound 6 is the last sk_brk column, matching the seven items added in
            ' SettingWin_Load.
            For i = 0 To 6
                If sk_brk(0, i) = row("Value").ToString Then
                    ComboBox305.SelectedIndex = i
                End If
            Next
        End If

        ' ブーストスキル関連
        NumericUpDown502.Value = Decimal.Parse(opt.GetString("BOOST_BORDER_1ST"))
        NumericUpDown503.Value = Decimal.Parse(opt.GetString("BOOST_BORDER_2nd"))
        NumericUpDown512.Value = Decimal.Parse(opt.GetString("BOOST_BORDER_1ST1"))
        NumericUpDown513.Value = Decimal.Parse(opt.GetString("BOOST_BORDER_2nd1"))
        NumericUpDown522.Value = Decimal.Parse(opt.GetString("BOOST_BORDER_1ST2"))
        NumericUpDown523.Value = Decimal.Parse(opt.GetString("BOOST_BORDER_2nd2"))
        NumericUpDown401.Value = Decimal.Parse(opt.GetString("HEAL_USE_CEMI_HP"))
        NumericUpDown402.Value = Decimal.Parse(opt.GetString("HEAL_USE_HOM_HP"))
        NumericUpDown501.Value = Decimal.Parse(opt.GetString("BOOST_SKILL_LEVEL"))
        NumericUpDown511.Value = Decimal.Parse(opt.GetString("BOOST_SKILL_LEVEL1"))
        NumericUpDown521.Value = Decimal.Parse(opt.GetString("BOOST_SKILL_LEVEL2"))
        ' Each USE_ value packs two flags. The first box takes the 2 bit (Int(v/2) = 1) and the
        ' second the 1 bit (v Mod 2 = 1). For example, 3 checks both, 2 only the first, and 1 only
        ' the second.
        CheckBox501.Checked = Int(opt.GetInt("USE_BOOST_SKILL") / 2) = 1
        CheckBox502.Checked = opt.GetInt("USE_BOOST_SKILL") Mod 2 = 1
        CheckBox511.Checked = Int(opt.GetInt("USE_BOOST_SKILL1") / 2) = 1
        CheckBox512.Checked = opt.GetInt("USE_BOOST_SKILL1") Mod 2 = 1
        CheckBox521.Checked = Int(opt.GetInt("USE_BOOST_SKILL2") / 2) = 1
        CheckBox522.Checked = opt.GetInt("USE_BOOST_SKILL2") Mod 2 = 1
        CheckBox401.Checked = Int(opt.GetInt("USE_HEAL_SKILL") / 2) = 1
        CheckBox402.Checked = opt.GetInt("USE_HEAL_SKILL") Mod 2 = 1

        row = opt.Rows.Find("HEAL_SKILL_TYPE")
        ComboBox401.SelectedIndex = 0
        If row IsNot Nothing Then
            For i = 0 To 3
                If sk_rst(0, i) = row("Value").ToString Then
                    ComboBox401.SelectedIndex = i
                End If
            Next
        End If

        ' The bound 13 is the last sk_bst column. The same search with the same table fills all
        ' three boost combos.
        row = opt.Rows.Find("BOOST_SKILL_TYPE")
        ComboBox501.SelectedIndex = 0
        If row IsNot Nothing Then
            For i = 0 To 13
                If sk_bst(0, i) = row("Value").ToString Then
                    ComboBox501.SelectedIndex = i
                End If
            Next
        End If

        row = opt.Rows.Find("BOOST_SKILL_TYPE1")
        ComboBox511.SelectedIndex = 0
        If row IsNot Nothing Then
            For i = 0 To 13
                If sk_bst(0, i) = row("Value").ToString Then
                    ComboBox511.SelectedIndex = i
                End If
            Next
        End If

        row = opt.Rows.Find("BOOST_SKILL_TYPE2")
        ComboBox521.SelectedIndex = 0
        If row IsNot Nothing Then
            For i = 0 To 13
                If sk_bst(0, i) = row("Value").ToString Then
                    ComboBox521.SelectedIndex = i
                End If
            Next
        End If

        row = opt.Rows.Find("AREA_SKILL_TYPE")
        ComboBox303.SelectedIndex = 0
        If row IsNot Nothing Then
            For i = 0 To 5
                If sk_ara(0, i) = row("Value").ToString Then
                    ComboBox303.SelectedIndex = i
                End If
            Next
        End If

        NumericUpDown303.Value = Decimal.Parse(opt.GetString("AREA_SKILL_LEVEL"))
        NumericUpDown304.Value = Decimal.Parse(opt.GetString("AREA_SKILL_BORDER"))

        ' 動作オーバーライド設定
        NumericUpDownA01.Value = Integer.Parse(opt.GetString("REPLACE_LEVEL0"))
        NumericUpDownA11.Value = Integer.Parse(opt.GetString("REPLACE_LEVEL1"))
        NumericUpDownA21.Value = Integer.Parse(opt.GetString("REPLACE_LEVEL2"))
        NumericUpDownA31.Value = Integer.Parse(opt.GetString("REPLACE_LEVEL3"))
        NumericUpDownA41.Value = Integer.Parse(opt.GetString("REPLACE_LEVEL4"))
        NumericUpDownA51.Value = Integer.Parse(opt.GetString("REPLACE_LEVEL5"))
        NumericUpDownA61.Value = Integer.Parse(opt.GetString("REPLACE_LEVEL6"))
        NumericUpDownA71.Value = Integer.Parse(opt.GetString("REPLACE_LEVEL7"))

        ' Each sk_rep column is compared against all eight REPLACE_MODE values. A label is written
        ' only on a match, so an unknown code leaves whatever text the label already showed.
        For i As Integer = 0 To 18
            If sk_rep(0, i) = opt.GetString("REPLACE_MODE0") Then
                LabelA02.Text = sk_rep(1, i)
            End If
            If sk_rep(0, i) = opt.GetString("REPLACE_MODE1") Then
                LabelA12.Text = sk_rep(1, i)
            End If
            If sk_rep(0, i) = opt.GetString("REPLACE_MODE2") Then
                LabelA22.Text = sk_rep(1, i)
            End If
            If sk_rep(0, i) = opt.GetString("REPLACE_MODE3") Then
                LabelA32.Text = sk_rep(1, i)
            End If
            If sk_rep(0, i) = opt.GetString("REPLACE_MODE4") Then
                LabelA42.Text = sk_rep(1, i)
            End If
            If sk_rep(0, i) = opt.GetString("REPLACE_MODE5") Then
                LabelA52.Text = sk_rep(1, i)
            End If
            If sk_rep(0, i) = opt.GetString("REPLACE_MODE6") Then
                LabelA62.Text = sk_rep(1, i)
            End If
            If sk_rep(0, i) = opt.GetString("REPLACE_MODE7") Then
                LabelA72.Text = sk_rep(1, i)
            End If
        Next

        ' Override skills are matched only against the first eleven attack columns, 0 to 10.
        ' Unlike the combos there is no reset, so a missing key or other code keeps the label's
        ' earlier text.
        row = opt.Rows.Find("REPLACE_SKILL0")
        If row IsNot Nothing Then
            For i = 0 To 10
                If sk_atk(0, i) = row("Value").ToString Then
                    LabelA01.Text = sk_atk(1, i)
                End If
            Next
        End If
        row = opt.Rows.Find("REPLACE_SKILL1")
        If row IsNot Nothing Then
            For i = 0 To 10
                If sk_atk(0, i) = row("Value").ToString Then
                    LabelA11.Text = sk_atk(1, i)
                End If
            Next
        End If
        row = opt.Rows.Find("REPLACE_SKILL2")
        If row IsNot Nothing Then
            For i = 0 To 10
                If sk_atk(0, i) = row("Value").ToString Then
                    LabelA21.Text = sk_atk(1, i)
                End If
            Next
        End If
        row = opt.Rows.Find("REPLACE_SKILL3")
        If row IsNot Nothing Then
            For i = 0 To 10
                If sk_atk(0, i) = row("Value").ToString Then
                    LabelA31.Text = sk_atk(1, i)
                End If
            Next
        End If
        row = opt.Rows.Find("REPLACE_SKILL4")
        If row IsNot Nothing Then
            For i = 0 To 10
                If sk_atk(0, i) = row("Value").ToString Then
                    LabelA41.Text = sk_atk(1, i)
                End If
            Next
        End If
        row = opt.Rows.Find("REPLACE_SKILL5")
        If row IsNot Nothing Then
            For i = 0 To 10
                If sk_atk(0, i) = row("Value").ToString Then
                    LabelA51.Text = sk_atk(1, i)
                End If
            Next
        End If
        row = opt.Rows.Find("REPLACE_SKILL6")
        If row IsNot Nothing Then
            For i = 0 To 10
                If sk_atk(0, i) = row("Value").ToString Then
                    LabelA61.Text = sk_atk(1, i)
                End If
            Next
        End If
        row = opt.Rows.Find("REPLACE_SKILL7")
        If row IsNot Nothing Then
            For i = 0 To 10
                If sk_atk(0, i) = row("Value").ToString Then
                    LabelA71.Text = sk_atk(1, i)
                End If
            Next
        End If

        ' ロードマクロ動作設定
        NumericUpDown701.Value = Decimal.Parse(opt.GetString("BATTLE_LIMITTIME_AFTER_LOADING"))
        ' The stored number is used directly as the list position, so it must be a valid index of
        ' ComboBox701.
        ComboBox701.SelectedIndex = opt.GetInt("BATTLE_LIMIT_AFTER_LOADING")

        ' その他動作設定
        NumericUpDown702.Value = opt.GetInt("AI_INTERVAL")
        ' CHAT_PARMIT packs flags. 0 checks CheckBox801, the 1 bit checks CheckBox802 and the 2
        ' bit checks CheckBox803. For example, 3 checks 802 and 803 and leaves 801 clear.
        CheckBox801.Checked = opt.GetInt("CHAT_PARMIT") = 0
        CheckBox802.Checked = opt.GetInt("CHAT_PARMIT") Mod 2 = 1
        CheckBox803.Checked = Int(opt.GetInt("CHAT_PARMIT") / 2) Mod 2 = 1
        ' Path and owner come from chat, which was loaded inside the first Try.
        TextBox801.Text = chat.ChatPath
        TextBox802.Text = chat.ChatOwner
        NumericUpDown801.Value = Decimal.Parse(opt.GetString("CHAT_INTERVAL"))

        'バーサーク中設定
        NumericUpDown901.Value = Decimal.Parse(opt.GetString("ATTACK_AUTOSKILL_RATE"))
        NumericUpDown902.Value = Decimal.Parse(opt.GetString("ATTACK_AUTOSKILL_RATE_E"))
        NumericUpDown903.Value = Decimal.Parse(opt.GetString("ATTACK_AUTOSKILL_RATE_T"))
        NumericUpDown910.Value = Decimal.Parse(opt.GetString("LIMIT_MIN_SP_ATTACKSKILL"))
        NumericUpDown911.Value = Decimal.Parse(opt.GetString("LIMITSP_USE_BOOST"))
        CheckBox903.Checked = opt.GetBoolean("ATTACK_AUTOSKILL_RATE_SP")

        'パニック設定
        NumericUpDown920.Value = Decimal.Parse(opt.GetString("PANIC_LEVEL"))
        CheckBoxB01.Checked = opt.GetInt("REPLACE_ELEANOR") = 1

        ' This second Try shows a message when loadBList or the restore lookup fails. LoadIni
        ' still returns True, so the tabs are uncovered anyway.
        Try
            loadBList()

            ' AUTO_RESTORE holds a DateTime tick count in MainWin.MeOpt. Zero or a moment already
            ' past shows the "no automatic restore" text, and a future value is shown as its local
            ' date and time.
            temp = MainWin.MeOpt.GetInt64("AUTO_RESTORE")
            If temp = 0 Or temp <= System.DateTime.Now.Ticks Then
                LblC04.Text = "<<自動リストアなし>>"
            Else
                LblC04.Text = New DateTime(temp).ToString("yyyy/MM/dd HH:mm")
            End If
        Catch
            MsgBox("読み込み失敗。再挑戦してみてください。")
        End Try
        Return True
    End Function

    ''' <summary>
    '''  ロード実行
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' These are the same steps SettingWin_Load runs after a valid type; the tabs become usable
        ' only after LoadIni has read the files.
        If Not LoadIni() Then Exit Sub
        ' Button3 is enabled only after a successful load, here and in SettingWin_Load. Any later
        ' type change disables it again.
        RBC01.Select()
        Button3.Enabled = True
        Cover.Visible = False
        TabControl1.Visible = True
    End Sub

End Class
