' Implements a form for editing per-enemy combat settings for one selected homunculus type. The
' grid dg2 is bound to a cEnemy table, which loads enemy names from lib\mobname.lua and that
' type's settings from vs_enemy_N.ini, and later saves both. The caller must hand over the path,
' the type id, the table and the chat object through the Set methods before the form loads,
' because EnemyEdit_Load reads all of them. A cover panel hides the grid until a load succeeds,
' and changing the type hides it again. Cell validation, a help panel that follows the current
' column, a text search, and copying a type's file to an evolved type's file complete the editor.
Imports System.Threading.Thread
Imports System.Text
Imports System.Text.RegularExpressions
Public Class EnemyEdit
    ''' <summary>
    ''' Shared table bound to dg2; LoadEnemy clears and refills it, and BSave_Click writes it back
    ''' to disk.
    ''' </summary>
    Private enemyTable As cEnemy
    ''' <summary>
    ''' Chat object used only once, after a successful save, to send a command.
    ''' </summary>
    Private chat As chatdata
    ''' <summary>
    ''' Type id set by the caller. The default 0 matches neither mapped range in EnemyEdit_Load, so
    ''' the form opens on the first entry without loading anything.
    ''' </summary>
    Private currenthom As Integer = 0
    ''' <summary>
    ''' Base folder for every file path. It is joined to file names by plain concatenation, so
    ''' whatever separator it ends with is used as given.
    ''' </summary>
    Private sFpath As String
    ''' <summary>
    ''' Row index of the last search hit, or -1 when no hit is current.
    ''' </summary>
    Private sPos As Integer
    Private bImeUsed As Boolean

    ''' <summary>
    ''' Stores the base folder; the ByRef parameter is only read here.
    ''' </summary>
    Public Sub SetPath(ByRef ps As String)
        sFpath = ps
    End Sub
    ''' <summary>
    ''' Must be called before the form loads, since EnemyEdit_Load picks the combo entry from this
    ''' id.
    ''' </summary>
    Public Sub setHomID(ByVal id As Integer)
        currenthom = id
    End Sub

    ''' <summary>
    ''' Supplies the table that the grid binds to in EnemyEdit_Load, so it must be set before the
    ''' form is shown.
    ''' </summary>
    Public Sub SetEnemyTable(ByRef dt As cEnemy)
        enemyTable = dt
    End Sub

    Public Sub SetChat(ByRef dt As chatdata)
        chat = dt
    End Sub

    ''' <summary>
    ''' Binds the table, lays out the columns, then selects the combo entry for the caller's type id
    ''' and loads it when the id is known.
    ''' </summary>
    Private Sub EnemyEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '↓setup table 一旦、ホムTBと同じでF。
        dg2.DataSource = enemyTable
        ' Saving stays off until LoadEnemy succeeds, so an empty or stale table cannot be written
        ' over a type's file.
        BSave.Enabled = False
        ' The cover is sized to sit exactly over the grid, hiding it and showing the prompt until
        ' data is loaded.
        Cover.Location = dg2.Location
        Cover.Width = dg2.Width
        Cover.Height = dg2.Height
        Cover.Text = "学習対象のホム種類を選んで [Load] を押してください。"

        ' Column widths below are fixed numbers tuned for two-line headers, so user resizing is
        ' turned off.
        dg2.AllowUserToResizeRows = False
        dg2.AllowUserToResizeColumns = False
        '変更禁止設定
        '編集可：Skill  SLevel  STimes   Priority  SRate  Active < しょっちゅう変える予定の項目
        '変更その他：その他にて、ホム種類による差が少ないもの
        dg2.Columns("ID").Width = 39
        dg2.Columns("ID").HeaderText = "敵ID"
        dg2.Columns("EnemyName").Width = 130
        dg2.Columns("EnemyName").HeaderText = "名前"
        dg2.Columns("Priority").Width = 30
        dg2.Columns("Priority").HeaderText = "優先度"
        dg2.Columns("Priority").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("Active").Width = 36
        dg2.Columns("Active").HeaderText = "能動" & vbCrLf & "/受動"
        dg2.Columns("Active").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg2.Columns("CC").Width = 36
        dg2.Columns("CC").HeaderText = "白兵" & vbCrLf & "/射撃"
        dg2.Columns("CC").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg2.Columns("CC").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("Skill").Width = 36
        dg2.Columns("Skill").HeaderText = "スキル" & vbCrLf & "使用率"
        dg2.Columns("Skill").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg2.Columns("Skill").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("SLevel").Width = 36
        dg2.Columns("SLevel").HeaderText = "スキル" & vbCrLf & "レベル"
        dg2.Columns("SLevel").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg2.Columns("SLevel").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("vCast").Width = 36
        dg2.Columns("vCast").HeaderText = "詠唱" & vbCrLf & "反応"
        dg2.Columns("vCast").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg2.Columns("vCast").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("Same").Width = 36
        dg2.Columns("Same").HeaderText = "同時" & vbCrLf & "攻撃"
        dg2.Columns("Same").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg2.Columns("Same").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("First").Width = 36
        dg2.Columns("First").HeaderText = "初撃" & vbCrLf & "スキル"
        dg2.Columns("First").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg2.Columns("First").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("SSelect").Width = 36
        dg2.Columns("SSelect").HeaderText = "スキル" & vbCrLf & "選択"
        dg2.Columns("SSelect").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg2.Columns("SSelect").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("SRate").Width = 36
        dg2.Columns("SRate").HeaderText = "スキル" & vbCrLf & "選択率"
        dg2.Columns("SRate").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg2.Columns("SRate").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("STimes").Width = 36
        dg2.Columns("STimes").HeaderText = "スキル" & vbCrLf & "回数制限"
        dg2.Columns("STimes").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dg2.Columns("STimes").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("SBlock").Width = 30
        dg2.Columns("SBlock").HeaderText = "特殊制限"
        dg2.Columns("SBlock").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("SBlock").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("SArea").Width = 30
        dg2.Columns("SArea").HeaderText = "範囲攻撃許可"
        dg2.Columns("SArea").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dg2.Columns("SArea").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        '↑setup table..

        If 1 <= currenthom And currenthom <= 16 Then
            ' Ids 1 to 16 map to combo indices 0 to 15; for example, id 5 selects index 4 and
            ' loads vs_enemy_5.ini.
            ComboBox2.SelectedIndex = currenthom - 1
            LoadEnemy()
        ElseIf 48 <= currenthom And currenthom <= 52 Then
            ' Ids 48 to 52 map to indices 16 to 20; for example, id 50 selects index 18, which
            ' LoadEnemy turns back into 18 + 1 + 31 = 50.
            ComboBox2.SelectedIndex = currenthom - 32
            LoadEnemy()
        Else
            ' For any other id, the first entry is selected without loading, so the cover stays up
            ' until Load is pressed.
            ComboBox2.SelectedIndex = 0
        End If
        ' No search hit yet, so the first downward search starts at row 0.
        sPos = -1

    End Sub

    ''' <summary>
    ''' Writes the shared name file and then this type's settings file, and tells the running script
    ''' through chat that settings changed.
    ''' </summary>
    Private Sub BSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSave.Click

        Dim iH As Integer
        Dim sSave As String

        Try

            ' The name file is shared by all types, so saving any type rewrites the names for
            ' every type.
            enemyTable.SaveMobname(sFpath & "lib\mobname.lua")

            ' This is the inverse of the combo mapping. Index 16 gives 17, which becomes 48; index
            ' 3 gives 4, which stays 4.
            iH = ComboBox2.SelectedIndex + 1
            If iH > 16 Then
                iH = iH + 31
            End If
            sSave = sFpath & "\vs_enemy_" & iH.ToString & ".ini"

            enemyTable.SaveOpt(sSave)
            ' Sent only when both saves finished without an exception; any failure skips the
            ' command and shows the exception text instead.
            chat.ChatCommand("AlviVel : ！設定")

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Refills the table from disk for the selected type. It unlocks Save and, for the first 16
    ''' types, Copy, and it drops the cover only when the settings file was found and read.
    ''' </summary>
    Private Sub LoadEnemy()
        Dim i As Integer

        Try
            ' Clearing first keeps rows from an earlier type out of the new load. The names are
            ' read before the per-type settings. The grid's new-row line is off while the bound
            ' table fills: Mono's grid drops the last added row otherwise.
            dg2.AllowUserToAddRows = False
            enemyTable.Clear()
            enemyTable.LoadMobname(sFpath & "lib\mobname.lua", 0)
            ' Index to file number: indices 0 to 15 give 1 to 16, and indices 16 to 20 give 48 to
            ' 52.
            i = ComboBox2.SelectedIndex + 1
            If i > 16 Then
                i = i + 31
            End If
            ' A missing file leaves the table holding only the names. Save stays as it was and the
            ' cover stays up, with the reason shown in the status bar.
            If enemyTable.LoadOpt(sFpath & "\vs_enemy_" & i.ToString & ".ini") = False Then
                StatusLabel.Text = "vs_enemy_" & i.ToString & ".ini ファイルがありません。"
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            ' Runs on every exit path, including the early Exit Sub calls above, so the new-row
            ' line always comes back.
            dg2.AllowUserToAddRows = True
        End Try

        ' Reached only after a successful load, so Save and the hidden cover always mean the grid
        ' holds a loaded type.
        BSave.Enabled = True
        Cover.Visible = False
        ' Indices 16 to 20, the ids 48 to 52, have no copy target in BCopy_Click, so Copy is
        ' disabled for them.
        If ComboBox2.SelectedIndex < 16 Then
            BCopy.Enabled = True
        Else
            BCopy.Enabled = False
        End If

    End Sub

    Private Sub BLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLoad.Click
        LoadEnemy()
    End Sub

    ''' <summary>
    ''' Any type change invalidates the loaded data, so Save and Copy are locked and the grid is
    ''' covered until Load is pressed again.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        BSave.Enabled = False
        Cover.Visible = True
        BCopy.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks each edited cell by column position. The positions follow the column order Priority,
    ''' Active, CC, Skill, SLevel, vCast, Same, First, SSelect, SRate, STimes, SBlock, SArea
    ''' starting at index 2, so a change in the table's column order moves these checks. Setting
    ''' e.Cancel keeps the user in the cell.
    ''' </summary>
    Private Sub dg2_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dg2.CellValidating

        ' True means the entered text is rejected.
        Dim b As Boolean = False
        '各値についてチェックを行う
        If e.ColumnIndex = 2 Then
            '優先度
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                ' Integer outside 0 to 9 is rejected; for example, "12" sets b and cancels, while
                ' "7" passes.
                b = Integer.Parse(e.FormattedValue.ToString) < 0 Or Integer.Parse(e.FormattedValue.ToString) > 9
            Else
                ' Non-numeric text is rejected, but an empty cell passes, so a value can be
                ' cleared.
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0 から9 の値を設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 3 Then
            '能動/受動
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                b = Not (Integer.Parse(e.FormattedValue.ToString) = 0 Or Integer.Parse(e.FormattedValue.ToString) = 1)
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("1（能動）か 0（受動）のどちらかを設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 4 Then
            '白兵/射撃
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                b = Not (Integer.Parse(e.FormattedValue.ToString) = 0 Or Integer.Parse(e.FormattedValue.ToString) = 1)
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0（白兵戦）か 1（射撃戦）のどちらかを設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 5 Then
            'スキル使用率
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                b = Integer.Parse(e.FormattedValue.ToString) < 0 Or Integer.Parse(e.FormattedValue.ToString) > 9
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0 から9 の値を設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 6 Then
            'スキルレベル
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                b = Integer.Parse(e.FormattedValue.ToString) < 0 Or Integer.Parse(e.FormattedValue.ToString) > 5
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0 から5の値を設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 7 Then
            '詠唱反応
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                b = Integer.Parse(e.FormattedValue.ToString) < 0 Or Integer.Parse(e.FormattedValue.ToString) > 4
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0 から4の値を設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 8 Then
            '同時攻撃
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                b = Not (Integer.Parse(e.FormattedValue.ToString) = 0 Or Integer.Parse(e.FormattedValue.ToString) = 1)
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0（同時攻撃しない）か 1（同時攻撃する）のどちらかを設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 9 Then
            '初撃スキル
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                b = Not (Integer.Parse(e.FormattedValue.ToString) = 0 Or Integer.Parse(e.FormattedValue.ToString) = 1)
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0（通常スキル）か 1（専用スキル）のどちらかを設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 10 Then
            'スキル選択
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                ' Accepts only 0, 1 or 2; for example, 3 fails because the check is 0 to 2
                ' inclusive.
                b = Not (Integer.Parse(e.FormattedValue.ToString) >= 0 And Integer.Parse(e.FormattedValue.ToString) <= 2)
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0（スキル１）、 1（スキル２）、2（スキル１，２ランダム）のいずれかを設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 11 Then
            'スキル選択率
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                ' A percentage from 0 to 100 inclusive; "101" or "-1" is rejected.
                b = Not (Integer.Parse(e.FormattedValue.ToString) >= 0 And Integer.Parse(e.FormattedValue.ToString) <= 100)
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0～100 の値を設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 12 Then
            'スキル回数制限
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                b = Not (Integer.Parse(e.FormattedValue.ToString) = 0 Or Integer.Parse(e.FormattedValue.ToString) = 1)
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0（制限する）か 1（制限しない）のどちらかを設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 13 Then
            '特殊制限
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                ' Accepts 0, 1 or 2, the same range check as the skill selection column.
                b = Not (Integer.Parse(e.FormattedValue.ToString) >= 0 And Integer.Parse(e.FormattedValue.ToString) <= 2)
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0（標準に従う）、1（制限しない）、2（制限する）のいずれかを設定してください。")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = 14 Then
            '範囲攻撃禁止設定
            If Integer.TryParse(e.FormattedValue.ToString, Nothing) = True Then
                b = Not (Integer.Parse(e.FormattedValue.ToString) = 0 Or Integer.Parse(e.FormattedValue.ToString) = 1)
            Else
                b = e.FormattedValue.ToString <> ""
            End If
            If b Then
                MsgBox("0（許可）か 1（禁止）のどちらかを設定してください。")
                e.Cancel = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the help box with a description of the column just entered, then bolds the selected
    ''' leading characters, which cover the column's title line.
    ''' </summary>
    Private Sub dg2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg2.CellEnter
        Dim baseFont As Font = RichTextBox1.SelectionFont
        ' Keeps the current family and size and adds bold to the existing style.
        Dim boldFont As Font = New Font(baseFont.FontFamily, baseFont.Size, baseFont.Style Or FontStyle.Bold)

        RichTextBox1.Clear()
        Select Case e.ColumnIndex
            Case 0
                RichTextBox1.Text = "敵ID" & vbCrLf & "敵の種類を区別する数値。編集できません。"
                ' The length below equals the character count of the title word before vbCrLf, so
                ' only the title is bolded; for example, 3 covers "優先度".
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 3

            Case 1
                RichTextBox1.Text = "名前" & vbCrLf & "敵種類名称。(不明)になっているものは、Obmeraが名前を知らないものです。" & vbCrLf & _
                    "これに基づいてチャットコマンドを利用できます。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 2

            Case 2
                RichTextBox1.Text = "優先度" & vbCrLf & "その敵の脅威レベル。0～9の数値で、大きいものほど「危険」と判断します。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 3

            Case 3
                RichTextBox1.Text = "能動/受動" & vbCrLf & "その敵を積極的に攻撃するか反撃限定か。積極的なら１、反撃のみなら０を設定。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 5

            Case 4
                RichTextBox1.Text = "白兵/射撃" & vbCrLf & "その敵に対して距離をとった射撃戦闘をするか否か。通常は０、距離をとるなら１を設定。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 5

            Case 5
                RichTextBox1.Text = "スキル使用率" & vbCrLf & "単体攻撃スキルの使用率。0～9、0なら一切使用せず、大きいほどよく使用します。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 6

            Case 6
                RichTextBox1.Text = "スキルレベル" & vbCrLf & "その敵に対して使う単体攻撃スキルのレベル。0も指定可能で、その場合デフォルト値を使用します。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 6

            Case 7
                RichTextBox1.Text = "詠唱反応" & vbCrLf & "その敵が詠唱を始めた場合の振る舞い。0～4の数値で、なにもしないなら0指定。" & vbCrLf & _
                    "1:白兵戦で妨害  2:スキルで妨害  3:対象を最優先に 4:対象を後回しに"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 4

            Case 8
                RichTextBox1.Text = "同時攻撃" & vbCrLf & "ボスが攻撃した場合に、通常の優先度を無視して同じ敵を攻撃する条件。通常通りなら０、これが１になっている敵は優先度無視。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 4

            Case 9
                RichTextBox1.Text = "初撃スキル" & vbCrLf & _
                    "その敵に初めてスキルを使用するとき、初撃撃専用のスキルを使うか否かの設定。通常通りなら０、１になっている敵には初撃スキルを使用する。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 5

            Case 10
                RichTextBox1.Text = "スキル選択" & vbCrLf & "その敵への自動スキルにおいて、登録済のメインスキル・サブスキルのどちらを使うかの設定。" & _
                    "0ならメインスキル、1ならサブスキルを使用。2ならどちらかをランダムに使用、3ならメイン・サブを交互に使用します。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 5

            Case 11
                RichTextBox1.Text = "スキル選択率" & vbCrLf & "スキル選択を「２」にしているとき、サブスキルを使用する確率（％）を指定します。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 6

            Case 12
                RichTextBox1.Text = "スキル回数制限" & vbCrLf & "同じ敵にスキルを連続的に使用するとき、その発生率への影響を調整します。この値が１ならば、制限なし。" & _
                    "０ならば、少しずつ使用率を低下させます。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 7

            Case 13
                RichTextBox1.Text = "特殊制限" & vbCrLf & "SBR44、EQC の誤爆防止用の設定です。これらのスキルを手動使用しようとしたとき、" & _
                    "この値が１の場合は使用を取りやめます。０の場合、デフォルト設定に従います。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 4

            Case 14
                RichTextBox1.Text = "範囲攻撃制限" & vbCrLf & "範囲攻撃を禁止する設定。この値が１の場合、範囲攻撃でこの敵を巻き込まないよう配慮します。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 6

            Case 15
                ' The text shown for this column is the cell's own value instead of a fixed
                ' description.
                RichTextBox1.Clear()
                RichTextBox1.Text = dg2.Item(e.ColumnIndex, e.RowIndex).Value.ToString
            Case Else
                ' For other columns the header text is shown and its first two characters are
                ' bolded.
                RichTextBox1.Text = dg2.Columns.Item(e.ColumnIndex).HeaderText
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 2
                RichTextBox1.SelectionFont = boldFont

        End Select
        ' Applies bold to whatever range was selected in the branch above.
        RichTextBox1.SelectionFont = boldFont
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        search(True)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        search(False)
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' In VB, And binds tighter than Or, so this reads as Shift+Enter or Shift+F3, which
        ' searches upward.
        If e.Shift And e.KeyCode = Keys.Enter Or e.Shift And e.KeyCode = Keys.F3 Then
            search(False)
            ' Stops the key from reaching the text box, so Enter adds nothing and makes no sound.
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Enter Or e.KeyCode = Keys.F3 Then
            search(True)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub dg2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dg2.KeyDown

        ' Inside the grid only F3 searches, because Enter keeps its normal meaning for moving
        ' between rows.
        If e.Shift And e.KeyCode = Keys.F3 Then
            search(False)
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.F3 Then
            search(True)
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Finds the next row, downward or upward from the last hit, whose ID or name contains the
    ''' search text. It selects the row and scrolls to it, or reports the end of the list and resets
    ''' the position.
    ''' </summary>
    Private Sub search(ByVal down As Boolean)
        'ドキュメント下向き検索
        Dim i As Integer
        Dim hit As Boolean
        Dim col As Integer
        Dim sstart As Integer

        ' Text that IsNumeric accepts is looked up in the ID column (0); anything else is looked
        ' up in the name column (1).
        col = 1
        If IsNumeric(TextBox1.Text) Then col = 0
        hit = False
        ' The search starts one row past the last hit in the chosen direction. sPos starts at -1
        ' and returns to -1 after a miss, so a new downward search begins at row 0.
        sstart = IIf(down, sPos + 1, sPos - 1)
        ' A downward search stops at Rows.Count - 2 because the last grid row is the new-row line,
        ' which has no data; an upward search stops at row 0.
        Dim j As Integer = IIf(down, dg2.Rows.Count - 2, 0)
        Dim k As Integer = IIf(down, 1, -1)
        ' After a miss, sPos is -1, so an upward search starts at -2 and the loop does not run; it
        ' reports the end at once, and a downward search is needed first.
        For i = sstart To j Step k
            ' The search text is matched as plain text, so characters such as "." or "(" in a
            ' name search stand for themselves.
            If System.Text.RegularExpressions.Regex.IsMatch _
                    (dg2.Rows(i).Cells(col).Value.ToString, System.Text.RegularExpressions.Regex.Escape(TextBox1.Text)) Then
                hit = True
                Exit For
            End If
        Next
        If hit Then
            dg2.ClearSelection()
            dg2.Rows(i).Selected = True
            sPos = i
            ' A hit past row 4 is scrolled so that three rows show above it; for example, a hit at
            ' row 10 makes row 7 the top row.
            If i > 4 Then
                dg2.FirstDisplayedScrollingRowIndex = i - 3
            Else
                dg2.FirstDisplayedScrollingRowIndex = i
            End If
        Else
            MsgBox("リストの最後まで検索しました。")
            ' Resetting to -1 makes the next downward search wrap to row 0.
            sPos = -1
        End If

    End Sub

    ''' <summary>
    ''' Copies the selected type's settings file on disk to an evolved type's file. Unsaved grid
    ''' edits are not included, because the file is copied rather than the table.
    ''' </summary>
    Private Sub BCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCopy.Click
        '現在ロードされている敵について、進化先への転用
        '現在白兵・射撃ホムならば、次に出てくる進化種のうち、どれにコピーするかタイプ確認。
        Dim hidx As Integer
        Dim eidx As Integer
        hidx = ComboBox2.SelectedIndex + 1
        ' Types 1 to 8 each have one fixed target eight numbers higher; for example, type 3 copies
        ' to vs_enemy_11.ini.
        If hidx < 9 Then
            '白兵・射撃タイプならば
            eidx = hidx + 8
            If MsgBox("現在の学習データを、進化先ホムデータに適用します。よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                MsgBox("中止します。")
                Exit Sub
            End If
            '進化先に設定がすでに在る場合、上書き確認
            If IO.File.Exists(sFpath & "\vs_enemy_" & eidx.ToString & ".ini") Then
                If MsgBox("進化先データがすでに存在します。上書きしてもよいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                    MsgBox("中止します。")
                    Exit Sub
                End If
                ' The old target is deleted after confirmation because File.Copy without the
                ' overwrite flag throws when the destination exists.
                IO.File.Delete(sFpath & "\vs_enemy_" & eidx.ToString & ".ini")
            End If
            IO.File.Copy(sFpath & "\vs_enemy_" & hidx.ToString & ".ini", sFpath & "\vs_enemy_" & eidx.ToString & ".ini")
            MsgBox("コピーしました。")
        ElseIf hidx < 17 Then
            '原種ホムならば、追加で亜種のどれにコピーするかタイプ確認。
            Dim sFm As New SelHomtype
            If sFm.ShowDialog = DialogResult.Cancel Then
                MsgBox("中止します。")
                Exit Sub
            End If
            eidx = sFm.seldata
            ' A dialog closed without a choice leaves seldata at 0, which is treated as a cancel.
            If eidx = 0 Then
                '選択されない
                MsgBox("中止します。")
                Exit Sub
            End If
            '進化先に設定がすでに在る場合、上書き確認
            If IO.File.Exists(sFpath & "\vs_enemy_" & eidx.ToString & ".ini") Then
                If MsgBox("進化先データがすでに存在します。上書きしてもよいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                    MsgBox("中止します。")
                    Exit Sub
                End If
                IO.File.Delete(sFpath & "\vs_enemy_" & eidx.ToString & ".ini")
            End If
            IO.File.Copy(sFpath & "\vs_enemy_" & hidx.ToString & ".ini", sFpath & "\vs_enemy_" & eidx.ToString & ".ini")
            MsgBox("コピーしました。")
        Else
            ' Indices 16 and above never reach here through the button, since LoadEnemy disables
            ' Copy for them; this branch only guards that range.
            Exit Sub
        End If

    End Sub
End Class
