''' <summary>
''' Edits the friend list in a grid bound to a cFriend table. The table is filled from friend.ini
''' under the path given to SetPath, written back on Save, and a chat command is then sent through
''' the chatdata object. A friend can also be removed after a confirmation. SetPath, SetFriend and
''' SetChat must be called before the form is shown, because Load binds friendList and Shown loads
''' the file straight away. A help box describes whichever column the cursor enters.
''' </summary>
Public Class FriendWin
    Private friendList As cFriend
    Private sFpath As String
    Private chat As chatdata

    Public Sub SetPath(ByRef ps As String)
        sFpath = ps
    End Sub

    Public Sub SetFriend(ByRef dt As cFriend)
        friendList = dt
    End Sub

    Public Sub SetChat(ByRef obj As chatdata)
        chat = obj
    End Sub

    ''' <summary>
    ''' The Cover label is laid over the grid to show that there are no friends registered. The
    ''' columns ID, NAME, LOCK and AUTO must exist in friendList, or the column lookups fail.
    ''' </summary>
    Private Sub FriendWin_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Cover.Width = 450
        Cover.Height = 310
        Cover.Location = New Point(10, 12)
        Cover.Text = "友達登録がありません。"
        Cover.Visible = True
        dg1.DataSource = friendList

        'ID
        dg1.Columns("ID").Width = 100
        dg1.Columns("ID").HeaderText = "キャラクターID"
        ' NAME
        dg1.Columns("NAME").Width = 202
        dg1.Columns("NAME").HeaderText = "登録名"
        ' Caps what can be typed into a registered name at 32 characters.
        CType(dg1.Columns("NAME"), DataGridViewTextBoxColumn).MaxInputLength = 32
        ' LOCK
        dg1.Columns("LOCK").Width = 40
        dg1.Columns("LOCK").HeaderText = "ロック"
        dg1.Columns("LOCK").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        'AUTO
        dg1.Columns("AUTO").Width = 40
        dg1.Columns("AUTO").HeaderText = "自動登録"
        dg1.Columns("AUTO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

    End Sub

    Private Sub LoadFriend()
        ' The Cover label hides the grid and Save stays disabled until a load succeeds; when
        ' LoadIni does not return True, the Cover stays up over the grid.
        Cover.Visible = True
        BSave.Enabled = False
        Try
            ' Mono's grid drops the last row added to the bound table while the new-row line is on.
            dg1.AllowUserToAddRows = False
            friendList.Clear()
            If friendList.LoadIni(sFpath & "friend.ini") = True Then
                Cover.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Exit Sub skips re-enabling Save, so after a failed load the list cannot be saved;
            ' the Finally block still runs before leaving.
            Exit Sub
        Finally
            dg1.AllowUserToAddRows = True
        End Try

        BSave.Enabled = True
    End Sub

    Private Sub SaveFriend()
        Try
            ' Errors are shown and swallowed, so the caller cannot tell whether the file was
            ' written.
            friendList.SaveIni(sFpath & "friend.ini")
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

    End Sub

    Private Sub BLoad_Click(sender As System.Object, e As System.EventArgs) Handles BLoad.Click
        LoadFriend()
    End Sub

    Private Sub FriendWin_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Shown fires after Load, so the columns are already configured when the table is filled.
        LoadFriend()
    End Sub

    Private Sub BSave_Click(sender As System.Object, e As System.EventArgs) Handles BSave.Click
        SaveFriend()

        ' Runs after SaveFriend returns, whether or not the save raised; chat must have been set
        ' with SetChat.
        chat.ChatCommand("AlviVel : ！設定")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub dg1_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dg1.CellValidating

    End Sub


    Private Sub dg1_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.CellEnter
        Dim baseFont, boldFont As System.Drawing.Font

        ' The bold font is built from the box's current selection font before the box is cleared.
        baseFont = RichTextBox1.SelectionFont
        boldFont = New System.Drawing.Font(baseFont.FontFamily, baseFont.Size, baseFont.Style Or FontStyle.Bold)

        RichTextBox1.Clear()

        ' Each case writes a title line and a description, then selects the title's characters (2
        ' for ID, 3 for ロック, 4 for 自動登録), so the final SelectionFont assignment bolds only the
        ' title.
        Select Case e.ColumnIndex
            Case 0
                RichTextBox1.Text = "ID" & vbCrLf & "登録されている友達ID。対象キャラが含まれるアカウントごとで共通です。" & "編集できません。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 2
            Case 1
                RichTextBox1.Text = "登録名" & vbCrLf & "この友達についての情報です。任意に入力できます。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 3
            Case 2
                RichTextBox1.Text = "ロック" & vbCrLf & "この友達についてのAIからの削除を許可/禁止設定できます。" & vbCrLf & "チェックが入っている場合、ロック状態です。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 3
            Case 3
                RichTextBox1.Text = "自動登録" & vbCrLf & "この友達が " & "AIの自動判断で登録されたことを示します。" & vbCrLf & "チェックを外すと、正式登録とできます。"
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 4
            Case Else
                RichTextBox1.Text = dg1.Columns(e.ColumnIndex).HeaderText
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 2
                RichTextBox1.SelectionFont = boldFont
        End Select

        RichTextBox1.SelectionFont = boldFont
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim ret As MsgBoxResult
        Dim cl As DataGridViewCell
        Dim tgt As String = ""

        ' MultiSelect is False, so this takes the ID from column 0 of the selected row. With no
        ' selection, or on the empty line for a new friend, tgt stays empty.
        For Each cl In dg1.SelectedCells
            tgt = Convert.ToString(dg1.Item(0, cl.RowIndex).Value)
        Next

        ' Any answer other than Yes leaves the list unchanged.
        ret = MsgBox("元に戻せません。本当に削除しますか？", MsgBoxStyle.YesNo)
        If ret <> vbYes Then
            Exit Sub
        End If

        ' 削除処理
        friendList.DelRow(tgt)
    End Sub
End Class
