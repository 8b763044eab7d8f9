' Runs part of a settings form and a small command table. Hovering over controls puts help text
' into a text box. Entries dragged from ListBoxA91 and ListBoxA93 land as text on two columns of
' labels. Ten backup slots, shown as radio buttons in GBC01, are tracked in the shared arrays
' backup_type and backup_txt (index = radio Tag − 1). loadBList fills these arrays from
' backup.ini, the button handlers change them, and update_backuplist writes all of them back.
' loadBList must run before RBC_CheckedChanged reads backup_type. The cCom class loads
' comma-separated command rows from a Shift_JIS file into a DataTable keyed by ID.
Partial Public Class SettingWin
    Inherits System.Windows.Forms.Form

#Region "TabPage9"
    ''' <summary>
    ''' Chooses the help text by comparing the sender's Name with each control's Name. Each label
    ''' and its NumericUpDown share one text, but the NumericUpDowns respond to clicks, not hovers.
    ''' CheckBox903 is in the Handles list but has no branch, so hovering it falls to the Else and
    ''' clears the box.
    ''' </summary>
    Private sub TabPage9_items(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox903.MouseHover, Label903.MouseHover, NumericUpDown903.MouseClick, GroupBox902.MouseHover, Label902.MouseHover, NumericUpDown902.MouseClick, CheckBox903.MouseHover, Label921.MouseHover, Label922.MouseHover, GroupBox901.MouseHover, Label901.MouseHover, NumericUpDown901.MouseClick
        ' sender is typed Object, so .Name is resolved by late binding at run time.
        Dim name As String = sender.Name
        If name = GroupBox901.Name Then
            RichTextBox999.Text = "ホムが自動スキルを使用する確率の計算条件です。AIサイクルごとにこの確率で使用を試みることに注意してください。"
        ElseIf name = GroupBox902.Name Then
            RichTextBox999.Text = "ホムがある程度以上SPを消耗したらスキルを自動使用しないようにするための条件です。SP値がこの値以下ならば、ホムはスキルを自動使用しません。"
        ElseIf name = GroupBox903.Name Then
            RichTextBox999.Text = "周囲の敵の優先度の合計が閾値を超えると、緊急事態とみなしてスキルを全力で使用します。"

        ElseIf name = Label901.Name Then
            RichTextBox999.Text = "敵ごとの学習操作に基づく発動率の基本条件です。大きいほど使用率が増えます。"
        ElseIf name = NumericUpDown901.Name Then
            RichTextBox999.Text = "敵ごとの学習操作に基づく発動率の基本条件です。大きいほど使用率が増えます。"
        ElseIf name = Label902.Name Then
            RichTextBox999.Text = "囲まれているときほど多くスキルを使うための設定。大きいほど使用する率が増えます。"
        ElseIf name = NumericUpDown902.Name Then
            RichTextBox999.Text = "囲まれているときほど多くスキルを使うための設定。大きいほど使用する率が増えます。"
        ElseIf name = Label903.Name Then
            RichTextBox999.Text = "同じ敵にスキルを使用するほどスキルを使わなくするための設定。大きいほど使用する率が減ります。"
        ElseIf name = NumericUpDown903.Name Then
            RichTextBox999.Text = "同じ敵にスキルを使用するほどスキルを使わなくするための設定。大きいほど使用する率が減ります。"
        ElseIf name = Label921.Name Then
            RichTextBox999.Text = "SP残量が減るほど攻撃スキルを使わない（節約する）ための設定。大きいほど使用する率が減ります。"
        ElseIf name = Label922.Name Then
            RichTextBox999.Text = "SP残量が減るほど強化スキルを使わない（節約する）ための設定。大きいほど使用する率が減ります。"

        Else
            RichTextBox999.Text = ""

        End If
    End Sub
    ''' <summary>
    ''' Hovering empty tab area clears the help text left by the last control.
    ''' </summary>
    Private sub TabPage9_default(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9.MouseHover
        RichTextBox999.Text = ""
    End Sub
#End Region

#Region "TabPage10"
    Private sub TabPage10_default(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage10.MouseHover
        RichTextBoxA99.Text = "特定スキルの特定レベルでの手動使用に、特別な意味を持たせることができます。対象スキルや対応する行動をリストからドラッグ＆ドロップしてください。"
    End Sub

    ''' <summary>
    ''' sk_menu(1, sel) is a comma-separated list of integer indexes into sk_rep(1, …). For example,
    ''' "1,3,5" lists sk_rep(1,1), sk_rep(1,3) and sk_rep(1,5). An empty or non-numeric entry makes
    ''' Integer.Parse throw after the list is already cleared.
    ''' </summary>
    Private Sub SetA93(ByVal sel As Integer)
        ListBoxA93.Items.Clear()

        Dim items As String() = sk_menu(1, sel).Split(New Char() {","c})
        For i As Integer = 0 To items.Length - 1
            ListBoxA93.Items.Add(sk_rep(1, Integer.Parse(items(i))))
        Next
    End Sub

    Private Sub ListBoxA92_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxA92.SelectedIndexChanged
        ' When the selection is cleared, SelectedIndex is −1 and is passed on unchanged.
        SetA93(ListBoxA92.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Entries from this list may only land in the right-hand label column (A?2), so the left
    ''' column (A?1) refuses drops during this drag. ListBoxA91_MouseDown sets the opposite pattern.
    ''' </summary>
    Private Sub ListBoxA93_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBoxA93.MouseDown
        LabelA01.AllowDrop = False
        LabelA11.AllowDrop = False
        LabelA21.AllowDrop = False
        LabelA31.AllowDrop = False
        LabelA41.AllowDrop = False
        LabelA51.AllowDrop = False
        LabelA61.AllowDrop = False
        LabelA71.AllowDrop = False

        LabelA02.AllowDrop = True
        LabelA12.AllowDrop = True
        LabelA22.AllowDrop = True
        LabelA32.AllowDrop = True
        LabelA42.AllowDrop = True
        LabelA52.AllowDrop = True
        LabelA62.AllowDrop = True
        LabelA72.AllowDrop = True

        ' DoDragDrop blocks until the drag ends, so the help text below is set only after the drop
        ' or cancel. Text is the selected item, or an empty string when nothing is selected.
        ListBoxA93.DoDragDrop(ListBoxA93.Text, DragDropEffects.Copy)

        ' Cases are compared with the display names in sk_rep(1, n). If two names are equal, the
        ' first matching Case wins.
        Select Case ListBoxA93.Text
            Case sk_rep(1, 1)
                RichTextBoxA99.Text = "指定した相手に、通常攻撃を行います。"
            Case sk_rep(1, 2)
                RichTextBoxA99.Text = "指定した相手を「攻撃したつもり」になります。これにより「戦っていない」相手に対して学習操作を行えます。"
            Case sk_rep(1, 3)
                RichTextBoxA99.Text = "指定したPCを「特別な友達」に設定します。Shiftを押しながらでないと指定できないことに注意してください。"
            Case sk_rep(1, 4)
                RichTextBoxA99.Text = "現在の学習対象を「射撃攻撃」対象に変更します。もう一度操作すると通常に戻します。"
            Case sk_rep(1, 5)
                RichTextBoxA99.Text = "現在の学習対象に対して「詠唱反応動作」を設定します。"
            Case sk_rep(1, 6)
                RichTextBoxA99.Text = "画面内の最寄の植物に接近します。"
            Case sk_rep(1, 7)
                RichTextBoxA99.Text = "ソニッククロー→シルバーベインラッシュのコンボ攻撃をします。"
            Case sk_rep(1, 8)
                RichTextBoxA99.Text = "ソニッククロー→シルバーベイン→ミッドナイトフレンジのコンボ攻撃をします。"
            Case sk_rep(1, 9)
                RichTextBoxA99.Text = "ティンダーブレイカー→CBCのコンボ攻撃をします。"
            Case sk_rep(1, 10)
                RichTextBoxA99.Text = "ティンダーブレイカー→CBC→EQCのコンボ攻撃をします。"
            Case sk_rep(1, 11)
                RichTextBoxA99.Text = "打撃3段のコンボを繰り返します。"
            Case sk_rep(1, 12)
                RichTextBoxA99.Text = "指定した敵に対するアクティブ・パッシブ学習を切り替えます。ここでアクティブになる場合、直ちに攻撃を開始します。"
            Case sk_rep(1, 13)
                RichTextBoxA99.Text = "画面内にいるキャラ全員を友達とみなすか否かの切り替えを行います。"
            Case sk_rep(1, 14)
                RichTextBoxA99.Text = "指定したキャラを友達として登録/削除します。"
            Case sk_rep(1, 15)
                RichTextBoxA99.Text = "指定した敵に対して、通常の確率を無視して100％攻撃スキルを使用します。"
            Case sk_rep(1, 16)
                RichTextBoxA99.Text = "緊急事態とみなして、スキルを全力で使用します。"
            Case sk_rep(1, 17)
                RichTextBoxA99.Text = "対象の隣接セルまで移動してからシュタインワンドを使用します。"
            Case sk_rep(1, 18)
                RichTextBoxA99.Text = "自動スキルでペインキラーLv1を指定している場合に、それを適用するキャラを追加指定できます。"
            Case Else
                ' Unknown or empty text restores the tab's default help. The MouseEventArgs is
                ' passed on as a plain EventArgs.
                TabPage10_default(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' Skill entries may only land in the left column (A?1), so the right column is closed to
    ''' drops.
    ''' </summary>
    Private Sub ListBoxA91_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBoxA91.MouseDown
        LabelA01.AllowDrop = True
        LabelA11.AllowDrop = True
        LabelA21.AllowDrop = True
        LabelA31.AllowDrop = True
        LabelA41.AllowDrop = True
        LabelA51.AllowDrop = True
        LabelA61.AllowDrop = True
        LabelA71.AllowDrop = True

        LabelA02.AllowDrop = False
        LabelA12.AllowDrop = False
        LabelA22.AllowDrop = False
        LabelA32.AllowDrop = False
        LabelA42.AllowDrop = False
        LabelA52.AllowDrop = False
        LabelA62.AllowDrop = False
        LabelA72.AllowDrop = False

        ListBoxA91.DoDragDrop(ListBoxA91.Text, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' sender is typed Label, and every control listed in Handles is a label. The dropped string
    ''' replaces the label's text. Whether a label accepts the drop at all was decided by AllowDrop
    ''' in the MouseDown handlers.
    ''' </summary>
    Private Sub LabelA_DragDrop(ByVal sender As System.Windows.Forms.Label, ByVal e As System.Windows.Forms.DragEventArgs) Handles LabelA01.DragDrop, LabelA12.DragDrop, LabelA11.DragDrop, LabelA02.DragDrop, LabelA31.DragDrop, LabelA22.DragDrop, LabelA21.DragDrop, LabelA32.DragDrop, LabelA51.DragDrop, LabelA42.DragDrop, LabelA41.DragDrop, LabelA52.DragDrop, LabelA71.DragDrop, LabelA62.DragDrop, LabelA61.DragDrop, LabelA72.DragDrop
        Dim str As String = e.Data.GetData(GetType(String)).ToString
        sender.Text = str
    End Sub

    ''' <summary>
    ''' The effect stays None unless a string is offered. With None the drop is refused and
    ''' LabelA_DragDrop never runs.
    ''' </summary>
    Private Sub Label_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LabelA01.DragEnter, LabelA12.DragEnter, LabelA11.DragEnter, LabelA02.DragEnter, LabelA31.DragEnter, LabelA22.DragEnter, LabelA21.DragEnter, LabelA32.DragEnter, LabelA51.DragEnter, LabelA42.DragEnter, LabelA41.DragEnter, LabelA52.DragEnter, LabelA71.DragEnter, LabelA62.DragEnter, LabelA61.DragEnter, LabelA72.DragEnter
        If e.Data.GetDataPresent(GetType(System.String)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub
#End Region

#Region "TabPage1"
    Private Sub CheckBox301_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox301.CheckedChanged
        If CheckBox301.Checked Then
            CheckBox302.Checked = False
        End If
        RichTextBox3.Text = "これがチェックされていると、全力攻撃状態では敵ごとの学習状態に関係なく、メインスキルを使用します。"
    End Sub

    Private Sub CheckBox302_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox302.CheckedChanged
        If CheckBox302.Checked Then
            CheckBox301.Checked = False
        End If
        RichTextBox3.Text = "これがチェックされていると、全力攻撃状態では敵ごとの学習状態に関係なく、サブスキルを使用します。"
    End Sub
#End Region


#Region "TabPage11 Upper GroupBox"
    ''' <summary>
    ''' Only two controls are handled, so any sender other than GroupBoxB01 is GroupBoxB99 and gets
    ''' the general tab text.
    ''' </summary>
    Private Sub TabPage11_items(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBoxB01.MouseHover, GroupBoxB99.MouseHover
        If Not sender.Name.ToString() = GroupBoxB01.Name Then
            RichTextBoxB99.Text = "ホムンクルス特有の設定を行います。"
        Else
            RichTextBoxB99.Text = "エレノアのソニッククローおよびティンダーブレイカーのLv2,3,5に対して、スキル置換タブの設定を無視してObmera推奨のスキル置換を採用します。"
        End If
    End Sub
    Private Sub TabPage11_default(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage11.MouseHover
        RichTextBoxB99.Text = "ホムンクルス特有の設定を行います。"
    End Sub
#End Region

#Region "TabPage7 GroupBoxC01"

#Region "Backup/Restore"
    ''' <summary>
    ''' On first use, backup.ini is copied from the master folder. Each radio button's Tag is a
    ''' 1-based slot number, and line Tag−1 holds "type,label". A missing line, a missing comma or a
    ''' non-numeric type throws. The function never returns False; failures throw instead.
    ''' </summary>
    Private Function loadBList() As Boolean
        If Not IO.File.Exists(TextBox6.Text & "\backup.ini") Then
            IO.File.Copy(TextBox6.Text & "\master\backup.ini", TextBox6.Text & "\backup.ini")
        End If
        Dim sr As New IO.StreamReader(TextBox6.Text & "\backup.ini", System.Text.Encoding.GetEncoding("shift_jis"))
        Dim datasets As String = sr.ReadToEnd()
        sr.Close()

        Dim lines() As String = Split(datasets, vbCrLf)
        For Each ctl As Control In GBC01.Controls
            If TypeOf ctl Is RadioButton Then
                Dim slot As Integer = Int32.Parse(ctl.Tag) - 1
                Dim fields() As String = Split(lines(slot), ",")
                backup_type(slot) = Int32.Parse(fields(0))
                backup_txt(slot) = fields(1)
                ctl.Text = backup_txt(slot)
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' A backup_type of 0 marks an empty slot, so restore and delete are disabled for it. BTNC04 is
    ''' always disabled on slot 1. For other slots it is enabled only when both slot 1 and the
    ''' chosen slot hold backups. When slot 1 is empty, BTNC04 keeps its previous state.
    ''' </summary>
    Private Sub RBC_CheckedChanged(ByVal sender As System.Windows.Forms.RadioButton, ByVal e As System.EventArgs) Handles RBC01.CheckedChanged, RBC02.CheckedChanged, RBC03.CheckedChanged, RBC04.CheckedChanged, RBC05.CheckedChanged, RBC06.CheckedChanged, RBC07.CheckedChanged, RBC08.CheckedChanged, RBC09.CheckedChanged, RBC10.CheckedChanged
        TBC01.Text = sender.Text
        If backup_type(Int32.Parse(sender.Tag) - 1) = 0 Then
            BTNC02.Enabled = False
            BTNC03.Enabled = False
        Else
            BTNC02.Enabled = True
            BTNC03.Enabled = True
        End If
        If Int32.Parse(sender.Tag) = 1 Then
            BTNC04.Enabled = False
        ElseIf Not backup_type(0) = 0 Then
            If backup_type(Int32.Parse(sender.Tag) - 1) = 0 Then
                BTNC04.Enabled = False
            Else
                BTNC04.Enabled = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' The category is the combo index + 1, and values above 16 are shifted by 31. For example,
    ''' index 15 gives 16, while index 16 gives 17 → 48. A nonzero result from backupFiles aborts
    ''' before the label or the arrays change. If no slot is checked, idx stays −1, but the list is
    ''' still rewritten and success is reported.
    ''' </summary>
    Private Sub BTNC01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNC01.Click
        Dim idx As Integer = -1
        Dim cat As Integer = ComboBox1.SelectedIndex + 1
        If cat > 16 Then
            cat += 31
        End If
        For Each ctl As Control In GBC01.Controls
            If TypeOf ctl Is RadioButton AndAlso DirectCast(ctl, RadioButton).Checked Then
                idx = Int32.Parse(ctl.Tag) - 1
                If FileManager.backupFiles(idx, cat) <> 0 Then
                    MsgBox("中止しました。")
                    Exit Sub
                End If
                ctl.Text = TBC01.Text
            End If
        Next
        If idx >= 0 Then
            backup_type(idx) = cat
            backup_txt(idx) = TBC01.Text
        End If
        update_backuplist()
        BTNC02.Enabled = True
        BTNC03.Enabled = True
        MsgBox("バックアップしました。")
    End Sub
    ''' <summary>
    ''' Restores the checked slot, reloads settings and shows the tabs again. It passes 0 to
    ''' MainWin.setAutoRestore, where BTNC04 passes the spinner value instead.
    ''' </summary>
    Private Sub BTNC02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNC02.Click
        If MsgBox("現在の設定を上書きします。リストアしていいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            MsgBox("中止します。")
            Exit Sub
        End If

        Dim cat As Integer = ComboBox1.SelectedIndex + 1
        If cat > 16 Then
            cat += 31
        End If
        restore_core()
        Button3.Enabled = True
        Cover.Visible = False
        TabControl1.Visible = True
        MainWin.setAutoRestore(0)
        MsgBox("リストアしました。")
    End Sub

    ''' <summary>
    ''' Acts on the first checked radio only. LoadIni runs after the files are restored so the form
    ''' reflects them. Note that the slot label is reset to TBC01's text.
    ''' </summary>
    Private Sub restore_core()
        For Each ctl As Control In GBC01.Controls
            If TypeOf ctl Is RadioButton AndAlso DirectCast(ctl, RadioButton).Checked Then
                FileManager.restoreFiles(Int32.Parse(ctl.Tag) - 1)
                ctl.Text = TBC01.Text
                Exit For
            End If
        Next
        LoadIni()
    End Sub


    ''' <summary>
    ''' Type 0 marks the slot empty, so reselecting it later disables restore and delete through
    ''' RBC_CheckedChanged.
    ''' </summary>
    Private Sub BTNC03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNC03.Click
        Dim idx As Integer = -1
        If MsgBox("本当に削除してしていいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            MsgBox("中止します。")
            Exit Sub
        End If

        TBC01.Text = "<<未登録>>"
        For Each ctl As Control In GBC01.Controls
            If TypeOf ctl Is RadioButton AndAlso DirectCast(ctl, RadioButton).Checked Then
                idx = Int32.Parse(ctl.Tag) - 1
                FileManager.deleteBackup(idx)
                ctl.Text = TBC01.Text

            End If
        Next
        If idx >= 0 Then
            backup_type(idx) = 0
            backup_txt(idx) = TBC01.Text
        End If
        update_backuplist()
        BTNC02.Enabled = False
        BTNC03.Enabled = False
        MsgBox("削除しました。")
    End Sub

    ''' <summary>
    ''' Rewrites all ten slots as "type,text" plus CRLF, in the format loadBList reads. The fixed
    ''' 0–9 range matches the ten radio buttons RBC01–RBC10.
    ''' </summary>
    Private Sub update_backuplist()
        Dim wk As String = ""
        For i As Integer = 0 To 9
            wk &= backup_type(i).ToString() & "," & backup_txt(i) & vbCrLf
        Next

        Dim sw As New IO.StreamWriter(TextBox6.Text & "\backup.ini", False, System.Text.Encoding.GetEncoding("shift_jis"))
        sw.Write(wk)
        sw.Close()
    End Sub
#End Region

#Region "Temporary Restore"
    ''' <summary>
    ''' Performs the same restore as BTNC02, then hands NUMC01's value to MainWin.setAutoRestore. A
    ''' returned time at or before now is shown as "no auto-restore"; otherwise it is shown as
    ''' year/month/day hour:minute.
    ''' </summary>
    Private Sub BTNC04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNC04.Click
        If MsgBox("現在の設定を上書きします。リストアしていいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            MsgBox("中止します。")
            Exit Sub
        End If

        restore_core()
        Button3.Enabled = True
        Cover.Visible = False
        TabControl1.Visible = True

        Dim dt As Date = MainWin.setAutoRestore(NUMC01.Value)
        If dt.Ticks <= System.DateTime.Now.Ticks Then
            LblC04.Text = "<<自動リストアなし>>"
        Else
            LblC04.Text = dt.ToString("yyyy/MM/dd HH:mm")
        End If
        MsgBox("一時リストアしました。")
    End Sub
#End Region
#End Region
End Class

#Region "Command list"
''' <summary>
''' A DataTable of command entries keyed by a unique ID. None of the columns set a DataType, so
''' every column holds strings.
''' </summary>
Public Class cCom
    Inherits System.Data.DataTable

    ''' <summary>
    ''' ReadOnly still allows values to be written into a new row before it is added. Any change
    ''' after Rows.Add throws.
    ''' </summary>
    Public Sub New()
        Dim clmID As New System.Data.DataColumn
        clmID.ColumnName = "ID"
        clmID.ReadOnly = True
        clmID.Unique = True
        Me.Columns.Add(clmID)
        Me.PrimaryKey = New System.Data.DataColumn() {Me.Columns("ID")}

        Dim clmMethod As New System.Data.DataColumn
        clmMethod.ColumnName = "Method"
        clmMethod.ReadOnly = True
        clmMethod.Unique = False
        Me.Columns.Add(clmMethod)

        Dim clmPrm As New System.Data.DataColumn
        clmPrm.ColumnName = "Prm"
        clmPrm.ReadOnly = True
        clmPrm.Unique = False
        Me.Columns.Add(clmPrm)

        Dim clmName As New System.Data.DataColumn
        clmName.ColumnName = "Name"
        clmName.ReadOnly = True
        clmName.Unique = False
        Me.Columns.Add(clmName)

        Dim clmText As New System.Data.DataColumn
        clmText.ColumnName = "Text"
        clmText.ReadOnly = True
        clmText.Unique = False
        Me.Columns.Add(clmText)
    End Sub

    ''' <summary>
    ''' Adds a row only when the ID is not already present. A later duplicate ID is silently
    ''' ignored, so the first definition read by LoadOpt wins.
    ''' </summary>
    Public Sub SetRow(ByVal a_id As Integer, ByVal a_method As String, ByVal a_param As String, ByVal a_name As String, ByVal a_text As String)
        Dim myRow As DataRow
        myRow = Me.Rows.Find(a_id)
        If myRow Is Nothing Then
            myRow = Me.NewRow
            myRow.Item("ID") = a_id
            myRow.Item("Method") = a_method
            myRow.Item("Prm") = a_param
            myRow.Item("Name") = a_name
            myRow.Item("Text") = a_text
            Me.Rows.Add(myRow)
        End If
    End Sub

    ''' <summary>
    ''' Find with an unknown key is a no-op. Rows added by SetRow are never accepted, so Delete
    ''' removes them outright.
    ''' </summary>
    Public Sub DelRow(ByVal key As String)
        Dim myRow As DataRow
        myRow = Me.Rows.Find(key)
        If myRow Is Nothing Then
            Exit Sub
        End If
        myRow.Delete()
    End Sub

    ''' <summary>
    ''' Returns False only when the file is missing; a malformed data line throws instead. Lines
    ''' starting with "-" are gathered into cmt, which is reset after each data row. Lines without a
    ''' comma are skipped. A data line needs an integer first field and at least five fields, and
    ''' fields past the fifth are dropped. The Finally block closes the reader even when parsing
    ''' throws.
    ''' </summary>
    Public Function LoadOpt(ByVal fname As String) As Boolean
        'オプション項目ファイルが読めない
        Dim cline As String
        Dim realline As String
        Dim cmt As String
        Dim datas() As String

        Dim fileCode As System.Text.Encoding = System.Text.Encoding.GetEncoding(932) 'UTF-8 なら 65001
        Dim fileCodeUnicode As System.Text.Encoding = System.Text.Encoding.Unicode 'UTF-8 なら 65001
        Dim buffer() As Byte = New Byte() {}

        If Not System.IO.File.Exists(fname) Then
            Return False
        End If

        Dim sr As New System.IO.StreamReader(fname, System.Text.Encoding.GetEncoding("shift_jis"))
        cmt = ""
        Try
            While sr.Peek() <> -1
                cline = sr.ReadLine()
                ' Each line is re-encoded to code page 932 bytes and converted to UTF-16.
                ' Characters that code page 932 cannot represent may be replaced during GetBytes.
                buffer = fileCode.GetBytes(cline)
                realline = fileCodeUnicode.GetString(System.Text.Encoding.Convert(fileCode, fileCodeUnicode, buffer))
                If Not realline = "" Then
                    ' Substring(0, 1) is reached only for non-empty lines, so it cannot run past
                    ' the end.
                    If realline.Substring(0, 1) = "-" Then
                        cmt = cmt & realline & vbCrLf
                    Else
                        If realline.IndexOf(",") <> -1 Then
                            datas = realline.Split(New Char() {","c})
                            SetRow(Integer.Parse(datas(0)), datas(1), datas(2), datas(3), datas(4))
                            cmt = ""
                        End If
                    End If
                End If
            End While
        Finally
            sr.Close()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Returns an empty string for an unknown id. A key that is not one of the five column names
    ''' makes Item throw.
    ''' </summary>
    Public Function GetString(ByVal id As String, ByVal key As String) As String
        Dim rc As String
        Dim myRow As DataRow
        myRow = Me.Rows.Find(id)
        If Not myRow Is Nothing Then
            rc = myRow.Item(key).ToString
        Else
            rc = ""
        End If
        Return rc
    End Function
End Class
#End Region
