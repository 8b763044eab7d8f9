' Copies every setting control on this form into the shared option store `opt`, then writes that
' store to disk. Each control's value becomes one option key through `SetRow`. The `sk_*` two-row
' tables map between option values (row 0) and displayed names (row 1). The save button builds all
' the rows first and then calls `SaveOpt` twice: once for the main ini file and once for a
' numbered ini file. It then saves and notifies `chat`. The remaining handlers enable or disable
' dependent controls, and show each tab's help text in that tab's RichTextBox when the pointer
' hovers over a control.
Partial Public Class SettingWin
    Inherits System.Windows.Forms.Form

    '設定画面：保存ボタン処理
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' `SetRow` only updates `opt` in memory; nothing reaches disk until the `SaveOpt` calls at
        ' the end. Each numeric value is stored as the text of the control's Decimal `Value`.
        opt.SetRow("IN_THRESH_FOR_PASSIVE", NumericUpDown101.Value.ToString, "")
        opt.SetRow("IN_THRESH_FOR_ESCAPE", NumericUpDown102.Value.ToString, "")
        opt.SetRow("ACTIVERANGE_NORMAL", NumericUpDown103.Value.ToString, "")
        opt.SetRow("ACTIVERANGE_OPC_INSIGHT", NumericUpDown104.Value.ToString, "")
        opt.SetRow("IN_PARTY_ATTACK_LEVEL", NumericUpDown105.Value.ToString, "")
        opt.SetRow("DISTANCE_OWNER_NORMAL", NumericUpDown201.Value.ToString, "")
        opt.SetRow("DISTANCE_OWNER_REST", NumericUpDown202.Value.ToString, "")
        opt.SetRow("VALUE_SP_RECOVER", NumericUpDown241.Value.ToString, "")
        opt.SetRow("WAITING_SP_RECOVER", NumericUpDown251.Value.ToString, "")

        'スキールレベル
        opt.SetRow("ATTACK_SKILL_LEVEL", NumericUpDown301.Value.ToString, "")
        opt.SetRow("ATTACK_SKILL_LEVEL1", NumericUpDown302.Value.ToString, "")
        opt.SetRow("ATTACK_SKILL_LEVEL2", NumericUpDown305.Value.ToString, "")

        'SUB_SKILL級
        Dim tmp As Integer = 0
        ' The result is 0 when neither box is checked, 1 when CheckBox301 is checked, and 2 only
        ' when CheckBox302 alone is checked. CheckBox301 wins if both are checked.
        If CheckBox301.Checked = True Then
            tmp = 1
        ElseIf CheckBox302.Checked = True Then
            tmp = 2
        End If
        opt.SetRow("USE_SUB_AT_CRAZY", tmp.ToString, "")

        'SP_LIMIT
        tmp = 1
        ' The value is inverted: a checked CheckBox303 stores 0 and an unchecked one stores 1.
        If CheckBox303.Checked = True Then tmp = 0
        opt.SetRow("SP_SKILL_LIMIT", tmp.ToString, "")


        'ブーストスキルBorder
        opt.SetRow("BOOST_BORDER_1ST", NumericUpDown502.Value.ToString, "")
        opt.SetRow("BOOST_BORDER_2nd", NumericUpDown503.Value.ToString, "")
        opt.SetRow("BOOST_BORDER_1ST1", NumericUpDown512.Value.ToString, "")
        opt.SetRow("BOOST_BORDER_2nd1", NumericUpDown513.Value.ToString, "")
        opt.SetRow("BOOST_BORDER_1ST2", NumericUpDown522.Value.ToString, "")
        opt.SetRow("BOOST_BORDER_2nd2", NumericUpDown523.Value.ToString, "")


        opt.SetRow("HEAL_USE_CEMI_HP", NumericUpDown401.Value.ToString, "")
        opt.SetRow("HEAL_USE_HOM_HP", NumericUpDown402.Value.ToString, "")

        opt.SetRow("BATTLE_LIMITTIME_AFTER_LOADING", NumericUpDown701.Value.ToString, "")


        opt.SetRow("AREA_SKILL_LEVEL", NumericUpDown303.Value.ToString, "")
        opt.SetRow("AREA_SKILL_BORDER", NumericUpDown304.Value.ToString, "")
        opt.SetRow("BOOST_SKILL_LEVEL", NumericUpDown501.Value.ToString, "")
        opt.SetRow("BOOST_SKILL_LEVEL1", NumericUpDown511.Value.ToString, "")
        opt.SetRow("BOOST_SKILL_LEVEL2", NumericUpDown521.Value.ToString, "")
        opt.SetRow("CHAT_INTERVAL", NumericUpDown801.Value.ToString, "")
        opt.SetRow("AI_INTERVAL", NumericUpDown702.Value.ToString, "")

        'フラグ群
        If CheckBox101.Checked Then
            opt.SetRow("IN_PARTY_ATTACK_DEFAULT", "1", "")
        Else
            opt.SetRow("IN_PARTY_ATTACK_DEFAULT", "0", "")
        End If
        ' Two checkboxes pack into one value, the first adding 2 and the second adding 1, so the
        ' range is 0–3. For example, both checked gives 3, and only CheckBox502 gives 1. The three
        ' blocks below follow the same pattern.
        tmp = 0
        If CheckBox501.Checked Then tmp = tmp + 2
        If CheckBox502.Checked Then tmp = tmp + 1
        opt.SetRow("USE_BOOST_SKILL", tmp.ToString, "")

        ' Same two-bit packing for the second boost slot: CheckBox511 adds 2 and CheckBox512 adds
        ' 1.
        tmp = 0
        If CheckBox511.Checked Then tmp = tmp + 2
        If CheckBox512.Checked Then tmp = tmp + 1
        opt.SetRow("USE_BOOST_SKILL1", tmp.ToString, "")

        ' Same packing for the third boost slot: CheckBox521 adds 2 and CheckBox522 adds 1.
        tmp = 0
        If CheckBox521.Checked Then tmp = tmp + 2
        If CheckBox522.Checked Then tmp = tmp + 1
        opt.SetRow("USE_BOOST_SKILL2", tmp.ToString, "")

        ' Same packing for healing: CheckBox401 adds 2 and CheckBox402 adds 1, so only CheckBox401
        ' gives 2.
        tmp = 0
        If CheckBox401.Checked Then tmp = tmp + 2
        If CheckBox402.Checked Then tmp = tmp + 1
        opt.SetRow("USE_HEAL_SKILL", tmp.ToString, "")
        ' 0 is written only when RadioButton203 is selected; every other state of the group writes
        ' 1.
        If RadioButton203.Checked = True Then
            opt.SetRow("KEEP_FOLLOW_AFTER_OPERATION", "0", "")
        Else
            opt.SetRow("KEEP_FOLLOW_AFTER_OPERATION", "1", "")
        End If
        ' 0 means RadioButton201 is selected. That is also the state in which
        ' RadioButton201_CheckedChanged enables GroupBox203.
        If RadioButton201.Checked = True Then
            opt.SetRow("FOLLOW_RULE", "0", "")
        Else
            opt.SetRow("FOLLOW_RULE", "1", "")
        End If

        'コンボ
        If RadioButton141.Checked = True Then opt.SetRow("CHANGE_ENEMY_ONATTACK", "0", "")
        ' Each radio button writes its own code from 0 to 3. If none of the four is selected,
        ' CHANGE_ENEMY_ONATTACK is not set here and `opt` keeps whatever it held before.
        If RadioButton142.Checked = True Then opt.SetRow("CHANGE_ENEMY_ONATTACK", "1", "")
        If RadioButton143.Checked = True Then opt.SetRow("CHANGE_ENEMY_ONATTACK", "2", "")
        If RadioButton144.Checked = True Then opt.SetRow("CHANGE_ENEMY_ONATTACK", "3", "")

        ' The combo's SelectedIndex selects a column, and row 0 of that column is the stored
        ' option value. A combo with no selection has index -1, so the array access throws. That
        ' happens outside the Try below, so in that case no file is written.
        opt.SetRow("ATTACK_SKILL_TYPE", sk_atk(0, ComboBox301.SelectedIndex), "")
        opt.SetRow("ATTACK_SKILL_TYPE1", sk_atk(0, ComboBox302.SelectedIndex), "")
        opt.SetRow("ATTACK_SKILL_TYPE2", sk_atk(0, ComboBox304.SelectedIndex), "")
        opt.SetRow("HEAL_SKILL_TYPE", sk_rst(0, ComboBox401.SelectedIndex), "")
        opt.SetRow("BREAK_SKILL_TYPE", sk_brk(0, ComboBox305.SelectedIndex), "")
        opt.SetRow("BOOST_SKILL_TYPE", sk_bst(0, ComboBox501.SelectedIndex), "")
        opt.SetRow("BOOST_SKILL_TYPE1", sk_bst(0, ComboBox511.SelectedIndex), "")
        opt.SetRow("BOOST_SKILL_TYPE2", sk_bst(0, ComboBox521.SelectedIndex), "")
        opt.SetRow("AREA_SKILL_TYPE", sk_ara(0, ComboBox303.SelectedIndex), "")
        ' Unlike the skill combos, this stores the selected index itself rather than a looked-up
        ' table value.
        opt.SetRow("BATTLE_LIMIT_AFTER_LOADING", ComboBox701.SelectedIndex.ToString, "")

        '取り替え関連
        opt.SetRow("REPLACE_LEVEL0", NumericUpDownA01.Value.ToString, "")
        opt.SetRow("REPLACE_LEVEL1", NumericUpDownA11.Value.ToString, "")
        opt.SetRow("REPLACE_LEVEL2", NumericUpDownA21.Value.ToString, "")
        opt.SetRow("REPLACE_LEVEL3", NumericUpDownA31.Value.ToString, "")
        opt.SetRow("REPLACE_LEVEL4", NumericUpDownA41.Value.ToString, "")
        opt.SetRow("REPLACE_LEVEL5", NumericUpDownA51.Value.ToString, "")
        opt.SetRow("REPLACE_LEVEL6", NumericUpDownA61.Value.ToString, "")
        opt.SetRow("REPLACE_LEVEL7", NumericUpDownA71.Value.ToString, "")
        ' The labels hold display names, so each of columns 0–9 is compared by its row 1 text, and
        ' the matching column's row 0 value is stored. A label that matches no column leaves its
        ' key unchanged. If several columns match, the last one wins.
        For i As Integer = 0 To 9
            If (sk_atk(1, i) = LabelA01.Text) Then opt.SetRow("REPLACE_SKILL0", sk_atk(0, i), "")
            If (sk_atk(1, i) = LabelA11.Text) Then opt.SetRow("REPLACE_SKILL1", sk_atk(0, i), "")
            If (sk_atk(1, i) = LabelA21.Text) Then opt.SetRow("REPLACE_SKILL2", sk_atk(0, i), "")
            If (sk_atk(1, i) = LabelA31.Text) Then opt.SetRow("REPLACE_SKILL3", sk_atk(0, i), "")
            If (sk_atk(1, i) = LabelA41.Text) Then opt.SetRow("REPLACE_SKILL4", sk_atk(0, i), "")
            If (sk_atk(1, i) = LabelA51.Text) Then opt.SetRow("REPLACE_SKILL5", sk_atk(0, i), "")
            If (sk_atk(1, i) = LabelA61.Text) Then opt.SetRow("REPLACE_SKILL6", sk_atk(0, i), "")
            If (sk_atk(1, i) = LabelA71.Text) Then opt.SetRow("REPLACE_SKILL7", sk_atk(0, i), "")
        Next i
        ' Same reverse lookup over 19 columns of `sk_rep`, matching row 1 to the second label of
        ' each row and storing row 0 as REPLACE_MODE0 to REPLACE_MODE7.
        For i As Integer = 0 To 18
            If (sk_rep(1, i) = LabelA02.Text) Then opt.SetRow("REPLACE_MODE0", sk_rep(0, i), "")
            If (sk_rep(1, i) = LabelA12.Text) Then opt.SetRow("REPLACE_MODE1", sk_rep(0, i), "")
            If (sk_rep(1, i) = LabelA22.Text) Then opt.SetRow("REPLACE_MODE2", sk_rep(0, i), "")
            If (sk_rep(1, i) = LabelA32.Text) Then opt.SetRow("REPLACE_MODE3", sk_rep(0, i), "")
            If (sk_rep(1, i) = LabelA42.Text) Then opt.SetRow("REPLACE_MODE4", sk_rep(0, i), "")
            If (sk_rep(1, i) = LabelA52.Text) Then opt.SetRow("REPLACE_MODE5", sk_rep(0, i), "")
            If (sk_rep(1, i) = LabelA62.Text) Then opt.SetRow("REPLACE_MODE6", sk_rep(0, i), "")
            If (sk_rep(1, i) = LabelA72.Text) Then opt.SetRow("REPLACE_MODE7", sk_rep(0, i), "")
        Next i

        'チャットパラメータ
        tmp = 0
        ' CheckBox803 adds 2 and CheckBox802 adds 1, but a checked CheckBox801 forces 0. For
        ' example, 803 and 802 together give 3, and the same with 801 also checked gives 0.
        If CheckBox803.Checked Then tmp = tmp + 2
        If CheckBox802.Checked Then tmp = tmp + 1
        If CheckBox801.Checked Then tmp = 0
        opt.SetRow("CHAT_PARMIT", tmp.ToString, "")
        ' Path and owner go straight into `chat` rather than `opt`; they are written by
        ' `chat.Save()` below.
        chat.ChatPath = TextBox801.Text
        chat.ChatOwner = TextBox802.Text

        '自動スキル関連
        opt.SetRow("ATTACK_AUTOSKILL_RATE", NumericUpDown901.Value.ToString, "")
        opt.SetRow("ATTACK_AUTOSKILL_RATE_E", NumericUpDown902.Value.ToString, "")
        opt.SetRow("ATTACK_AUTOSKILL_RATE_T", NumericUpDown903.Value.ToString, "")
        opt.SetRow("LIMIT_MIN_SP_ATTACKSKILL", NumericUpDown910.Value.ToString, "")
        opt.SetRow("LIMITSP_USE_BOOST", NumericUpDown911.Value.ToString, "")
        tmp = 0
        ' 1 when CheckBox903 is checked, otherwise 0.
        If CheckBox903.Checked = True Then tmp = 1
        opt.SetRow("ATTACK_AUTOSKILL_RATE_SP", tmp.ToString, "")


        opt.SetRow("PANIC_LEVEL", NumericUpDown920.Value.ToString, "")


        'エレノア置き換え
        tmp = 0
        ' 1 when CheckBoxB01 is checked, otherwise 0.
        If CheckBoxB01.Checked Then tmp = 1
        opt.SetRow("REPLACE_ELEANOR", tmp.ToString, "")


        '保存
        Try
            ' Both files go to the folder typed in TextBox6. The main file is written first, so it
            ' may already be saved if a later step in this Try fails.
            opt.SaveOpt(TextBox6.Text & "\ai_option.ini")

            ' The file number is the combo index plus 1 for the first sixteen entries, and jumps
            ' by 31 after that. Index 0 gives 1, index 15 gives 16, and index 16 gives 17 + 31 =
            ' 48.
            tmp = ComboBox1.SelectedIndex + 1
            If (tmp > 16) Then tmp = tmp + 31
            opt.SaveOpt(TextBox6.Text & "\ai_option_" & tmp.ToString & ".ini")
            ' These run only if both `SaveOpt` calls succeed. The chat command is sent after the
            ' files exist, so the receiver reads the new settings.
            chat.Save()
            chat.ChatCommand("AlviVel : ！設定")
        Catch
            ' An untyped Catch handles any exception from the four calls above. It shows a retry
            ' prompt and leaves the form open, with the control values as they were.
            MsgBox("保存失敗。再挑戦してみてください。")
        End Try

    End Sub

    'キャンセル
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes without calling `SetRow` or `SaveOpt`, so edits made since the last save are not
        ' written.
        Me.Close()
    End Sub

    'コンボ
    Private Sub ComboBox301_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox301.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Keeps Label20 and NumericUpDown105 usable only while CheckBox101 is checked. The save
    ''' handler still writes NumericUpDown105 as IN_PARTY_ATTACK_LEVEL in either state.
    ''' </summary>
    Private Sub CheckBox101_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox101.CheckedChanged
        Label20.Enabled = CheckBox101.Checked
        NumericUpDown105.Enabled = CheckBox101.Checked
    End Sub

    'オート離れ追従設定
    Private Sub RadioButton201_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton201.CheckedChanged
        ' GroupBox203 is enabled only while RadioButton201 is selected, which is the state saved
        ' as FOLLOW_RULE 0.
        GroupBox203.Enabled = RadioButton201.Checked
    End Sub

    ' ////////////////////////////////////////////////
    ' 解説付加：タブ１
    ' ////////////////////////////////////////////////

    Private Sub TabPage2_items(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Label9.MouseHover, Label10.MouseHover, Label11.MouseHover, _
        GroupBox101.MouseHover, GroupBox102.MouseHover, GroupBox103.MouseHover, GroupBox104.MouseHover

        ' `sender` is typed Object, so `.Name` is resolved at run time. The hovered control is
        ' matched by comparing its name with each control's Name. Several cases repeat the same
        ' help text, and any name not listed clears the box.
        Select Case sender.Name.ToString
            Case Me.GroupBox101.Name
                Me.RichTextBox1.Text = "ホムの残り体力に応じた振る舞い変更について、その基準となる残体力を指定します。"
            Case Me.Label9.Name
                Me.RichTextBox1.Text = "ホムの残り体力に応じた振る舞い変更について、その基準となる残体力を指定します。"
            Case Me.Label10.Name
                Me.RichTextBox1.Text = "ホムの残り体力に応じた振る舞い変更について、その基準となる残体力を指定します。"
            Case Me.Label11.Name
                Me.RichTextBox1.Text = "ホムの残り体力に応じた振る舞い変更について、その基準となる残体力を指定します。"
            Case Me.GroupBox102.Name
                Me.RichTextBox1.Text = "Active状態においてホムが敵を探す範囲を指定します。他キャラが視界内にいる場合には別の（普通はより狭い）索的範囲に変更できます。"
            Case Me.GroupBox103.Name
                Me.RichTextBox1.Text = "手加減を設定した場合、その敵を数回攻撃した後無視します。優先度が一定以上の手ごわい敵には通常通り攻撃します。"
            Case Me.GroupBox104.Name
                Me.RichTextBox1.Text = "戦闘中に周囲の状況に応じて攻撃対象を変更する条件を指定します。「チェックしない」だと一度攻撃を始めたら基本的にその敵を優先します。"
            Case Else
                Me.RichTextBox1.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Hovering the tab page background clears the help text set by the item handler above.
    ''' </summary>
    Private Sub TabPage2_default(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.MouseHover
        Me.RichTextBox1.Text = ""
    End Sub

    ' ////////////////////////////////////////////////
    ' 解説付加：タブ２
    ' ////////////////////////////////////////////////

    Private Sub TabPage4_items(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Label242.MouseHover, _
        GroupBox201.MouseHover, GroupBox202.MouseHover, GroupBox203.MouseHover, GroupBox204.MouseHover, GroupBox205.MouseHover

        ' Same name-based dispatch for this tab, writing into RichTextBox2. The names not listed,
        ' such as GroupBox204's neighbours, fall to Case Else and clear the box.
        Select Case sender.Name.ToString
            Case Me.GroupBox202.Name
                Me.RichTextBox2.Text = "ALT+Tでホムを追従状態にしている状態で手動でホムを移動させた場合、移動後にホムがどの状態に戻るかを指定します。"
            Case Me.GroupBox201.Name
                Me.RichTextBox2.Text = "ホムがボスケミの「後ろをついていく」か「前に立って進む」かを指定します。"
            Case Me.GroupBox203.Name
                Me.RichTextBox2.Text = "ホムが「後ろをついていく」設定の場合に、ホムが移動開始する条件を指定します。HP/SPが減っている場合は移動開始タイミングを変えられます：デフォルトでは移動しないで回復を優先するために移動開始が遅くなっています。"
            Case Me.GroupBox204.Name
                Me.RichTextBox2.Text = "4秒ごとに発生する、ホム自身のSP自然回復量を設定してください。下記の AIから自動計測を参考にして設定してください。"
            Case Me.GroupBox205.Name
                Me.RichTextBox2.Text = "ホムが「あと少し停止していればSP回復する」という状態のとき、自律移動開始を延期する条件です。前回のSP回復からの時間を計測しており、次にSP回復するまでの時間がこの設定よりも短いタイミングであれば、回復発生まで自律移動を開始しません。"
            Case Me.Label242.Name
                Me.RichTextBox2.Text = "AI から自動計測した、ホムのSP回復値です。誤検出の可能性があるため、参考情報レベルです。"
            Case Else
                Me.RichTextBox2.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Clears RichTextBox2 when the pointer rests on the page itself.
    ''' </summary>
    Private Sub TabPage4_default(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.MouseHover
        Me.RichTextBox2.Text = ""
    End Sub


    ' ////////////////////////////////////////////////
    ' 解説付加：タブ３
    'スキル関連
    ' ////////////////////////////////////////////////

    Private Sub TabPage1_items(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        GroupBox301.MouseHover, GroupBox303.MouseHover, GroupBox304.MouseHover, GroupBox305.MouseHover, GroupBox306.MouseHover

        ' Same dispatch for the skill tab, writing into RichTextBox3. Each of the five hooked
        ' group boxes has its own text.
        Select Case sender.Name.ToString
            Case Me.GroupBox301.Name
                Me.RichTextBox3.Text = "ホムが敵を攻撃しているとき、それに対して自動使用するスキルとそのレベルを指定します。どちらをどのレベルで使用するかは、学習操作で敵の種別ごとに変更できます。"
            Case Me.GroupBox303.Name
                Me.RichTextBox3.Text = "ホムが自動使用する範囲攻撃スキルとそのレベルを指定します。周囲にいる敵の優先度を合計した値が基準を超えたとき、この設定にしたがって使用します。"
            Case Me.GroupBox304.Name
                Me.RichTextBox3.Text = "例えば『初撃は沈黙をかける』ような、ホムが使う敵への初撃スキルを指定します。使用レベルは固定。どの敵にこのスキルを使用するかは学習操作で指定します。エレノアコンボは、指定したスキルまでのコンボを使います。"
            Case Me.GroupBox305.Name
                Me.RichTextBox3.Text = "ホムの近くで敵がスキル詠唱を行ったとき、このスキルを使用して妨害しようとします。詠唱妨害を行う敵は、学習操作で指定します。"
            Case Me.GroupBox306.Name
                Me.RichTextBox3.Text = "一部のスキルについて、手動使用を抑制するか否かを指定します。ここでの指定にかかわらず、個別学習で特定の敵に対して許可/禁止していすることもできます。"
            Case Else
                Me.RichTextBox3.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Clears RichTextBox3 when the pointer rests on the page itself.
    ''' </summary>
    Private Sub TabPage1_default(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.MouseHover
        Me.RichTextBox3.Text = ""
    End Sub

    ' ////////////////////////////////////////////////
    ' 解説付加：タブ４
    ' 強化関連
    ' ////////////////////////////////////////////////
    Private Sub TabPage5_items(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        GroupBox501.MouseHover, GroupBox511.MouseHover, GroupBox521.MouseHover

        ' All three boost groups show the same text in RichTextBox6.
        Select Case sender.Name.ToString
            Case Me.GroupBox501.Name
                Me.RichTextBox6.Text = "強化スキルを指定します。使用するスキルとレベル、およびそれを使用するタイミングを指定します。"
            Case Me.GroupBox511.Name
                Me.RichTextBox6.Text = "強化スキルを指定します。使用するスキルとレベル、およびそれを使用するタイミングを指定します。"
            Case Me.GroupBox521.Name
                Me.RichTextBox6.Text = "強化スキルを指定します。使用するスキルとレベル、およびそれを使用するタイミングを指定します。"
            Case Else
                Me.RichTextBox6.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Clears RichTextBox6 when the pointer rests on the page itself.
    ''' </summary>
    Private Sub TabPage5_default(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.MouseHover
        Me.RichTextBox6.Text = ""
    End Sub

    ' ////////////////////////////////////////////////
    ' 解説付加：タブ５
    ' AI無効化等関連
    ' ////////////////////////////////////////////////
    Private Sub TabPage3_items(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        GroupBox701.MouseHover, GroupBox702.MouseHover

        ' Only GroupBox701 and GroupBox702 are hooked to this handler. Each writes its text into
        ' RichTextBox7, and every other name clears it.
        Select Case sender.Name.ToString
            Case Me.GroupBox701.Name
                Me.RichTextBox7.Text = "AIロード直後の戦闘行為を抑制する設定です。抑制時間はサイクル指定で、1サイクルは140msec～200msec程度です。"
            Case Me.GroupBox702.Name
                Me.RichTextBox7.Text = "GVやMHなどの重い環境で、AIからのパケット数を減らすために設定です。1度AIサイクル動作すると、続く数サイクルを何もしません。"
            Case Me.GroupBox511.Name
                Me.RichTextBox7.Text = ""
            Case Me.GroupBox521.Name
                Me.RichTextBox7.Text = ""
            Case Else
                Me.RichTextBox7.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Clears RichTextBox7 when the pointer rests on the page itself.
    ''' </summary>
    Private Sub TabPage3_default(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.MouseHover
        Me.RichTextBox7.Text = ""
    End Sub


    ' ////////////////////////////////////////////////
    ' 解説付加：タブ６
    ' 回復関連
    ' ////////////////////////////////////////////////

    Private Sub TabPage6_items(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox401.MouseHover
        ' Only GroupBox401 is hooked here, so its case sets the text in RichTextBox5 and any other
        ' name empties it.
        Select Case sender.Name.ToString
            Case Me.GroupBox401.Name
                Me.RichTextBox5.Text = "回復スキルの使用条件を設定します。なお、設定にかかわらず通常状態では治癒の手は使用しません。"
            Case Me.GroupBox511.Name
                Me.RichTextBox5.Text = ""
            Case Me.GroupBox521.Name
                Me.RichTextBox5.Text = ""
            Case Else
                Me.RichTextBox5.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Clears RichTextBox5 when the pointer rests on the page itself.
    ''' </summary>
    Private Sub TabPage6_default(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.MouseHover
        Me.RichTextBox5.Text = ""
    End Sub

    ' ////////////////////////////////////////////////
    ' 解説付加：タブ７
    ' ////////////////////////////////////////////////

    Private Sub TabPage7_items(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        GBC01.MouseHover, BTNC01.MouseHover, BTNC02.MouseHover, BTNC03.MouseHover

        ' Unlike the other tabs, Case Else writes the tab's general description instead of an
        ' empty string. That is the same text TabPage7_default shows.
        Select Case sender.Name.ToString
            Case Me.GBC01.Name
                Me.RichTextBoxB.Text = "10個のバックアップスロットから１つを選択してください。"
            Case Me.BTNC01.Name
                Me.RichTextBoxB.Text = "現在選択中のスロットに、現在の設定をバックアップします。"
            Case Me.BTNC02.Name
                Me.RichTextBoxB.Text = "現在選択中のスロットの設定を、現在の設定に上書きリストアします。"
            Case Me.BTNC03.Name
                Me.RichTextBoxB.Text = "現在選択中のスロットのバックアップデータを削除します。"
            Case Else
                Me.RichTextBoxB.Text = "設定ファイルの管理動作を行います。"
        End Select
    End Sub

    ''' <summary>
    ''' Restores the general description, so this box is never left empty by hovering.
    ''' </summary>
    Private Sub TabPage7_default(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage7.MouseHover
        Me.RichTextBoxB.Text = "設定ファイルの管理動作を行います。"
    End Sub


    ' ////////////////////////////////////////////////
    ' 解説付加：タブ８
    ' ////////////////////////////////////////////////

    Private Sub TabPage8_items(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        GroupBox801.MouseHover, GroupBox802.MouseHover, Label26.MouseHover, TextBox802.MouseHover, _
        NumericUpDown801.MouseClick

        ' NumericUpDown801 is wired through MouseClick rather than MouseHover, so its text appears
        ' on click. Label26 and NumericUpDown801 share one help text.
        Select Case sender.Name.ToString
            Case Me.GroupBox801.Name
                Me.RichTextBox8.Text = "Chatコマンドをどの状態で許可するかを設定します。もし今「許可しない」になっている場合、設定後にRO側でのAI再起動が必要です。"
            Case Me.GroupBox802.Name
                Me.RichTextBox8.Text = "Chatコマンドの動作詳細設定です。"
            Case Me.TextBox802.Name
                Me.RichTextBox8.Text = "Chatコマンドを許可するアルケミの名前です。これを設定したアルケミからのみChatコマンドは有効です。"
            Case Me.Label26.Name
                Me.RichTextBox8.Text = "保存されたチャットファイルをチェックする詳細タイミング。動作負荷が気になる場合、大きく設定してください。単位はAIサイクル（約140～200msec)"
            Case Me.NumericUpDown801.Name
                Me.RichTextBox8.Text = "保存されたチャットファイルをチェックする詳細タイミング。動作負荷が気になる場合、大きく設定してください。単位はAIサイクル（約140～200msec)"
            Case Else
                Me.RichTextBox8.Text = ""
        End Select
    End Sub

    Private Sub TabPage8_default(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage8.MouseHover
        ' The page default shows a general description, while unmatched names in the item handler
        ' above clear the box instead.
        Me.RichTextBox8.Text = "Chatコマンドの設定。なおこの機能を有効にしてあると、AlviVelでの設定変更を AIを再起動することなく反映できます。"
    End Sub
End Class
