''' <summary>One test for each job of the program, through the running window.</summary>
Public Class JobTests
    Inherits AITest

    ''' <summary>
    ''' A first start writes "Mode_Normal" to message.txt one folder above the AI folder and creates
    ''' every listed option, name, chat and menu file. It also creates AlviVel.ini at VER_INIT 10
    ''' with the menu value 405, which the labels on the main window reflect.
    ''' </summary>
    <Fact>
    Sub Job01_StartUp()
        Dim w = Start()
        Assert.Equal("Mode_Normal", File.ReadAllText(Path.Combine(AI, "..", "message.txt")))
        For Each f In {"mer_option.ini", "ai_option.ini", "ai_option_1.ini", "ai_option_16.ini", "ai_option_48.ini",
                       "ai_option_52.ini", "lib/mobname.lua", "chatdata.txt", "cmdtable.txt", "initMenu.lua"}
            Assert.True(File.Exists(Path.Combine(AI, f)), f)
        Next
        Dim opt = Ini("AlviVel.ini")
        Assert.Equal(10, opt.GetInt("VER_INIT"))
        Assert.Equal("405", opt.GetString("MSG_NORMAL_1"))
        Assert.Equal("Command Shift", w.Label1.Text)
        Assert.Equal("優先度-1", w.Label2.Text)
        Assert.Equal("対象を攻撃", w.Label101.Text)
    End Sub

    <Fact>
    Sub Job02_UpgradeKeepsUserValues()
        ' Every file starts at VER_INIT 9, one below the current 10, so the start-up upgrade runs.
        ' The asserts check three things: user values survive, keys missing from the user files
        ' are added, and no leftover file remains.
        WriteText("ai_option.ini", "VER_INIT = 9", "IN_THRESH_FOR_PASSIVE = 77", "HEAL_SKILL_TYPE = 0")
        WriteText("ai_option_1.ini", "ATTACK_SKILL_TYPE = 8013")
        WriteText("lib/mobname.lua", "MobName = { }", "MobName[1002]=[[nil]]", "MobName[1007]=[[マイファブル]]")
        WriteText("ai_tmpdata.ini", "SPR_TIME = 3")
        WriteText("AlviVel.ini", "VER_INIT = 9", "GW_X = 123", "MSG_NORMAL_1 = 301")
        Start()
        Dim opt = Ini("ai_option.ini")
        Assert.Equal(10, opt.GetInt("VER_INIT"))
        Assert.Equal("77", opt.GetString("IN_THRESH_FOR_PASSIVE"))
        ' PANIC_LEVEL is not in the written file, so its value of 10 can only come from the keys
        ' the upgrade adds.
        Assert.Equal("10", opt.GetString("PANIC_LEVEL"))
        ' Per-type files: the user's own value wins, then master's per-type value, then the user's main file.
        opt = Ini("ai_option_1.ini")
        Assert.Equal("8013", opt.GetString("ATTACK_SKILL_TYPE"))
        Assert.Equal("8001", opt.GetString("HEAL_SKILL_TYPE"))
        Assert.Equal("77", opt.GetString("IN_THRESH_FOR_PASSIVE"))
        ' ai_tmpdata.ini keeps its own SPR_TIME of 3 and also gains the value 77 that the user set
        ' in the main file.
        Assert.Equal({"3", "77"}, {Ini("ai_tmpdata.ini").GetString("SPR_TIME"), Ini("ai_tmpdata.ini").GetString("IN_THRESH_FOR_PASSIVE")})
        Assert.Equal("8024", Ini("ai_option_48.ini").GetString("ATTACK_SKILL_TYPE"))
        ' The upgrade must not leave an "ai_option.ini_" file beside the live one.
        Assert.False(File.Exists(Path.Combine(AI, "ai_option.ini_")))
        Dim mob = ReadText("lib/mobname.lua")
        ' An id whose name is stored as nil gets master's name, while a name the user wrote is
        ' kept as it stands.
        Assert.Contains("MobName[1002]=[[ポリン]]", mob)
        Assert.Contains("MobName[1007]=[[マイファブル]]", mob)
        opt = Ini("AlviVel.ini")
        Assert.Equal(10, opt.GetInt("VER_INIT"))
        Assert.Equal("123", opt.GetString("GW_X"))
        ' Coming from version 9, the menu value 301 is kept; the upgrade test in RuleTests shows a
        ' version 6 file getting 405 instead. AUTO_RESTORE is added as 0, the same value Job11
        ' finds after an automatic restore.
        Assert.Equal("301", opt.GetString("MSG_NORMAL_1"))
        Assert.Equal("0", opt.GetString("AUTO_RESTORE"))
    End Sub

    <Fact>
    Sub Job03_StatusDisplay()
        Dim w = Start()
        ' T_T_, T_SPR_ and T_H_ lines are taken as values and never shown. "CommandMain." is shown
        ' apart from the free text "hello".
        File.WriteAllText(Path.Combine(AI, "..", "message.txt"),
                          "Mode_Command" & vbCrLf & "CommandMain." & vbCrLf & "T_T_1002" & vbCrLf & "T_SPR_7" & vbCrLf & "T_H_9" & vbCrLf & "hello" & vbCrLf)
        Pump(500)
        ' ShowArea joins lines with vbCr: the mode line first, then the free text, then the
        ' submode line last.
        Assert.Equal("Mode_Command" & vbCr & "hello" & vbCr & "CommandMain.", w.ShowArea.Text)
        ' Target id 1002 is shown by its name, both as the current target and in the history.
        Assert.Equal("ポリン", w.Tname.Text)
        Assert.Equal("ポリン", w.History.Text)
        Assert.Equal("対象を攻撃", w.Label1.Text)
        ' Mode_Command sets AImode to 2; in RuleTests, Mode_Follow sets it to 1.
        Assert.Equal(2, w.AImode)
        ' The settings window opens on the values just read: T_H_9 selects type index 8 and
        ' T_SPR_7 sets the spin box to 7.
        Drive(Sub() w.Button1.PerformClick(),
              Sub(f)
                  Dim s = CType(f, SettingWin)
                  Assert.Equal(8, s.ComboBox1.SelectedIndex)
                  Assert.Equal(7D, s.NumericUpDown242.Value)
              End Sub)
    End Sub

    <Fact>
    Sub Job04_ChatCommand()
        Dim w = Start()
        Pump(300)
        ' Clicking Label7 writes three Shift-JIS lines to the chat file, and the command line
        ' carries the "AlviVel : " prefix.
        Raise(w.Label7, "OnClick", EventArgs.Empty)
        Dim chatfile = Path.Combine(AI, "..", "..", "Chat", "Chat_AlviVel.txt")
        Assert.Equal("dummy" & vbCrLf & "AlviVel : ！入力 7" & vbCrLf & "FromWatch", File.ReadAllText(chatfile, SJIS))
        Pump(300)
        ' While the chat file exists, the tabs stay disabled.
        Assert.False(w.TabControl1.Enabled)
        ' A fresh file is still there after 300 ms. Once its write time is three seconds old, the
        ' next ticks remove it and enable the tabs again.
        File.SetLastWriteTime(chatfile, DateTime.Now.AddSeconds(-3))
        Pump(400)
        Assert.True(w.TabControl1.Enabled)
        Assert.False(File.Exists(chatfile))
    End Sub

    <Fact>
    Sub Job05_WindowLayout()
        Dim w = Start()
        ' Button2 switches to the wide layout (642 pixels, "<"); pressing it again gives the
        ' narrow one (292, ">"). Closing the window saves the mode and the position.
        w.Button2.PerformClick()
        Assert.Equal(642, w.Width)
        Assert.Equal("<", w.Button2.Text)
        w.Location = New Drawing.Point(40, 50)
        w.Close()
        Dim opt = Ini("AlviVel.ini")
        Assert.Equal("True", opt.GetString("GW_MODE"))
        Assert.Equal("40", opt.GetString("GW_X"))
        ' GW_Y of -30 lies above the screen top, so the next start pulls the window down to Y 0,
        ' while X 40 and the wide mode come back as saved.
        opt.SetRow("GW_Y", "-30", "")
        opt.SaveOpt(Path.Combine(AI, "AlviVel.ini"))
        w = Start()
        Assert.Equal(642, w.Width)
        Assert.Equal(New Drawing.Point(40, 0), w.Location)
        w.Button2.PerformClick()
        Assert.Equal(292, w.Width)
        Assert.Equal(">", w.Button2.Text)
    End Sub

    <Fact>
    Sub Job06_FeedTimer()
        Dim w = Start()
        ' The alert window takes its bounds from AW_X, AW_Y, AW_W and AW_H on the live options, so
        ' it must appear at (120,130) with a size of 60×110.
        For Each kv In {"AW_X=120", "AW_Y=130", "AW_W=60", "AW_H=110"}
            w.MeOpt.SetRow(kv.Split("="c)(0), kv.Split("="c)(1), "")
        Next
        w.CheckBox1.Checked = True
        Pump(300)
        ' Checking CheckBox1 starts a countdown that reads nine minutes and some fifty seconds a
        ' moment later.
        Assert.StartsWith("あと 09 分 5", w.showtime.Text)
        ' Setting the private dtNextfeed field to now through reflection makes the countdown
        ' expire on the next ticks without waiting.
        GetType(MainWin).GetField("dtNextfeed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(w, DateTime.Now)
        Pump(400)
        Dim alert = Application.OpenForms.OfType(Of FAlertWin).Single()
        Assert.True(alert.Visible)
        Assert.Equal(New Drawing.Rectangle(120, 130, 60, 110), alert.Bounds)
        ' Closing the alert only hides it. The same instance stays undisposed, and the countdown
        ' starts again from nine minutes.
        alert.Close()
        Pump(300)
        Assert.False(alert.Visible)
        Assert.False(alert.IsDisposed)
        Assert.StartsWith("あと 09 分 5", w.showtime.Text)
        ' Position setting: the moved window's place and size are saved when 位置設定 is unchecked.
        w.CheckBox1.Checked = False
        ' While CheckBox2 is checked, the alert stays visible so it can be placed, and CheckBox1
        ' is disabled. Unchecking CheckBox2 saves the bounds and hides the alert.
        w.CheckBox2.Checked = True
        Assert.True(alert.Visible)
        Assert.False(w.CheckBox1.Enabled)
        alert.Bounds = New Drawing.Rectangle(300, 200, 80, 120)
        w.CheckBox2.Checked = False
        Dim opt = Ini("AlviVel.ini")
        Assert.Equal({"300", "200", "80", "120"}, {opt.GetString("AW_X"), opt.GetString("AW_Y"), opt.GetString("AW_W"), opt.GetString("AW_H")})
        Assert.False(alert.Visible)
        Assert.True(w.CheckBox1.Enabled)
    End Sub

    <Fact>
    Sub Job07_MercenaryType()
        Dim w = Start()
        w.TabControl1.SelectedTab = w.TabPage6
        ' Index 6 is written as M_TYPE 31 and is selected again on the next start; RuleTests
        ' covers every index.
        w.ComboBox1.SelectedIndex = 6
        w.Button6.PerformClick()
        Assert.Equal("31", Ini("mer_option.ini").GetString("M_TYPE"))
        w.Close()
        Assert.Equal(6, Start().ComboBox1.SelectedIndex)
    End Sub

    <Fact>
    Sub Job08_CompanionSettings()
        Start()
        ' The type file is rewritten after start, so the settings window must read these values
        ' from disk; ai_option.ini still holds everything else.
        WriteText("ai_option_1.ini", "ATTACK_SKILL_LEVEL1 = 3", "LIMITSP_USE_BOOST = 20", "HEAL_SKILL_TYPE = 8001", "BOOST_SKILL_TYPE = 8002",
                  "BOOST_SKILL_TYPE2 = 8023")
        Dim before = {Ini("ai_option.ini"), Ini("ai_option_1.ini")}
        Settings(Sub(s)
            Assert.True(s.TabControl1.Visible)
            Assert.Equal("治癒の手", s.ComboBox401.Text)
            Assert.Equal("緊急回避", s.ComboBox501.Text)
            Assert.Equal(3D, s.NumericUpDown302.Value)
            s.Button3.PerformClick()
        End Sub)
        Dim after = {Ini("ai_option.ini"), Ini("ai_option_1.ini")}
        ' Both files receive the merged set: the main file keeps its values where the type file has none.
        For i As Integer = 0 To 1
            For Each row As DataRow In before(i).Rows
                ' Pass 0 checks the main file and pass 1 the type file. In pass 0, keys the type
                ' file sets are skipped because their saved value may be the type file's; every
                ' other key must come back unchanged.
                If i = 0 And before(1).GetString(row("ID")) <> "" Then Continue For
                Assert.Equal(row("ID") & " = " & row("Value"), row("ID") & " = " & after(i).GetString(row("ID")))
            Next
        Next
        ' LIMITSP_USE_BOOST keeps the 20 written to the type file.
        Assert.Equal("20", after(1).GetString("LIMITSP_USE_BOOST"))
        ' Saving the settings also posts a "！設定" line to the chat file.
        Assert.Contains("AlviVel : ！設定", File.ReadAllText(Path.Combine(AI, "..", "..", "Chat", "Chat_AlviVel.txt"), SJIS))
    End Sub

    <Fact>
    Sub Job09_SkillReplace()
        Start()
        Settings(Sub(s)
            ' Two skill names dropped onto the labels, with level 3, are saved as REPLACE_SKILL1
            ' 8013, REPLACE_MODE1 6 and REPLACE_LEVEL1 3.
            Drop(s.LabelA11, "カプリス")
            Drop(s.LabelA12, "植物探索")
            s.NumericUpDownA11.Value = 3
            s.Button3.PerformClick()
        End Sub)
        Dim opt = Ini("ai_option_1.ini")
        Assert.Equal({"8013", "6", "3"}, {opt.GetString("REPLACE_SKILL1"), opt.GetString("REPLACE_MODE1"), opt.GetString("REPLACE_LEVEL1")})
    End Sub

    <Fact>
    Sub Job10_BackupSlots()
        Start()
        Dim live = Path.Combine(AI, "ai_option.ini")
        Dim original = File.ReadAllText(live)
        ' Settings returns the message texts shown while the action ran, and they are checked in
        ' order at the end.
        Dim shown = Settings(Sub(s)
            s.TabControl1.SelectedTab = s.TabPage7
            Assert.Equal("<<未登録>>", s.RBC03.Text)
            ' RBC02 is the slot stored under backup01. While it is empty, restore and delete are
            ' disabled.
            s.RBC02.Checked = True
            Assert.False(s.BTNC02.Enabled Or s.BTNC03.Enabled)
            s.TBC01.Text = "テスト"
            s.BTNC01.PerformClick()
            Assert.True(File.Exists(Path.Combine(AI, "backup", "backup01", "ai_option_1.ini")))
            ' backup.ini holds one line per slot: "0,<<未登録>>" when empty and "1,name" when filled,
            ' starting with slot 0.
            Assert.StartsWith("0,<<未登録>>" & vbCrLf & "1,テスト" & vbCrLf, ReadText("backup.ini"))
            ' After the live file is overwritten, restoring must bring back the exact original
            ' text.
            File.WriteAllText(live, "VER_INIT = 10" & vbCrLf)
            s.BTNC02.PerformClick()
            Assert.Equal(original, File.ReadAllText(live))
            ' Deleting removes the slot's files and marks its line empty again, which disables
            ' restore and delete once more.
            s.BTNC03.PerformClick()
            Assert.False(File.Exists(Path.Combine(AI, "backup", "backup01", "ai_option.ini")))
            Assert.StartsWith("0,<<未登録>>" & vbCrLf & "0,<<未登録>>" & vbCrLf, ReadText("backup.ini"))
            Assert.False(s.BTNC02.Enabled Or s.BTNC03.Enabled)
        End Sub)
        Assert.Equal({"バックアップしました。", "現在の設定を上書きします。リストアしていいですか？", "リストアしました。",
                      "本当に削除してしていいですか？", "削除しました。"}, shown)
    End Sub

    <Fact>
    Sub Job11_TemporaryRestore()
        ' The first slot stores the original file with IN_THRESH_FOR_PASSIVE 90 and the second a
        ' copy with 50; the live file is then changed to 70.
        Dim w = Start()
        Dim live = Path.Combine(AI, "ai_option.ini")
        Dim original = File.ReadAllText(live)
        Settings(Sub(s)
            s.TabControl1.SelectedTab = s.TabPage7
            s.RBC01.Checked = True
            s.BTNC01.PerformClick()
            File.WriteAllText(live, original.Replace("IN_THRESH_FOR_PASSIVE = 90", "IN_THRESH_FOR_PASSIVE = 50"))
            s.RBC02.Checked = True
            s.BTNC01.PerformClick()
            s.RBC01.Checked = True
            ' Switching the radio buttons refreshes the buttons, and BTNC04 is enabled for the
            ' filled second slot.
            s.RBC02.Checked = True
            Assert.True(s.BTNC04.Enabled)
            File.WriteAllText(live, original.Replace("IN_THRESH_FOR_PASSIVE = 90", "IN_THRESH_FOR_PASSIVE = 70"))
            s.NUMC01.Value = 2
            ' BTNC04 restores the selected slot for NUMC01 hours: the screen shows 50, and the
            ' label shows the due time two hours ahead to the minute.
            s.BTNC04.PerformClick()
            Assert.Equal(50D, s.NumericUpDown101.Value)
            Assert.Equal(DateTime.Now.AddHours(2).ToString("yyyy/MM/dd HH:mm"), s.LblC04.Text)
        End Sub)
        ' AUTO_RESTORE holds the due time as ticks, which must fall in the minute before now plus
        ' two hours.
        Dim ticks = Ini("AlviVel.ini").GetInt64("AUTO_RESTORE")
        Assert.InRange(ticks, DateTime.Now.AddHours(2).AddMinutes(-1).Ticks, DateTime.Now.AddHours(2).Ticks)
        Pump(300)
        ' Before the due time, the timer leaves the restored value of 50 in place.
        Assert.Contains("IN_THRESH_FOR_PASSIVE = 50", File.ReadAllText(live))
        ' The hours have passed: slot 1 comes back by itself.
        w.MeOpt.SetRow("AUTO_RESTORE", DateTime.Now.AddSeconds(-1).Ticks.ToString, "")
        Pump(400)
        Assert.Equal(original, File.ReadAllText(live))
        Assert.Equal("0", Ini("AlviVel.ini").GetString("AUTO_RESTORE"))
    End Sub

    <Fact>
    Sub Job12_MonsterLearningEditor()
        Dim w = Start()
        ' Three ids are written, yet the table holds seven rows. The grid shows one row more, the
        ' line for adding a new row.
        WriteText("vs_enemy_1.ini", "1002 = 10321 , 3 , 21105 , 50", "1007 = 0 , 0 , 5 , 0", "1500 = 0 , 1 , 3 , 0")
        Dim shown = Drive(Sub() w.Button3.PerformClick(),
              Sub(f)
                  Dim ee = CType(f, EnemyEdit)
                  ee.ComboBox2.SelectedIndex = 0
                  ee.BLoad.PerformClick()
                  Assert.Equal(w.Enemy.Rows.Count + 1, ee.dg2.Rows.Count)
                  Assert.Equal(7, w.Enemy.Rows.Count)
                  ee.TextBox1.Text = "ファブル"
                  ' Button4 searches for the name text and selects the row for 1007.
                  ee.Button4.PerformClick()
                  Dim row = ee.dg2.SelectedRows(0)
                  Assert.Equal("1007", row.Cells(0).Value.ToString())
                  ee.dg2.CurrentCell = row.Cells(2)
                  ee.dg2.BeginEdit(True)
                  ' Priority 12 is refused with the 0 to 9 message and the cell keeps 5; the value
                  ' 8 is then accepted.
                  ee.dg2.EditingControl.Text = "12"
                  ee.dg2.CurrentCell = row.Cells(3)
                  Assert.Equal("5", row.Cells(2).Value.ToString())
                  ee.dg2.EditingControl.Text = "8"
                  ee.dg2.CurrentCell = row.Cells(3)
                  Assert.Equal("8", row.Cells(2).Value.ToString())
                  ' Ctrl+C / Ctrl+V copy the priority to 1002; Delete empties 1500's skill level, which drops it from the file.
                  ee.dg2.CurrentCell = row.Cells(2)
                  ' The copied priority 8 becomes the last digit of 1002's third field, so 21105
                  ' is saved as 21108.
                  Raise(ee.dg2, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.C))
                  ee.dg2.CurrentCell = ee.dg2(2, 0)
                  Raise(ee.dg2, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.V))
                  ee.dg2.CurrentCell = ee.dg2(6, 6)
                  Raise(ee.dg2, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                  ee.BSave.PerformClick()
              End Sub)
        ' The refused 12 is the only message shown during the edits.
        Assert.Equal({"0 から9 の値を設定してください。"}, shown)
        Assert.Equal("1002 = 10321 , 3 , 21108 , 50" & vbCrLf & "1007 = 0 , 0 , 8 , 0" & vbCrLf, ReadText("vs_enemy_1.ini"))
        ' The dropped id 1500 still keeps a nil name entry in mobname.lua.
        Assert.Contains("MobName[1500]=[[nil]]", ReadText("lib/mobname.lua"))
        Assert.Contains("AlviVel : ！設定", File.ReadAllText(Path.Combine(AI, "..", "..", "Chat", "Chat_AlviVel.txt"), SJIS))
    End Sub

    <Fact>
    Sub Job13_CopyToEvolvedType()
        Start()
        WriteText("vs_enemy_1.ini", "1002 = 10321 , 3 , 21105 , 50")
        ' Index 0 copies vs_enemy_1 to vs_enemy_9 after one confirmation. Index 8 asks for the
        ' target in a list, and entry 2 writes vs_enemy_50.
        Assert.Equal({"現在の学習データを、進化先ホムデータに適用します。よろしいですか？", "コピーしました。"}, CopyLearning(0, Nothing))
        Assert.Equal(ReadText("vs_enemy_1.ini"), ReadText("vs_enemy_9.ini"))
        Dim shown = CopyLearning(8, Nothing, Sub(d)
                                                 d.ListBox1.SelectedIndex = 2
                                                 d.Button1.PerformClick()
                                             End Sub)
        Assert.Equal({"コピーしました。"}, shown)
        Assert.Equal(ReadText("vs_enemy_9.ini"), ReadText("vs_enemy_50.ini"))
    End Sub

    <Fact>
    Sub Job14_FriendList()
        Dim w = Start()
        ' The third and fourth fields are flags. The grid shows three rows: the two friends plus
        ' the new-row line.
        WriteText("friend.ini", "100,太郎,1,,", "200,花子,,1,")
        Drive(Sub() w.Button5.PerformClick(),
              Sub(f)
                  Dim fw = CType(f, FriendWin)
                  Assert.Equal(3, fw.dg1.Rows.Count)
                  Assert.Equal("花子", fw.dg1(1, 1).Value)
                  fw.dg1.CurrentCell = fw.dg1(1, 0)
                  fw.dg1.BeginEdit(True)
                  fw.dg1.EditingControl.Text = "次郎"
                  fw.dg1.CurrentCell = fw.dg1(1, 1)
                  ' Button2 deletes the row of the current cell (花子), so only the renamed first
                  ' friend is saved.
                  fw.Button2.PerformClick()
                  fw.BSave.PerformClick()
              End Sub)
        Assert.Equal("100,次郎,1,," & vbCrLf, ReadText("friend.ini"))
        Assert.Contains("AlviVel : ！設定", File.ReadAllText(Path.Combine(AI, "..", "..", "Chat", "Chat_AlviVel.txt"), SJIS))
    End Sub

    <Fact>
    Sub Job15_CommandMenuEditor()
        Dim w = Start()
        w.TabControl1.SelectedTab = w.TabPage5
        Drive(Sub() w.Button4.PerformClick(),
              Sub(f)
                  Dim c = CType(f, ComEdit)
                  Assert.Equal("Command Shift", c.L01.Text)
                  ' ListBox2 index 2 fills ListBox1 with commands that can be dropped onto a menu
                  ' label.
                  c.ListBox2.SelectedIndex = 2
                  Assert.Contains("対象を攻撃", c.ListBox1.Items.Cast(Of String))
                  Drop(c.L01, "対象を攻撃")
                  c.Button1.PerformClick()
                  c.Button3.PerformClick()
                  Assert.Equal("Command Shift", c.L01.Text)
              End Sub)
        ' After Button1 and Button3, all three files hold the dropped command (301, CmdAttack),
        ' while L01 reads "Command Shift" again.
        Assert.Equal("301", Ini("cmdtable.txt").GetString("L01"))
        Assert.Equal("301", Ini("AlviVel.ini").GetString("MSG_NORMAL_1"))
        Assert.Contains("CMD_TABLE[1][1] = { func = CmdAttack , param = 0 }", ReadText("initMenu.lua"))
    End Sub

    <Fact>
    Sub Job16_DebugTestButton()
        Dim w = Start()
        w.TabControl1.SelectedTab = w.TabPage3
        ' PerformClick does nothing on a hidden button, so Btest is shown first. The click sets
        ' AUTO_RESTORE between nine and ten seconds ahead.
        w.Btest.Visible = True
        w.Btest.PerformClick()
        Assert.InRange(Ini("AlviVel.ini").GetInt64("AUTO_RESTORE"), DateTime.Now.AddSeconds(9).Ticks, DateTime.Now.AddSeconds(10).Ticks)
    End Sub

    <Fact>
    Sub Job17_DigitOfNumber()
        ' Column 0 gives 7, the last digit of 4567, and column 2 gives 6, its tens digit.
        Assert.Equal(6, tomoselib.getvalue_col(4567, 2))
        Assert.Equal(7, tomoselib.getvalue_col(4567, 0))
    End Sub

    <Fact>
    Sub Job18_ExtentOfFilledGrid()
        ' Width is 2 even though the first row fills three cells and the second only two. Height
        ' is 2 because the all-blank third row is not counted.
        Dim g As New TDataGridView With {.ColumnCount = 4, .AllowUserToAddRows = False}
        g.Rows.Add("a", "b", "c", "")
        g.Rows.Add("d", "e", "", "")
        g.Rows.Add("", "", "", "")
        Assert.Equal(2, g.GetWidth())
        Assert.Equal(2, g.GetHeight())
        ' A grid filled to its last column, with the blank line for a new row below.
        g = New TDataGridView With {.ColumnCount = 2}
        g.Rows.Add("a", "b")
        g.Rows.Add("c", "d")
        Assert.Equal(2, g.GetWidth())
        ' The new-row line below the data is not counted in the height.
        Assert.Equal(2, g.GetHeight())
    End Sub
End Class
