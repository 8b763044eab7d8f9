''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests
    Inherits AITest

    ''' <summary>
    ''' message.txt sits one folder above the AI folder, as in Job01.
    ''' </summary>
    ReadOnly Property Message As String
        Get
            Return Path.Combine(AI, "..", "message.txt")
        End Get
    End Property

    ''' <summary>
    ''' Two start and close cycles must write a byte-identical AlviVel.ini: header, VER_INIT first,
    ''' and a blank line before the MSG_ group.
    ''' </summary>
    <Fact>
    Sub SettingsFile_ReadBackAsWritten()
        Start().Close()
        Dim first = ReadText("AlviVel.ini")
        Assert.StartsWith("# AlviVel iniデータ" & vbCrLf & "VER_INIT = 10" & vbCrLf, first)
        Assert.Contains("GW_MODE = False" & vbCrLf & vbCrLf & "MSG_NORMAL = Mode_Normal" & vbCrLf, first)
        Start().Close()
        Assert.Equal(first, ReadText("AlviVel.ini"))
    End Sub

    <Fact>
    Sub Upgrade_OnlyFromOlderVersions_OldMenusReset()
        ' An ai_option.ini already at version 10 is left exactly as written. An AlviVel.ini from
        ' version 6 keeps GW_X, but its menu value returns to 405.
        WriteText("ai_option.ini", "VER_INIT = 10", "IN_THRESH_FOR_PASSIVE = 77")
        WriteText("AlviVel.ini", "VER_INIT = 6", "GW_X = 123", "MSG_NORMAL_1 = 301")
        Start()
        Assert.Equal("VER_INIT = 10" & vbCrLf & "IN_THRESH_FOR_PASSIVE = 77" & vbCrLf, ReadText("ai_option.ini"))
        Dim opt = Ini("AlviVel.ini")
        Assert.Equal({"10", "123", "405"}, {opt.GetString("VER_INIT"), opt.GetString("GW_X"), opt.GetString("MSG_NORMAL_1")})
    End Sub

    <Fact>
    Sub Message_LinesColoursSubmodeAndHistory()
        Dim w = Start()
        ' The lines Mode_Command, blank, LearningMode., A and AddFriend_ALL show as Mode_Command,
        ' AddFriend_ALL, A, LearningMode.: the blank line is dropped, the free text is reversed
        ' and the submode comes last.
        File.WriteAllText(Message, String.Join(vbCrLf, "Mode_Command", "", "LearningMode.", "A", "AddFriend_ALL"))
        Pump(400)
        Assert.Equal("Mode_Command" & vbCr & "AddFriend_ALL" & vbCr & "A" & vbCr & "LearningMode.", w.ShowArea.Text)
        ' The LearningMode. submode turns the area PaleVioletRed and changes Label1; Mode_Follow
        ' brings back White and AImode 1.
        Assert.Equal(Drawing.Color.PaleVioletRed, w.ShowArea.BackColor)
        Assert.Equal("能動/受動切替", w.Label1.Text)
        File.WriteAllText(Message, "Mode_Follow" & vbCrLf & "DelFriend_ALL")
        Pump(400)
        Assert.Equal(Drawing.Color.White, w.ShowArea.BackColor)
        Assert.Equal(1, w.AImode)
        ' The history keeps the last 10 distinct targets; unknown ids show as the id.
        For Each id In {1002, 1002, 1007, 1031, 1049, 1063, 1113, 1101, 1102, 1103, 1104, 1105}
            File.WriteAllText(Message, "Mode_Normal" & vbCrLf & "T_T_" & id)
            Pump(250)
        Next
        Assert.Equal(String.Join(vbCrLf, "ファブル", "ポポリン", "ピッキ", "ルナティック", "ドロップス", "1101", "1102", "1103", "1104", "1105"), w.History.Text)
    End Sub

    <Fact>
    Sub Layout_PulledInsideScreen_Vertical()
        Start().Close()
        Dim opt = Ini("AlviVel.ini")
        ' X 99999 is pulled back onto the screen so that Left equals the working width minus 355.
        ' GW_WIN 1 gives the vertical layout, 168 tall, or 288 expanded with "△".
        opt.SetRow("GW_X", "99999", "")
        opt.SetRow("GW_WIN", "1", "")
        opt.SaveOpt(Path.Combine(AI, "AlviVel.ini"))
        Dim w = Start()
        Assert.Equal(Screen.GetWorkingArea(w).Width - 355, w.Left)
        Assert.Equal(168, w.Height)
        w.Button2.PerformClick()
        Assert.Equal(288, w.Height)
        Assert.Equal("△", w.Button2.Text)
        w.Button2.PerformClick()
        Assert.Equal(168, w.Height)
    End Sub

    <Fact>
    Sub Mercenary_EveryTypeSavedAndSelectedAgain()
        ' expected(i) is the M_TYPE for combo index i. Running.Close shuts the second window each
        ' round, so each round begins with a fresh start.
        Dim expected = {"0", "101", "11", "12", "1", "2", "31", "32", "201", "202", "203"}
        For i As Integer = 0 To 10
            Dim w = Start()
            w.TabControl1.SelectedTab = w.TabPage6
            w.ComboBox1.SelectedIndex = i
            w.Button6.PerformClick()
            Assert.Equal(expected(i), Ini("mer_option.ini").GetString("M_TYPE"))
            w.Close()
            Assert.Equal(i, Start().ComboBox1.SelectedIndex)
            Running.Close()
        Next
    End Sub

    <Fact>
    Sub MonsterTable_PacksClampsAndFillsNames()
        ' 10321, 3, 21105 and 50 unpack into thirteen columns, with SBlock 2 and Priority 5 taken
        ' from the first and last digits of 21105.
        WriteText("vs.ini", "1002 = 10321 , 3 , 21105 , 50")
        Dim t As New cEnemy
        t.LoadOpt(Path.Combine(AI, "vs.ini"))
        Dim r = t.Rows.Find(1002)
        Assert.Equal({"1", "2", "3", "0", "1", "1", "1", "5", "0", "1", "1", "2", "50"},
                     From c In {"Skill", "SLevel", "vCast", "STimes", "SArea", "Active", "CC", "Priority", "Same", "First", "SSelect", "SBlock", "SRate"} Select CStr(r(c)))
        r("Priority") = "12"
        r("SRate") = "150"
        t.SaveOpt(Path.Combine(AI, "vs.ini"))
        ' Priority 12 leaves 21105 unchanged, and SRate 150 is written as 0.
        Assert.Equal("1002 = 10321 , 3 , 21105 , 0" & vbCrLf, ReadText("vs.ini"))
        ' Names from master fill only the ids that have none.
        WriteText("m.lua", "MobName[1002]=[[nil]]", "MobName[1007]=[[マイファブル]]")
        t.LoadMobname(Path.Combine(AI, "m.lua"), 0)
        Assert.True(t.LoadMobname(Path.Combine(AI, "master", "mobname.lua"), 1))
        ' An id with no name, 1234, returns the id itself.
        Assert.Equal({"ポリン", "マイファブル", "1234"}, {t.GetMobname("1002"), t.GetMobname("1007"), t.GetMobname("1234")})
    End Sub

    <Fact>
    Sub FriendTable_OnlyOneSetsAFlag()
        ' The comment line is skipped. Only "1" sets a flag, so "x" counts as unset, and the short
        ' line "3,c" gets empty flags. Every row is saved as five fields.
        WriteText("f.ini", "-- friends", "1,a,1,,", "2,b,x,1,", "3,c")
        Dim t As New cFriend
        Assert.True(t.LoadIni(Path.Combine(AI, "f.ini")))
        Assert.Equal({True, False, False}, From r As DataRow In t.Rows Select CBool(r("LOCK")))
        Assert.Equal({False, True, False}, From r As DataRow In t.Rows Select CBool(r("AUTO")))
        t.SaveIni(Path.Combine(AI, "f.ini"))
        Assert.Equal("1,a,1,," & vbCrLf & "2,b,,1," & vbCrLf & "3,c,,," & vbCrLf, ReadText("f.ini"))
        Assert.False(t.LoadIni(Path.Combine(AI, "none.ini")))
    End Sub

    <Fact>
    Sub CommandList_FirstEntryWins()
        ' For the duplicate id 101 the first line is kept; the line without a comma is skipped but
        ' the load still succeeds. An unknown id gives an empty string.
        WriteText("c.txt", "-- ID,Method,Prm,Name,Text", "101,CmdA,1,first,t", "101,CmdB,2,second,t", "no comma")
        Dim t As New cCom
        Assert.True(t.LoadOpt(Path.Combine(AI, "c.txt")))
        Assert.Equal({"first", "CmdA", ""}, {t.GetString("101", "Name"), t.GetString("101", "Method"), t.GetString("102", "Name")})
    End Sub

    <Fact>
    Sub BackupSlot_HoldsEveryListedFile_AsksBeforeOverwriting()
        Start()
        For Each n In {1, 16, 48, 52}
            WriteText("vs_enemy_" & n & ".ini", "1002 = 0 , 0 , 0 , 0")
        Next
        WriteText("friend.ini", "1,a,,,")
        Dim slot = Path.Combine(AI, "backup", "backup03")
        ' On a fresh slot, backupFiles(3,1) returns 0 and fills backup03 with the main file, four
        ' vs_enemy files and 21 type files (1 to 16 and 48 to 52). friend.ini is not included.
        Assert.Equal(0, FileManager.backupFiles(3, 1))
        Dim expected = {"ai_option.ini", "vs_enemy_1.ini", "vs_enemy_16.ini", "vs_enemy_48.ini", "vs_enemy_52.ini"}.Concat(
            Enumerable.Range(1, 16).Concat(Enumerable.Range(48, 5)).Select(Function(n) "ai_option_" & n & ".ini"))
        Assert.Equal(expected.OrderBy(Function(x) x), Directory.GetFiles(slot).Select(Function(x) Path.GetFileName(x)).OrderBy(Function(x) x))
        WriteText("ai_option.ini", "VER_INIT = 10")
        ' When the slot already holds data, backupFiles asks before overwriting. Cancel returns 1
        ' and leaves the old copy in place.
        Dim shown = Drive(Sub() Assert.Equal(1, FileManager.backupFiles(3, 1)), answers:={"Cancel"})
        Assert.Equal({"バックアップデータが存在します。上書きしていいですか？"}, shown)
        Assert.NotEqual(ReadText("ai_option.ini"), File.ReadAllText(Path.Combine(slot, "ai_option.ini"), SJIS))
        FileManager.deleteBackup(3)
        Assert.Empty(Directory.GetFiles(slot))
    End Sub

    <Fact>
    Sub Settings_OpensOnVariantType_MissingTypeFile_BoostSpLimit()
        Dim w = Start()
        File.Delete(Path.Combine(AI, "ai_option_2.ini"))
        ' T_H_50 opens the settings window on index 18. The SP value of 1234 is saved to
        ' ai_option_50.ini with LIMIT_MIN_SP_ATTACKSKILL 10.
        File.WriteAllText(Message, "Mode_Normal" & vbCrLf & "T_H_50")
        Pump(400)
        Drive(Sub() w.Button1.PerformClick(),
              Sub(f)
                  Dim s = CType(f, SettingWin)
                  Assert.Equal(18, s.ComboBox1.SelectedIndex)
                  Assert.Equal("ニードルオブパラライズ", s.ComboBox301.Text)
                  s.NumericUpDown911.Value = 1234
                  s.Button3.PerformClick()
                  s.ComboBox1.SelectedIndex = 1
                  s.Button2.PerformClick()
                  ' A missing type file shows its name in the status label, disables Button3 and
                  ' keeps Cover shown.
                  Assert.Equal("ai_option_2.ini ファイルがありません。", s.StatusLabel.Text)
                  Assert.False(s.Button3.Enabled Or Not s.Cover.Visible)
                  ' A chat settings file that cannot be read stops the load as well.
                  File.WriteAllText(Path.Combine(AI, "chatdata.txt"), "")
                  s.ComboBox1.SelectedIndex = 0
                  s.Button2.PerformClick()
                  Assert.False(s.Button3.Enabled Or Not s.Cover.Visible)
              End Sub)
        Dim opt = Ini("ai_option_50.ini")
        Assert.Equal({"1234", "10"}, {opt.GetString("LIMITSP_USE_BOOST"), opt.GetString("LIMIT_MIN_SP_ATTACKSKILL")})
    End Sub

    <Fact>
    Sub AutoRestore_WaitsWhileSettingsOpen()
        Dim w = Start()
        WriteText("backup/backup00/ai_option.ini", "VER_INIT = 10", "IN_THRESH_FOR_PASSIVE = 50")
        ' An overdue restore does not run while the settings window is open; it runs after the
        ' window closes.
        w.MeOpt.SetRow("AUTO_RESTORE", DateTime.Now.AddSeconds(-1).Ticks.ToString, "")
        Drive(Sub() w.Button1.PerformClick(),
              Sub(f)
                  Pump(400)
                  Assert.DoesNotContain("IN_THRESH_FOR_PASSIVE = 50", ReadText("ai_option.ini"))
              End Sub)
        Pump(400)
        Assert.Contains("IN_THRESH_FOR_PASSIVE = 50", ReadText("ai_option.ini"))
    End Sub

    <Fact>
    Sub MonsterEditor_SearchKeys_MissingFile()
        Dim w = Start()
        WriteText("vs_enemy_1.ini", "1002 = 10321 , 3 , 21105 , 50")
        Dim shown = Drive(Sub() w.Button3.PerformClick(),
              Sub(f)
                  Dim ee = CType(f, EnemyEdit)
                  ee.ComboBox2.SelectedIndex = 1
                  ee.BLoad.PerformClick()
                  ' vs_enemy_2.ini is missing, so the status label names it and BSave stays
                  ' disabled.
                  Assert.Equal("vs_enemy_2.ini ファイルがありません。", ee.StatusLabel.Text)
                  Assert.False(ee.BSave.Enabled)
                  ee.ComboBox2.SelectedIndex = 0
                  ee.BLoad.PerformClick()
                  Dim hits As New List(Of Integer)
                  Dim press = Sub(c As Control, k As Keys)
                                  Raise(c, "OnKeyDown", New KeyEventArgs(k))
                                  hits.Add(ee.dg2.SelectedRows(0).Index)
                              End Sub
                  ee.TextBox1.Text = "1002"
                  press(ee.TextBox1, Keys.Enter)
                  ee.TextBox1.Text = "ポ"
                  press(ee.TextBox1, Keys.F3)
                  press(ee.dg2, Keys.Shift Or Keys.F3)
                  press(ee.dg2, Keys.F3)
                  press(ee.TextBox1, Keys.Enter)
                  press(ee.TextBox1, Keys.Enter)
                  ' Enter on "1002" selects row 0, and F3 on "ポ" moves on to row 2. Shift+F3 goes
                  ' back to 0 and F3 returns to 2. Enter then stays on 2, and the next Enter
                  ' passes the end, shows the end message and starts again at row 0.
                  Assert.Equal({0, 2, 0, 2, 2, 0}, hits)
              End Sub)
        Assert.Equal({"リストの最後まで検索しました。"}, shown)
    End Sub

    <Fact>
    Sub MonsterEditor_RefusesNonIntegersAndOtherChoices_SearchesNamesAsText()
        Dim w = Start()
        WriteText("vs_enemy_1.ini", "1002 = 10321 , 3 , 21105 , 50", "1500 = 0 , 1 , 3 , 0")
        Dim shown = Drive(Sub() w.Button3.PerformClick(),
              Sub(f)
                  Dim ee = CType(f, EnemyEdit)
                  ee.ComboBox2.SelectedIndex = 0
                  ee.BLoad.PerformClick()
                  ' In column 2, 1.5 is refused with the 0 to 9 message; column 10 accepts only 0,
                  ' 1 or 2, so 7 is refused. CancelEdit discards each entry.
                  For Each edit In {"2:1.5", "10:7"}
                      ee.dg2.CurrentCell = ee.dg2(CInt(edit.Split(":"c)(0)), 0)
                      ee.dg2.BeginEdit(True)
                      ee.dg2.EditingControl.Text = edit.Split(":"c)(1)
                      ee.dg2.CurrentCell = ee.dg2(1, 0)
                      ee.dg2.CancelEdit()
                  Next
                  ' The opening parenthesis is matched as plain text and finds the row for 1500.
                  ee.TextBox1.Text = "(不明"
                  Raise(ee.TextBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                  Assert.Equal("1500", ee.dg2.SelectedRows(0).Cells(0).Value.ToString())
              End Sub)
        Assert.Equal({"0 から9 の値を設定してください。", "0（スキル１）、 1（スキル２）、2（スキル１，２ランダム）のいずれかを設定してください。"}, shown)
    End Sub

    <Fact>
    Sub FriendList_NewRowDeletesNothing_FailedLoadLocksSave()
        Dim w = Start()
        WriteText("friend.ini", "100,太郎,1,,")
        Drive(Sub() w.Button5.PerformClick(),
              Sub(f)
                  Dim fw = CType(f, FriendWin)
                  fw.dg1.ClearSelection()
                  ' Button2 with only a new-row cell selected deletes nothing. A file with name
                  ' and id swapped fails to load, and BSave is disabled.
                  fw.dg1(1, 1).Selected = True
                  fw.Button2.PerformClick()
                  WriteText("friend.ini", "太郎,100,1,,")
                  fw.BLoad.PerformClick()
                  Assert.False(fw.BSave.Enabled)
              End Sub)
    End Sub

    <Fact>
    Sub EvolvedCopy_StopsOnCancel_NoChoice_KeptTarget()
        Start()
        WriteText("vs_enemy_9.ini", "1002 = 10321 , 3 , 21105 , 50")
        WriteText("vs_enemy_50.ini", "1007 = 0 , 0 , 5 , 0")
        ' Cancelling, pressing Button1 with no choice and declining the overwrite each stop the
        ' copy, so vs_enemy_50.ini keeps its old line.
        Dim shown = CopyLearning(8, {"Cancel", "OK"}, Sub(d) d.Button2.PerformClick(), Sub(d) d.Button1.PerformClick(),
                                 Sub(d)
                                     d.ListBox1.SelectedIndex = 2
                                     d.Button1.PerformClick()
                                 End Sub)
        Assert.Equal({"中止します。", "中止します。", "進化先データがすでに存在します。上書きしてもよいですか？", "中止します。"}, shown)
        Assert.Equal("1007 = 0 , 0 , 5 , 0" & vbCrLf, ReadText("vs_enemy_50.ini"))
    End Sub
End Class
