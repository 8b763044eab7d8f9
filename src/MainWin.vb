' Main window that keeps a folder of option, lua and text files in step with copies under its
' "master" subfolder, then polls a message file to show the current mode, target and button
' labels. Form1_Load fixes the working folder, copies or merges missing or outdated files from
' master, and loads them into shared objects: MeOpt for this window's layout, label ids and paths,
' AIOpt and MerOpt. It then hands these objects to the sub-windows and starts the Interval timer.
' Each tick re-reads message.txt when its write time changes, turning lines into cItem entries in
' lItems, and UpdateMessage and UpdateHelp refresh the display and the nine labels. Sub-windows
' open modally; any moved position is written back to MeOpt, and an AUTO_RESTORE tick count in
' MeOpt triggers a file restore.
Imports System.IO

Public Class MainWin
    ''' <summary>
    ''' Scratch holder for the ai option files. UpdateTargetinifile and UpdateAIiniFiles clear and
    ''' reload it for every merge, and Form1_Load reuses it to compare versions, so after loading it
    ''' holds whichever file was read last.
    ''' </summary>
    Public AIOpt As New cOpt
    Public Enemy As New cEnemy
    Public chat As New chatdata
    Public ComList As New cCom
    ''' <summary>
    ''' Settings for this window: layout, sub-window positions, label id lists, paths and
    ''' AUTO_RESTORE. SettingWin and ComEdit receive this same object in Form1_Load.
    ''' </summary>
    Public MeOpt As New cOpt
    ''' <summary>
    ''' Holds mer_option.ini. Its M_TYPE value is mapped to a ComboBox1 index in Form1_Load and
    ''' mapped back in Button6_Click.
    ''' </summary>
    Public MerOpt As New cOpt
    Public FList As New cFriend

    Public cFMan As New FileManager

    ''' <summary>
    ''' Set from "T_H_&lt;n&gt;" message lines in UpdateMessage and passed to SettingWin and
    ''' EnemyEdit each time they open. It stays 0 until such a line arrives.
    ''' </summary>
    Dim homid As Integer = 0
    ''' <summary>
    ''' Set from "T_SPR_&lt;n&gt;" lines and reset to 0 whenever a new "T_H_" line is processed, so
    ''' it always belongs to the latest homid.
    ''' </summary>
    Dim spr As Integer = 0

    ''' <summary>
    ''' Set by UpdateHelp: 0 for the normal list, 1 for follow, 2 for the command main list and 3
    ''' for the learning list.
    ''' </summary>
    Public AImode As Integer

    Private DebugMode As Boolean
    ''' <summary>
    ''' Working folder, always ending in a backslash, because every file path below is built by
    ''' plain concatenation onto it.
    ''' </summary>
    Private sFpath As String
    ''' <summary>
    ''' True while Button2 has the window expanded. It is saved as GW_MODE on closing and replayed
    ''' at load through Button2_Click.
    ''' </summary>
    Private ShowMode As Boolean
    ''' <summary>
    ''' Last write time seen on message.txt. Interval_Tick compares against it to decide whether to
    ''' parse again.
    ''' </summary>
    Private dtLastTime As DateTime
    ''' <summary>
    ''' First line of message.txt, the current mode string. UpdateMessage also uses it as the first
    ''' line of the display.
    ''' </summary>
    Private sState As String

    ''' <summary>
    ''' "LearningMode." or "CommandMain." taken from the body of message.txt. It survives later
    ''' parses only while sState is "Mode_Command".
    ''' </summary>
    Private subState As String

    ''' <summary>
    ''' One cItem per non-empty line after the first of message.txt. It is rebuilt on each parse and
    ''' pruned in UpdateMessage when an item reports isLimit.
    ''' </summary>
    Private lItems As New List(Of cItem)
    Private wItems As New List(Of cItem)

    ''' <summary>
    ''' Up to the last 10 target names, without consecutive repeats, shown in the History box.
    ''' </summary>
    Private eHistory As New List(Of String)

    Private wAiOpt As New OptEdit
    Private wAiEasyOpt As New SettingWin
    Private wEnemyEdit As New EnemyEdit
    Private wAlert As New FAlertWin
    Private wCom As New ComEdit
    Private wFriend As New FriendWin

    ''' <summary>
    ''' Time of the next alert popup. A value 10 years ahead means "off", since Interval_Tick only
    ''' counts down when fewer than 2 hours remain.
    ''' </summary>
    Dim dtNextfeed As DateTime
    Dim iOptVer As Integer
    ''' <summary>
    ''' Three by six table. Form1_Load fills columns 1 to 3 with the mode key as written in
    ''' message.txt (row 0) and its Japanese label (row 1).
    ''' </summary>
    Dim data_state(2, 5) As String

    Private Function isDebug() As Boolean
        Return DebugMode
    End Function
    ''' <summary>
    ''' Merges one ai option file with its master copy and saves the result under the same name.
    ''' Master keys come in after the base file, and the user's previous values are loaded last so
    ''' they win. ai_option.ini_ is read as the base; UpdateAIiniFiles creates it before calling
    ''' here. master\f must exist, or File.Copy throws. File.Move throws if a leftover f_ already
    ''' exists.
    ''' </summary>
    Public Sub UpdateTargetinifile(ByVal f As String)
        ' 更新ターゲットファイル（f）が存在していない場合
        If Not File.Exists(sFpath & f) Then
            ' 新規ファイルとしてマスターから複製
            File.Copy(sFpath & "master\" & f, sFpath & f)
            ' A missing file is copied straight from master with no merge, and AIOpt is left
            ' untouched.
            Exit Sub
        End If
        ' 更新ターゲットファイル（f）を一旦リネーム
        File.Move(sFpath & f, sFpath & f & "_")
        ' 更新ターゲットファイル（f）を新規ファイルとしてマスターから複製
        File.Copy(sFpath & "master\" & f, sFpath & f)
        ' Clearing first keeps keys from the previously merged file out of this one.
        AIOpt.Clear()
        AIOpt.LoadOpt(sFpath & "ai_option.ini_")
        ' マスターから複製した新ファイル（f）のデータをオプションデータに上書き
        AIOpt.LoadOpt(sFpath & f)
        ' 直前のfファイルが一旦リネームされているので、その内容を上書き（若い臨時data）
        AIOpt.LoadOpt(sFpath & f & "_")
        ' 新しいファイルに書き込み
        AIOpt.SaveOpt(sFpath & f)
        ' 旧ファイルは削除
        File.Delete(sFpath & f & "_")
    End Sub
    ''' <summary>
    ''' Runs when master's VER_INIT is higher than the user's. The user's ai_option.ini is renamed
    ''' to ai_option.ini_ and a fresh master copy takes its place. Master is loaded first and then
    ''' the old file, so user values survive while new keys are added. VER_INIT is then stamped with
    ''' newver so Form1_Load's check will not fire again. For example, master 5 and user 3 give
    ''' newver "5". ai_option.ini_ must stay until every UpdateTargetinifile call has read it.
    ''' </summary>
    Private Sub UpdateAIiniFiles(ByVal newver As String)
        Dim f As String
        ' マスタファイルの内容をいったんrenameして取り込み開始
        File.Move(sFpath & "ai_option.ini", sFpath & "ai_option.ini_")
        File.Copy(sFpath & "master\" & "ai_option.ini", sFpath & "ai_option.ini")
        ' ai_option.iniのみ優先してロード
        AIOpt.Clear()
        AIOpt.LoadOpt(sFpath & "ai_option.ini")
        AIOpt.LoadOpt(sFpath & "ai_option.ini_")
        '新しいefun,vfunバージョンを記録
        AIOpt.SetRow("VER_INIT", newver, "")
        AIOpt.SaveOpt(sFpath & "ai_option.ini")
        'スキルid番号のファイルをアップデート
        '1-16
        For i As Integer = 1 To 16
            f = "ai_option_" & i.ToString & ".ini"
            UpdateTargetinifile(f)
        Next
        '48-52
        For i As Integer = 48 To 52
            f = "ai_option_" & i.ToString & ".ini"
            UpdateTargetinifile(f)
        Next
        '＊＊＊その他＊＊＊
        '１ファイル：タイムスタンプチェック、臨時値用
        f = "ai_tmpdata.ini"
        UpdateTargetinifile(f)
        'マスタファイル削除
        File.Delete(sFpath & "ai_option.ini_")
    End Sub
    ''' <summary>
    ''' Fills MeOpt with default rows; it is called by Form1_Load when the settings file is missing
    ''' or its VER_INIT is below iOptVer. Sub-window defaults centre each window on the primary
    ''' screen using fixed sizes. For example, at 1920 x 1080 GWS gets ((1920-686)/2, (1080-522)/2)
    ''' = (617, 279). "/" is floating division in VB, so an odd difference gives a value ending in
    ''' ".5".
    ''' </summary>
    Private Sub UpdateGWiniFiles()
        '現在のディスプレイサイズを取得
        Dim intMyDisp_Height As Integer = Screen.PrimaryScreen.Bounds.Height
        Dim intMyDisp_Width As Integer = Screen.PrimaryScreen.Bounds.Width
        ' Files older than version 7 lose their nine label rows for each list here, so the default
        ' ids written below take their place.
        If MeOpt.GetInt("VER_INIT") < 7 Then
            'メッセージ複数の初期化
            For i As Integer = 1 To 9
                MeOpt.DelRow("MSG_NORMAL_" & i.ToString)
                MeOpt.DelRow("MSG_FOLLOW_" & i.ToString)
                MeOpt.DelRow("MSG_COM1_" & i.ToString)
                MeOpt.DelRow("MSG_COM2_" & i.ToString)
            Next
        End If
        '各種初期化
        MeOpt.SetRow("VER_INIT", iOptVer.ToString, "# AlviVel iniデータ" + vbCrLf)
        MeOpt.SetNewRow("AI_PATH", sFpath, "")
        ' MSG_PATH is the parent of the working folder, where Interval_Tick and ParseMessage look
        ' for message.txt.
        MeOpt.SetNewRow("MSG_PATH", sFpath & "..\", "")
        '動的ステータスウィンドウ位置設定
        MeOpt.SetNewRow("AW_X", "0", "")
        MeOpt.SetNewRow("AW_Y", "0", "")
        MeOpt.SetNewRow("AW_W", "50", "")
        MeOpt.SetNewRow("AW_H", "100", "")
        'その他ウィンドウの位置を置き換え
        MeOpt.SetNewRow("GW_WIN", "0", "")
        ' This puts the window near the bottom right. For example, 1920 x 1080 gives 1760, 1030.
        ' CheckWinPos later pulls it into the working area.
        MeOpt.SetNewRow("GW_X", (intMyDisp_Width - 160).ToString, "")
        MeOpt.SetNewRow("GW_Y", (intMyDisp_Height - 50).ToString, "")
        MeOpt.SetNewRow("GW_MODE", "FALSE", "")
        '通常モードボタン表示初期化
        MeOpt.SetNewRow("MSG_NORMAL", "Mode_Normal", vbCrLf)
        MeOpt.SetNewRow("MSG_NORMAL_1", "405", "")
        MeOpt.SetNewRow("MSG_NORMAL_2", "101", "")
        MeOpt.SetNewRow("MSG_NORMAL_3", "104", "")
        MeOpt.SetNewRow("MSG_NORMAL_4", "203", "")
        MeOpt.SetNewRow("MSG_NORMAL_5", "402", "")
        MeOpt.SetNewRow("MSG_NORMAL_6", "109", "")
        MeOpt.SetNewRow("MSG_NORMAL_7", "112", "")
        MeOpt.SetNewRow("MSG_NORMAL_8", "102", "")
        MeOpt.SetNewRow("MSG_NORMAL_9", "105", "")
        MeOpt.SetNewRow("MSG_FOLLOW", "Mode_Follow", vbCrLf)
        MeOpt.SetNewRow("MSG_FOLLOW_1", "405", "")
        MeOpt.SetNewRow("MSG_FOLLOW_2", "101", "")
        MeOpt.SetNewRow("MSG_FOLLOW_3", "104", "")
        MeOpt.SetNewRow("MSG_FOLLOW_4", "203", "")
        MeOpt.SetNewRow("MSG_FOLLOW_5", "402", "")
        MeOpt.SetNewRow("MSG_FOLLOW_6", "109", "")
        MeOpt.SetNewRow("MSG_FOLLOW_7", "112", "")
        MeOpt.SetNewRow("MSG_FOLLOW_8", "102", "")
        MeOpt.SetNewRow("MSG_FOLLOW_9", "105", "")
        MeOpt.SetNewRow("MSG_COM1", "CommandMain", vbCrLf)
        MeOpt.SetNewRow("MSG_COM1_1", "301", "")
        MeOpt.SetNewRow("MSG_COM1_2", "302", "")
        MeOpt.SetNewRow("MSG_COM1_3", "206", "")
        MeOpt.SetNewRow("MSG_COM1_4", "403", "")
        MeOpt.SetNewRow("MSG_COM1_5", "401", "")
        MeOpt.SetNewRow("MSG_COM1_6", "404", "")
        MeOpt.SetNewRow("MSG_COM1_7", "407", "")
        MeOpt.SetNewRow("MSG_COM1_8", "303", "")
        MeOpt.SetNewRow("MSG_COM1_9", "209", "")
        MeOpt.SetNewRow("MSG_COM2", "LearningMode", vbCrLf)
        MeOpt.SetNewRow("MSG_COM2_1", "115", "")
        MeOpt.SetNewRow("MSG_COM2_2", "118", "")
        MeOpt.SetNewRow("MSG_COM2_3", "305", "")
        MeOpt.SetNewRow("MSG_COM2_4", "403", "")
        MeOpt.SetNewRow("MSG_COM2_5", "401", "")
        MeOpt.SetNewRow("MSG_COM2_6", "404", "")
        MeOpt.SetNewRow("MSG_COM2_7", "121", "")
        MeOpt.SetNewRow("MSG_COM2_8", "301", "")
        MeOpt.SetNewRow("MSG_COM2_9", "304", "")
        MeOpt.SetNewRow("MSG_COM0", "ObmeraCommand", vbCrLf)
        MeOpt.SetNewRow("MSG_COM0_1", "301", "")
        MeOpt.SetNewRow("MSG_COM0_2", "301", "")
        MeOpt.SetNewRow("MSG_COM0_3", "301", "")
        MeOpt.SetNewRow("MSG_COM0_4", "301", "")
        MeOpt.SetNewRow("MSG_COM0_5", "301", "")
        MeOpt.SetNewRow("MSG_COM0_6", "301", "")
        MeOpt.SetNewRow("MSG_COM0_7", "301", "")
        MeOpt.SetNewRow("MSG_COM0_8", "301", "")
        MeOpt.SetNewRow("MSG_COM0_9", "301", "")
        'サブウィンドウポジションのデフォルト値
        MeOpt.SetNewRow("GWS_X", ((intMyDisp_Width - 686) / 2).ToString, vbCrLf)
        MeOpt.SetNewRow("GWS_Y", ((intMyDisp_Height - 522) / 2).ToString, "")
        MeOpt.SetNewRow("GWE_X", ((intMyDisp_Width - 682) / 2).ToString, "")
        MeOpt.SetNewRow("GWE_Y", ((intMyDisp_Height - 492) / 2).ToString, "")
        MeOpt.SetNewRow("GWF_X", ((intMyDisp_Width - 480) / 2).ToString, "")
        MeOpt.SetNewRow("GWF_Y", ((intMyDisp_Height - 200) / 2).ToString, "")
        MeOpt.SetNewRow("GWC_X", ((intMyDisp_Width - 542) / 2).ToString, "")
        MeOpt.SetNewRow("GWC_Y", ((intMyDisp_Height - 388) / 2).ToString, "")

        ' "0" means no restore is scheduled; AutoRestore reads this row as DateTime ticks.
        MeOpt.SetNewRow("AUTO_RESTORE", "0", vbCrLf)
    End Sub


    ''' <summary>
    ''' GW_MODE is stored as ShowMode.ToString, "True" or "False", which Form1_Load compares against
    ''' "True".
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'ウィンドウ位置と表示モードを保存
        MeOpt.SetRow("GW_X", Me.Location.X.ToString, "")
        MeOpt.SetRow("GW_Y", Me.Location.Y.ToString, "")
        MeOpt.SetRow("GW_MODE", ShowMode.ToString, "")
        MeOpt.SaveNewOpt(sFpath & "AlviVel.ini")
    End Sub

    ''' <summary>
    ''' Order matters. sFpath is fixed first because every file check depends on it. The ai option
    ''' version check comes next, then the settings file, mob names, chat and MerOpt, the window
    ''' layout and sub-window wiring, ComList and the labels. Positions are clamped last and the
    ''' timer is started only at the end, so no tick sees a half-loaded state. Each guarded stage
    ''' ends the program with End after a numbered message if anything in it throws.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim oldver As Integer

        ' Raising this forces UpdateGWiniFiles on the next start for any AlviVel.ini with a
        ' lower VER_INIT.
        iOptVer = 10

        'Enemy順番表
        wEnemyEdit.SetEnemyTable(Enemy)

        ShowMode = False
        ' 292 is the same collapsed width that Button2_Click restores.
        Me.Width = 292
        ShowArea.Text = "初期化中．．．"
        subState = ""
        sState = ""
        AImode = 0
        'デバッガーの起動は デバッグに同意の上でコマンドライン引数 debug で起動
        '起動させたいデバッグは コマンドラインからのショートカットを作る
        Dim ver As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        Label11.Text = "Ver." & ver.ProductVersion & vbCrLf & ver.LegalCopyright
        ' Any argument, not only "debug", switches sFpath to the fixed folder below and shows the
        ' test controls. DebugMode is true only for "debug".
        If My.Application.CommandLineArgs.Count > 0 Then
            DebugMode = (My.Application.CommandLineArgs.Item(0) = "debug")
            sFpath = "D:\Gravity\Ragnarok\AItest\USER_AI\"
            MessageBox.Show("Debug")
            Btest.Visible = True
            debugbox.Visible = True
        Else
            DebugMode = False
            ' sFpath is the current directory with a trailing "\", so every path below resolves
            ' against where the program was started.
            sFpath = System.IO.Directory.GetCurrentDirectory + "\"
        End If

        sState = ""
        ' Column 0 and columns 4 and 5 are left unset.
        data_state(0, 1) = "Mode_Normal"
        data_state(1, 1) = "通常モード"
        data_state(0, 2) = "Mode_Follow"
        data_state(1, 2) = "待機モード"
        data_state(0, 3) = "Mode_Learn"
        data_state(1, 3) = "学習モード"
        'ファイルの存在チェック
        If Not File.Exists(sFpath & "chat.lua") Then
            MsgBox("本プログラムは Obmera AIフォルダにおいてください。")
            End
        End If
        If Not File.Exists(sFpath & "..\message.txt") Then
            ' This path is relative to the current directory. It matches sFpath & "..\" only when
            ' sFpath came from the current directory. Code page 932 is Shift-JIS.
            Dim objSWriter As New StreamWriter("..\message.txt", False, System.Text.Encoding.GetEncoding(932))
            objSWriter.Write("Mode_Normal")
            objSWriter.Close()
        End If
        ' MerOpt.LoadOpt further down expects this file, so a missing one is taken from master
        ' first.
        If Not File.Exists(sFpath & "mer_option.ini") Then
            File.Copy(sFpath & "master\mer_option.ini", sFpath & "mer_option.ini")
        End If
        'iniファイルの更新確認（通常のver=0,master=1としてアップデータを実行)----------------------------
        Try
            ' The master's VER_INIT is read first and kept in oldver, then AIOpt is cleared and
            ' the user file is loaded. For example, master 12 and user 10 run
            ' UpdateAIiniFiles("12"), while an equal or higher user version does nothing.
            If File.Exists(sFpath & "ai_option.ini") Then
                '起動中フォルダに ai_option.iniが存在する
                AIOpt.LoadOpt(sFpath & "master\ai_option.ini")
                oldver = AIOpt.GetInt("VER_INIT")
                AIOpt.Clear()
                AIOpt.LoadOpt(sFpath & "ai_option.ini")
                If AIOpt.GetInt("VER_INIT") < oldver Then
                    '更新日よりも古いのでiniファイル最新化に進む
                    UpdateAIiniFiles(oldver.ToString)
                End If
            Else
                'ai_option.iniが存在しないので
                File.Copy(sFpath & "master\" & "ai_option.ini", sFpath & "ai_option.ini")
                'スキルid番号のファイルコピー
                '1-16
                For i As Integer = 1 To 16
                    UpdateTargetinifile("ai_option_" & i.ToString & ".ini")
                Next
                '48-52
                For i As Integer = 48 To 52
                    UpdateTargetinifile("ai_option_" & i.ToString & ".ini")
                Next
            End If
        Catch
            MsgBox("iniファイルの初期化に失敗しました。終了します。(101)")
            End
        End Try

        '初期設定ファイルの作成 or 更新----------------------------
        Try
            ' When LoadOpt returns False, defaults are built and written. The fresh file then
            ' carries VER_INIT = iOptVer, so the second check below is skipped. A file that loads
            ' but is older goes through UpdateGWiniFiles with its own rows in place.
            If Not MeOpt.LoadOpt(sFpath & "AlviVel.ini") Then
                '初期設定ファイル作成 or 更新
                UpdateGWiniFiles()
                MeOpt.SaveNewOpt(sFpath & "AlviVel.ini")
            End If
            If MeOpt.GetInt("VER_INIT") < iOptVer Then
                '初期設定ファイル作成 or 更新
                UpdateGWiniFiles()

                MeOpt.SaveNewOpt(sFpath & "AlviVel.ini")
            End If
            ' AI_PATH is overwritten with the folder actually in use on every start, so the
            ' sub-windows below receive the current path.
            MeOpt.SetRow("AI_PATH", sFpath, "")
            cFMan.setPath(sFpath)
        Catch
            MsgBox("予期せぬエラーが発生しました。終了します。(102)")
            End
        End Try
        Try
            '魔物名ロード
            Enemy.Clear()
            ' A missing list is copied from master and loaded. Otherwise the user list is loaded
            ' with 0 and the master list with 1, and the merged list is written back only when the
            ' master load returns True.
            If Not File.Exists(sFpath & "lib\mobname.lua") Then
                File.Copy(sFpath & "master\mobname.lua", sFpath & "lib\mobname.lua")
                Enemy.LoadMobname(sFpath & "lib\mobname.lua", 0)
            Else
                Enemy.LoadMobname(sFpath & "lib\mobname.lua", 0)
                If Enemy.LoadMobname(sFpath & "master\mobname.lua", 1) Then
                    Enemy.SaveMobname(sFpath & "lib\mobname.lua")
                End If
            End If
        Catch
            MsgBox("予期せぬエラーが発生しました。終了します。(103)")
            End
        End Try

        Try
            'チャットファイルの読み込み
            chat.setWorkPath(sFpath)
            chat.Load()
            MerOpt.LoadOpt(sFpath & "mer_option.ini")
        Catch
            MsgBox("予期せぬエラーが発生しました。終了します。(104)")
            End
        End Try

        ' GW_WIN 1 selects the tall layout: 355 x 168 collapsed, with Button2 spanning the top.
        ' Button2_Click then toggles height instead of width.
        If MeOpt.GetInt("GW_WIN") = 1 Then
            '縦に長い窓を表示
            Me.Height = 168
            Me.Width = 355
            TabControl1.Location = New System.Drawing.Point(3, 144)
            Button2.Height = 20
            Button2.Width = 340
            Button2.Location = New System.Drawing.Point(3, 115)
            Button2.Text = "▽"
        End If

        ' Replays the saved expanded state by clicking once. It must come after the layout above,
        ' because Button2_Click branches on GW_WIN.
        If MeOpt.GetString("GW_MODE") = "True" Then
            Button2_Click(Button2, EventArgs.Empty)
        End If
        'サブゥインドゥ オプションデータまで設定
        wAiEasyOpt.SetOpt(MeOpt)
        wAiEasyOpt.SetChat(chat)
        wAiEasyOpt.SetDebug(DebugMode)

        wAlert.Top = MeOpt.GetInt("AW_Y")
        wAlert.Left = MeOpt.GetInt("AW_X")
        wAlert.Width = MeOpt.GetInt("AW_W")
        wAlert.Height = MeOpt.GetInt("AW_H")
        wEnemyEdit.SetPath(MeOpt.GetString("AI_PATH"))
        wEnemyEdit.SetChat(chat)
        wCom.SetPath(MeOpt.GetString("AI_PATH"))
        wCom.SetComList(ComList)
        wCom.SetMeOpt(MeOpt)
        wFriend.SetPath(MeOpt.GetString("AI_PATH"))
        wFriend.SetFriend(FList)
        wFriend.SetChat(chat)

        'ComListをロード
        ComList.LoadOpt(sFpath & "\master\cmdlist.txt")
        'cmdtable.txtチェック
        If Not File.Exists(sFpath & "cmdtable.txt") Then
            File.Copy(sFpath & "master\cmdtable.txt", sFpath & "cmdtable.txt")
        End If

        'initMenu.luaチェック
        If Not File.Exists(sFpath & "initMenu.lua") Then
            File.Copy(sFpath & "master\initMenu.lua", sFpath & "initMenu.lua")
        End If

        '傭兵番号をセレクト
        Select Case MerOpt.GetInt("M_TYPE")
            Case 1, 2
                ComboBox1.SelectedIndex = MerOpt.GetInt("M_TYPE") + 3
            Case 11, 12
                ComboBox1.SelectedIndex = MerOpt.GetInt("M_TYPE") - 9
            Case 31, 32
                ComboBox1.SelectedIndex = MerOpt.GetInt("M_TYPE") - 25
            Case 101
                ComboBox1.SelectedIndex = 1
            Case 201
                ComboBox1.SelectedIndex = 8
            Case 202
                ComboBox1.SelectedIndex = 9
            Case 203
                ComboBox1.SelectedIndex = 10
            Case Else
                ComboBox1.SelectedIndex = 0
        End Select

        'メッセージ複数の初期化
        Label1.Text = ComList.GetString(MeOpt.GetString("MSG_NORMAL_1"), "Name")
        Label2.Text = ComList.GetString(MeOpt.GetString("MSG_NORMAL_2"), "Name")
        Label3.Text = ComList.GetString(MeOpt.GetString("MSG_NORMAL_3"), "Name")
        Label4.Text = ComList.GetString(MeOpt.GetString("MSG_NORMAL_4"), "Name")
        Label5.Text = ComList.GetString(MeOpt.GetString("MSG_NORMAL_5"), "Name")
        Label6.Text = ComList.GetString(MeOpt.GetString("MSG_NORMAL_6"), "Name")
        Label7.Text = ComList.GetString(MeOpt.GetString("MSG_NORMAL_7"), "Name")
        Label8.Text = ComList.GetString(MeOpt.GetString("MSG_NORMAL_8"), "Name")
        Label9.Text = ComList.GetString(MeOpt.GetString("MSG_NORMAL_9"), "Name")

        'コマンドリスト
        UpdateComlist()

        ' Ten years ahead means the alert countdown starts switched off.
        dtNextfeed = DateTime.Now.AddYears(10)
        showtime.Text = "0"
        'ディスプレイサイズを確認し、（デフォルト値が）画面内に表示されていない座標を変更
        CheckWinPos()
        'メインウィンドウ位置設定
        Me.Location = New Point(MeOpt.GetInt("GW_X"), MeOpt.GetInt("GW_Y"))

        Interval.Enabled = True

    End Sub


    ''' <summary>
    ''' Clamps the stored position of this window and of four sub-windows into the working area of
    ''' the screen holding this form. A negative X or Y becomes 0, and a value past the area size
    ''' minus the window size becomes that limit. For example, GW_X 1760 for a 292-wide window on a
    ''' 1920-wide area becomes 1628. A window larger than the area ends with a negative coordinate.
    ''' The file is saved only when at least one row changed.
    ''' </summary>
    Private Sub CheckWinPos()
        'ワークエリア（タスクバーを除く表示領域）の取得
        Dim DspHeight As Integer = Screen.GetWorkingArea(Me).Height
        Dim DspWidth As Integer = Screen.GetWorkingArea(Me).Width
        'ウィンドウ位置情報が書き換わったらtrue
        Dim newpos As Boolean = False
        Dim strWinName(4) As String
        Dim intWinWidth(4) As Integer
        Dim intWinHeight(4) As Integer
        'ウィンドウ名
        strWinName(0) = "GW_"
        intWinWidth(0) = Me.Width
        intWinHeight(0) = Me.Height

        strWinName(1) = "GWS_"
        intWinWidth(1) = wAiEasyOpt.Width
        intWinHeight(1) = wAiEasyOpt.Height

        strWinName(2) = "GWE_"
        intWinWidth(2) = wEnemyEdit.Width
        intWinHeight(2) = wEnemyEdit.Height

        strWinName(3) = "GWF_"
        intWinWidth(3) = wFriend.Width
        intWinHeight(3) = wFriend.Height

        strWinName(4) = "GWC_"
        intWinWidth(4) = wCom.Width
        intWinHeight(4) = wCom.Height

        For i As Integer = 0 To 4
            ' x座標がモニタの外にある場合を調整
            If MeOpt.GetInt(strWinName(i) & "X") < 0 Then
                newpos = True
                MeOpt.SetRow(strWinName(i) & "X", "0", "")
            End If
            If MeOpt.GetInt(strWinName(i) & "Y") < 0 Then
                newpos = True
                MeOpt.SetRow(strWinName(i) & "Y", "0", "")
            End If
            ' x座標のウィンドウがモニタをはみ出る場合を調整
            If MeOpt.GetInt(strWinName(i) & "X") > DspWidth - intWinWidth(i) Then
                newpos = True
                MeOpt.SetRow(strWinName(i) & "X", (DspWidth - intWinWidth(i)).ToString, "")
            End If
            ' y座標のウィンドウがモニタをはみ出る場合を調整
            If MeOpt.GetInt(strWinName(i) & "Y") > DspHeight - intWinHeight(i) Then
                newpos = True
                MeOpt.SetRow(strWinName(i) & "Y", (DspHeight - intWinHeight(i)).ToString, "")
            End If
        Next
        If newpos Then
            MeOpt.SaveOpt(sFpath & "AlviVel.ini")
        End If
    End Sub

    ''' <summary>
    ''' The whole tick stops early while message.txt is missing, including AutoRestore. The
    ''' countdown uses the Minutes and Seconds parts of the remaining time; for example, 9 min 30 s
    ''' left shows "あと 09 分 30 秒". At zero or below, the alert pops up and the timer is pushed 10
    ''' years ahead so it fires once.
    ''' </summary>
    Private Sub Interval_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Interval.Tick
        Dim opTime As DateTime

        If Not File.Exists(MeOpt.GetString("MSG_PATH") & "message.txt") Then
            ShowArea.Text = "message.txt not available."
            Exit Sub
        End If
        opTime = File.GetLastWriteTime(MeOpt.GetString("MSG_PATH") & "message.txt")
        ' Any change in the write time re-parses, not only a newer one. dtLastTime starts at its
        ' default, so the first tick always parses. ParseMessage resets it when it could not open
        ' the file, so the next tick tries again.
        If opTime.Subtract(dtLastTime).TotalMilliseconds <> 0 Then
            dtLastTime = opTime
            ParseMessage()
        End If

        UpdateMessage()

        If dtNextfeed.Subtract(DateTime.Now).TotalHours < 2 Then
            showtime.Text = String.Format("あと {0,2:00} 分 {1,2:00} 秒", dtNextfeed.Subtract(DateTime.Now).Minutes, dtNextfeed.Subtract(DateTime.Now).Seconds)
            If dtNextfeed.Subtract(DateTime.Now).TotalSeconds <= 0 Then
                'ポップアップ表示
                showFeedwin()
                dtNextfeed = DateTime.Now.AddYears(10)
            End If
        Else
            showtime.Text = "停止中"
        End If

        ' Re-enables the tabs that Label_Click disabled once chat reports its state.
        If chat.CheckChatstate Then
            TabControl1.Enabled = True
        End If

        AutoRestore()

    End Sub

    ''' <summary>
    ''' The first line becomes sState, and each later non-empty line becomes a cItem with 0 in
    ''' lItems. Some marker lines also set subState or the ShowArea colour, which stays until
    ''' another marker arrives. After reading, subState is cleared unless the mode is
    ''' "Mode_Command", and UpdateHelp refreshes the labels.
    ''' </summary>
    Private Sub ParseMessage()
        Dim oArea As String
        Dim fReader As StreamReader
        Dim oItem As cItem


        Try
            ' Opening can fail while another process holds the file.
            fReader = File.OpenText(MeOpt.GetString("MSG_PATH") & "message.txt")
        Catch
            dtLastTime = Nothing
            Exit Sub
        End Try

        lItems.Clear()
        ' On an empty file ReadLine returns Nothing, which VB string comparisons treat as equal to
        ' "".
        sState = fReader.ReadLine

        Do While fReader.Peek() <> -1
            oArea = fReader.ReadLine()
            If oArea = "" Then
                Continue Do
            End If
            If oArea = "LearningMode." Then
                subState = oArea
            End If
            If oArea = "CommandMain." Then
                subState = oArea
            End If
            If oArea = "DelFriend_ALL" Then
                ShowArea.BackColor = Color.White
            End If
            If oArea = "AddFriend_ALL" Then
                ShowArea.BackColor = Color.PaleVioletRed
            End If
            If oArea = "Friend_ALL" Then
                ShowArea.BackColor = Color.PaleVioletRed
            End If

            ' Marker lines are still added as items, so they are shown like any other line.
            oItem = New cItem(oArea, 0)
            lItems.Add(oItem)
        Loop
        'すでにModeがComでない場合は、サブモードを消却
        If sState <> "Mode_Command" Then
            subState = ""
        End If
        fReader.Close()
        'ヘルプセクションをアップデート
        UpdateHelp(sState, subState)

        'チャットウィンドウ入力中のためのtabコントロールが利用不可の場合に解除する
        If Not TabControl1.Enabled Then
            TabControl1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Builds the display from sState plus every item that has not expired, walking backwards so
    ''' Remove does not skip entries. Lines starting "T_" are hidden and update fields instead:
    ''' T_T_&lt;id&gt; sets the target name and history, T_H_&lt;n&gt; sets homid and resets spr,
    ''' and T_SPR_&lt;n&gt; sets spr. Other lines are appended after a CR, in reverse file order;
    ''' lines "A" then "B" display as sState, B, A.
    ''' </summary>
    Private Sub UpdateMessage()
        Dim oItem As cItem
        Dim oArea As String
        Dim item() As String
        Dim HID As String

        oArea = sState
        For i As Integer = lItems.Count - 1 To 0 Step -1
            oItem = lItems.Item(i)

            If oItem.isLimit Then
                lItems.Remove(oItem)
            Else
                ' Splitting on "_" turns "T_H_12" into "T", "H", "12".
                item = oItem.getText.Split("_"c)
                If item(0) = "T" Then
                    If item(1) = "T" Then
                        Tname.Text = Enemy.GetMobname(item(2))
                        ' A lookup result of "0" is shown but not added to the history.
                        If Tname.Text <> "0" Then
                            If eHistory.Count = 0 Then
                                HID = ""
                            Else
                                HID = eHistory.Item(eHistory.Count - 1)
                            End If
                            ' A name is added only when it differs from the newest entry, and the
                            ' oldest entry is dropped once there are more than 10.
                            If HID <> Tname.Text Then
                                eHistory.Add(Tname.Text)
                                If eHistory.Count > 10 Then
                                    eHistory.RemoveAt(0)
                                End If
                                'テキストボックスに歴史を入力
                                History.Text = String.Join(vbCrLf, eHistory.ToArray())
                            End If

                        End If

                    ElseIf item(1) = "H" Then
                        homid = Int32.Parse(item(2))
                        spr = 0
                    ElseIf item(1) = "SPR" Then
                        spr = Int32.Parse(item(2))
                    End If

                Else
                    oArea = oArea & vbCr & oItem.getText
                End If
            End If

        Next
        ShowArea.Text = oArea
    End Sub

    ''' <summary>
    ''' Chooses the list name and AImode. The default is NORMAL and 0. Mode_Follow gives FOLLOW and
    ''' 1. Mode_Command gives COM1 and 2 for "CommandMain." or COM2 and 3 for "LearningMode.",
    ''' branching on the subState field. Mode_Command with no sub-state keeps NORMAL.
    ''' </summary>
    Private Sub UpdateHelp(ByVal mode As String, ByVal submode As String)
        Dim cName As String = "NORMAL"
        'ヘルプセクションをアップデート
        AImode = 0

        If mode = "Mode_Follow" Then
            AImode = 1
            cName = "FOLLOW"
        ElseIf mode = "Mode_Command" Then
            If subState = "CommandMain." Then
                AImode = 2
                cName = "COM1"
            ElseIf subState = "LearningMode." Then
                AImode = 3
                cName = "COM2"
            End If
        End If

        Label1.Text = ComList.GetString(MeOpt.GetString("MSG_" & cName & "_1"), "Name")
        Label2.Text = ComList.GetString(MeOpt.GetString("MSG_" & cName & "_2"), "Name")
        Label3.Text = ComList.GetString(MeOpt.GetString("MSG_" & cName & "_3"), "Name")
        Label4.Text = ComList.GetString(MeOpt.GetString("MSG_" & cName & "_4"), "Name")
        Label5.Text = ComList.GetString(MeOpt.GetString("MSG_" & cName & "_5"), "Name")
        Label6.Text = ComList.GetString(MeOpt.GetString("MSG_" & cName & "_6"), "Name")
        Label7.Text = ComList.GetString(MeOpt.GetString("MSG_" & cName & "_7"), "Name")
        Label8.Text = ComList.GetString(MeOpt.GetString("MSG_" & cName & "_8"), "Name")
        Label9.Text = ComList.GetString(MeOpt.GetString("MSG_" & cName & "_9"), "Name")
    End Sub

    ''' <summary>
    ''' Fills Label101 to Label109 from the COM0 list; it is only called at load.
    ''' </summary>
    Private Sub UpdateComlist()
        Label101.Text = ComList.GetString(MeOpt.GetString("MSG_COM0_1"), "Name")
        Label102.Text = ComList.GetString(MeOpt.GetString("MSG_COM0_2"), "Name")
        Label103.Text = ComList.GetString(MeOpt.GetString("MSG_COM0_3"), "Name")
        Label104.Text = ComList.GetString(MeOpt.GetString("MSG_COM0_4"), "Name")
        Label105.Text = ComList.GetString(MeOpt.GetString("MSG_COM0_5"), "Name")
        Label106.Text = ComList.GetString(MeOpt.GetString("MSG_COM0_6"), "Name")
        Label107.Text = ComList.GetString(MeOpt.GetString("MSG_COM0_7"), "Name")
        Label108.Text = ComList.GetString(MeOpt.GetString("MSG_COM0_8"), "Name")
        Label109.Text = ComList.GetString(MeOpt.GetString("MSG_COM0_9"), "Name")
    End Sub

    ''' <summary>
    ''' Opens SettingWin modally at its saved position with the current homid and spr. If the user
    ''' moved it, the new position is saved. Buttons 3, 4 and 5 follow the same pattern.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        wAiEasyOpt.Top = MeOpt.GetInt("GWS_Y")
        wAiEasyOpt.Left = MeOpt.GetInt("GWS_X")
        wAiEasyOpt.setHomID(homid)
        wAiEasyOpt.setSPR(spr)
        wAiEasyOpt.ShowDialog()
        ShowArea.Focus()

        If wAiEasyOpt.Left <> MeOpt.GetInt("GWS_X") Or wAiEasyOpt.Top <> MeOpt.GetInt("GWS_Y") Then
            MeOpt.SetRow("GWS_Y", wAiEasyOpt.Top.ToString, "")
            MeOpt.SetRow("GWS_X", wAiEasyOpt.Left.ToString, "")
            MeOpt.SaveOpt(sFpath & "AlviVel.ini")
        End If

    End Sub

    ''' <summary>
    ''' Toggles the expanded state. The wide layout changes width between 292 and 642; the tall
    ''' layout changes height between 168 and 288. The arrow text shows the direction of the next
    ''' toggle.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '拡張ボタンが押された
        If MeOpt.GetInt("GW_WIN") = 0 Then
            If ShowMode Then
                'ShowMode = False で縮小
                ShowMode = False
                Me.Width = 292
                Button2.Text = ">"
            Else
                'ShowMode = True で拡大
                ShowMode = True
                Me.Width = 642
                Button2.Text = "<"
            End If
        Else
            If ShowMode Then
                'ShowMode = False で縮小
                ShowMode = False
                Me.Height = 168
                Button2.Text = "▽"
            Else
                'ShowMode = True で拡大
                ShowMode = True
                Me.Height = 288
                Button2.Text = "△"
            End If
        End If
        ShowArea.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        wEnemyEdit.Top = MeOpt.GetInt("GWE_Y")
        wEnemyEdit.Left = MeOpt.GetInt("GWE_X")
        wEnemyEdit.setHomID(homid)

        wEnemyEdit.ShowDialog()
        ShowArea.Focus()
        If wEnemyEdit.Left <> MeOpt.GetInt("GWE_X") Or wEnemyEdit.Top <> MeOpt.GetInt("GWE_Y") Then
            MeOpt.SetRow("GWE_Y", wEnemyEdit.Top.ToString, "")
            MeOpt.SetRow("GWE_X", wEnemyEdit.Left.ToString, "")
            MeOpt.SaveOpt(sFpath & "AlviVel.ini")
        End If

    End Sub

    ''' <summary>
    ''' Schedules a restore 10 seconds ahead, which AutoRestore picks up on a later tick. The button
    ''' is visible only when a command-line argument is given.
    ''' </summary>
    Private Sub Btest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btest.Click
        MeOpt.SetRow("AUTO_RESTORE", DateTime.Now.AddSeconds(10).Ticks.ToString, "")
        MeOpt.SaveOpt(sFpath & "AlviVel.ini")
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        wFriend.Top = MeOpt.GetInt("GWF_Y")
        wFriend.Left = MeOpt.GetInt("GWF_X")

        wFriend.ShowDialog()
        ShowArea.Focus()
        If wFriend.Left <> MeOpt.GetInt("GWF_X") Or wFriend.Top <> MeOpt.GetInt("GWF_Y") Then
            MeOpt.SetRow("GWF_Y", wFriend.Top.ToString, "")
            MeOpt.SetRow("GWF_X", wFriend.Left.ToString, "")
            MeOpt.SaveOpt(sFpath & "AlviVel.ini")
        End If

    End Sub

    ''' <summary>
    ''' If CheckBox2 is disabled, alerts are running and the next one is set 10 minutes ahead.
    ''' Otherwise, if CheckBox1 is disabled, position-setting mode is ending, so the alert geometry
    ''' is saved and CheckBox1 unlocked. In every case the alert is hidden with showmode(0).
    ''' </summary>
    Public Sub closeFeedwin()
        If Not CheckBox2.Enabled Then
            dtNextfeed = DateTime.Now.AddMinutes(10)
        ElseIf Not CheckBox1.Enabled Then
            MeOpt.SetRow("AW_X", wAlert.Left.ToString, "")
            MeOpt.SetRow("AW_Y", wAlert.Top.ToString, "")
            MeOpt.SetRow("AW_W", wAlert.Width.ToString, "")
            MeOpt.SetRow("AW_H", wAlert.Height.ToString, "")
            MeOpt.SaveOpt(sFpath & "AlviVel.ini")
            CheckBox2.Text = "位置設定"
            CheckBox1.Enabled = True
        End If
        wAlert.showmode(0, Me)
    End Sub

    ''' <summary>
    ''' Shows the alert with showmode(1), then applies the saved geometry from the AW_ rows.
    ''' </summary>
    Private Sub showFeedwin()
        wAlert.showmode(1, Me)
        wAlert.Top = MeOpt.GetInt("AW_Y")
        wAlert.Left = MeOpt.GetInt("AW_X")
        wAlert.Width = MeOpt.GetInt("AW_W")
        wAlert.Height = MeOpt.GetInt("AW_H")
    End Sub

    ''' <summary>
    ''' Starting arms a 10-minute timer and locks CheckBox2. Stopping calls closeFeedwin while
    ''' CheckBox2 is still disabled, so its 10-minute reset is immediately replaced by the 10-year
    ''' "off" value.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            '機能を有効に
            dtNextfeed = DateTime.Now.AddMinutes(10)
            CheckBox2.Enabled = False
            CheckBox1.Text = "動作中"
        Else
            closeFeedwin()
            CheckBox2.Enabled = True
            CheckBox1.Text = "動作開始"
            dtNextfeed = DateTime.Now.AddYears(10)
        End If
    End Sub

    ''' <summary>
    ''' Checking enters position-setting mode (showmode 2) and locks CheckBox1. Unchecking reaches
    ''' closeFeedwin's second branch, because CheckBox2 is enabled and CheckBox1 is not, and that
    ''' branch saves the geometry.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            wAlert.showmode(2, Me)
            wAlert.Top = MeOpt.GetInt("AW_Y")
            wAlert.Left = MeOpt.GetInt("AW_X")
            wAlert.Width = MeOpt.GetInt("AW_W")
            wAlert.Height = MeOpt.GetInt("AW_H")
            CheckBox1.Enabled = False
            CheckBox2.Text = "設定中"
        Else
            closeFeedwin()
        End If
    End Sub

    ''' <summary>
    ''' Remove(0, 5) strips the five-letter "Label" prefix from the control name, leaving "1" to "9"
    ''' or "101" to "109". For example, clicking Label103 sends the fixed prefix followed by "103"
    ''' as a chat command.
    ''' </summary>
    Private Sub Label_Click(ByVal sender As System.Windows.Forms.Label, _
                ByVal e As System.EventArgs) Handles Label1.Click, Label4.Click, Label3.Click, Label2.Click, _
                Label5.Click, Label6.Click, Label7.Click, Label8.Click, Label9.Click, Label103.Click, Label106.Click, _
                Label105.Click, Label102.Click, Label107.Click, Label108.Click, Label109.Click, Label104.Click, Label101.Click
        Dim s As String = ""
        Dim oDataname As String

        oDataname = sender.Name.Remove(0, 5)
        s = "AlviVel : ！入力 " & oDataname
        If s <> "" Then
            chat.ChatCommand(s)
        End If
        ' The tab control stays disabled until ParseMessage or chat.CheckChatstate in
        ' Interval_Tick enables it again.
        TabControl1.Enabled = False
    End Sub

    ''' <summary>
    ''' The moved position is only stored in MeOpt here; it reaches the file with the next save,
    ''' such as on closing.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        wCom.Top = MeOpt.GetInt("GWC_Y")
        wCom.Left = MeOpt.GetInt("GWC_X")
        wCom.ShowDialog()
        ShowArea.Focus()

        If wCom.Left <> MeOpt.GetInt("GWC_X") Or wCom.Top <> MeOpt.GetInt("GWC_Y") Then
            MeOpt.SetRow("GWC_Y", wCom.Top.ToString, "")
            MeOpt.SetRow("GWC_X", wCom.Left.ToString, "")
        End If
    End Sub

    ''' <summary>
    ''' Adds the debug box text as an item with 5, so the next UpdateMessage shows it or reads it
    ''' like a line from message.txt.
    ''' </summary>
    Private Sub insertDebug()
        Dim wItem As cItem

        wItem = New cItem(debugbox.Text, 5)
        lItems.Add(wItem)
    End Sub

    ''' <summary>
    ''' Inverse of the mapping in Form1_Load. For example, index 3 gives 12, 5 gives 2 and 7 gives
    ''' 32. The choice is saved to mer_option.ini at once.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'セレクトコンボの番号で分岐
        Select Case ComboBox1.SelectedIndex
            Case 0
                MerOpt.SetRow("M_TYPE", "0", "")
            Case 1
                MerOpt.SetRow("M_TYPE", "101", "")
            Case 2, 3
                MerOpt.SetRow("M_TYPE", (ComboBox1.SelectedIndex + 9).ToString, "")
            Case 4, 5
                MerOpt.SetRow("M_TYPE", (ComboBox1.SelectedIndex - 3).ToString, "")
            Case 6, 7
                MerOpt.SetRow("M_TYPE", (ComboBox1.SelectedIndex + 25).ToString, "")
            Case 8
                MerOpt.SetRow("M_TYPE", "201", "")
            Case 9
                MerOpt.SetRow("M_TYPE", "202", "")
            Case 10
                MerOpt.SetRow("M_TYPE", "203", "")
            Case Else
                MerOpt.SetRow("M_TYPE", "0", "")
        End Select
        MerOpt.SaveOpt(sFpath & "mer_option.ini")
    End Sub

    ''' <summary>
    ''' AUTO_RESTORE holds DateTime ticks, which need GetInt64 because they exceed the Int32 range.
    ''' Nothing happens while it is 0, while the time is still ahead, or while SettingWin is open.
    ''' Otherwise Interval is stopped around restoreFiles(0). The row is reset to 0 and saved, so
    ''' the restore runs once.
    ''' </summary>
    Private Sub AutoRestore()
        Dim chkTicks As Long

        chkTicks = MeOpt.GetInt64("AUTO_RESTORE")

        If chkTicks = 0 Then
            ' 解除予約なし
        ElseIf chkTicks > DateTime.Now.Ticks Then
            ' まだ予約時間になってない場合
        ElseIf wAiEasyOpt.Visible Then
            ' サブウィンドウが開かれている場合
        Else
            ' 初期化
            ' 自身をディセーブル
            Interval.Enabled = False
            FileManager.restoreFiles(0)
            MeOpt.SetRow("AUTO_RESTORE", "0", "")
            MeOpt.SaveOpt(sFpath & "AlviVel.ini")
            Interval.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Stores a restore time t hours from now as ticks and returns that time. For example, t = 2 at
    ''' 10:00 stores the ticks of 12:00 and returns 12:00. t = 0 clears the schedule and returns the
    ''' current time.
    ''' </summary>
    Public Function setAutoRestore(ByVal t As Integer) As Date
        Dim rtDate As DateTime
        Dim rtTicks As String

        If t = 0 Then
            rtDate = DateTime.Now
            rtTicks = "0"
        Else
            rtDate = DateTime.Now.AddHours(t)
            rtTicks = rtDate.Ticks.ToString
        End If
        MeOpt.SetRow("AUTO_RESTORE", rtTicks, "")
        MeOpt.SaveOpt(sFpath & "AlviVel.ini")

        Return rtDate
    End Function

End Class
