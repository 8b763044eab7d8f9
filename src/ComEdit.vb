Public Class ComEdit
    ''' <summary>
    ''' Command table shared with the caller; it is bound to the grid and looked up by ID to get
    ''' each command's Name, Method and Prm.
    ''' </summary>
    Dim comList As cCom
    ''' <summary>
    ''' Base folder that every file path here is built from, so it must end with a path separator.
    ''' </summary>
    Dim sFpath As String
    ''' <summary>
    ''' Settings object owned by the caller; updateMeOpt writes the chosen command IDs into it as
    ''' MSG_ keys.
    ''' </summary>
    Dim MeOpt As cOpt
    ''' <summary>
    ''' Maps each slot label's name, such as "L25", to the command ID placed in that slot.
    ''' </summary>
    Dim comTable As New cOpt

    ''' <summary>
    ''' The three setters must all be called before the form is shown, because ComEdit_Load reads
    ''' sFpath and comList straight away.
    ''' </summary>
    Public Sub SetPath(ByRef ps As String)
        Me.sFpath = ps
    End Sub

    Public Sub SetComList(ByRef dt As cCom)
        Me.comList = dt
    End Sub

    Public Sub SetMeOpt(ByRef ot As cOpt)
        Me.MeOpt = ot
    End Sub

    Private Sub ComEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '一旦主設定を読みこむ
        Me.dg1.DataSource = Me.comList
        '幅固定
        Me.dg1.AllowUserToResizeRows = False
        Me.dg1.AllowUserToResizeColumns = False
        Me.dg1.Columns("ID").Width = 40
        Me.dg1.Columns("ID").HeaderText = "ID"
        Me.dg1.Columns("Method").Width = 100
        Me.dg1.Columns("Method").HeaderText = "関数"
        Me.dg1.Columns("Prm").Width = 40
        Me.dg1.Columns("Prm").HeaderText = "Prm"
        Me.dg1.Columns("Name").Width = 100
        Me.dg1.Columns("Name").HeaderText = "テキスト"


        ' The master table is always loaded first, and the user's cmdtable.txt (if it exists) is
        ' loaded after it, so the user's file is the last one read into comTable and onto the
        ' labels.
        Me.loadTable(sFpath & "master\cmdtable.txt")
        If (System.IO.File.Exists(sFpath & "cmdtable.txt") = True) Then
            Me.loadTable(sFpath & "cmdtable.txt")
        End If


        '一旦消して上書き
        System.IO.File.Delete(sFpath & "cmdtable.txt")
        ' The user file is rebuilt from the master copy, and then comTable's current contents are
        ' saved over it.
        System.IO.File.Copy(sFpath & "master\cmdtable.txt", sFpath & "cmdtable.txt")
        Me.comTable.SaveOpt(sFpath & "cmdtable.txt")

    End Sub

    ''' <summary>
    ''' Loads one table file into comTable and then writes each slot label's caption from the Name
    ''' of the command ID stored for that label.
    ''' </summary>
    Private Sub loadTable(ByVal file As String)

        Me.comTable.LoadOpt(file)

        ' Rows 0 to 3 map to labels L0x to L3x, and row 4 maps to L9x. For example, it_y=2 and
        ' it_x=5 gives "L25", and it_y=4 and it_x=5 gives "L95".
        For it_y As Integer = 0 To 4 Step 1
            For it_x As Integer = 1 To 9 Step 1

                Dim cn As String

                If (it_y <> 4) Then
                    cn = "L" & it_y.ToString() & it_x.ToString()
                Else
                    cn = "L9" & it_x.ToString()
                End If
                Dim ct() As Control = Me.Controls.Find(cn, True)
                ' A name with no matching control on the form is skipped.
                If (ct.Length > 0) Then

                    ct(0).Text = comList.GetString(comTable.GetString(cn), "Name")
                End If
            Next
        Next

        ' Resets the palette to group 1, the same group that index 0 of ListBox2 selects.
        Me.SetList(1)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim ret As MsgBoxResult = MsgBox("設定を保存します。編集前の状態に戻せなくなります。実行しますか？", MsgBoxStyle.OkCancel)
        ' Anything but OK, including Cancel, aborts the save.
        If ret <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        ' Save order: first the table file, then the settings file, then the generated Lua menu.
        Me.comTable.SaveOpt(sFpath & "cmdtable.txt")

        Me.updateMeOpt()

        Me.saveLua()


    End Sub

    Private Sub ListBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles ListBox1.MouseDown
        'リストボックス項目のドラッグ開始
        Me.ListBox1.DoDragDrop(Me.ListBox1.Text,
                            DragDropEffects.Copy)
    End Sub

    Private Sub Label_DragEnter(sender As Object, e As DragEventArgs) Handles L01.DragEnter, L02.DragEnter, L03.DragEnter, L04.DragEnter, L05.DragEnter, L06.DragEnter, L07.DragEnter, L08.DragEnter, L09.DragEnter, L11.DragEnter, L12.DragEnter, L13.DragEnter, L14.DragEnter, L15.DragEnter, L16.DragEnter, L17.DragEnter, L18.DragEnter, L19.DragEnter, L27.DragEnter, L28.DragEnter, L29.DragEnter, L31.DragEnter, L32.DragEnter, L33.DragEnter, L34.DragEnter, L35.DragEnter, L36.DragEnter, L37.DragEnter, L38.DragEnter, L39.DragEnter, L91.DragEnter, L92.DragEnter, L93.DragEnter, L94.DragEnter, L95.DragEnter, L96.DragEnter, L97.DragEnter, L98.DragEnter, L99.DragEnter, L21.DragEnter, L22.DragEnter, L23.DragEnter, L24.DragEnter, L25.DragEnter, L26.DragEnter
        'ドラッグしているデータがString型の時は、
        'ドラッグ中のマウスカーソルを変更する
        If e.Data.GetDataPresent(GetType(String)) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub Label_DragDrop(sender As Label, e As DragEventArgs) Handles L01.DragDrop, L02.DragDrop, L03.DragDrop, L04.DragDrop, L05.DragDrop, L06.DragDrop, L07.DragDrop, L08.DragDrop, L09.DragDrop, L11.DragDrop, L12.DragDrop, L13.DragDrop, L14.DragDrop, L15.DragDrop, L16.DragDrop, L17.DragDrop, L18.DragDrop, L19.DragDrop, L27.DragDrop, L28.DragDrop, L29.DragDrop, L31.DragDrop, L32.DragDrop, L33.DragDrop, L34.DragDrop, L35.DragDrop, L36.DragDrop, L37.DragDrop, L38.DragDrop, L39.DragDrop, L91.DragDrop, L92.DragDrop, L93.DragDrop, L94.DragDrop, L95.DragDrop, L96.DragDrop, L97.DragDrop, L98.DragDrop, L99.DragDrop, L21.DragDrop, L22.DragDrop, L23.DragDrop, L24.DragDrop, L25.DragDrop, L26.DragDrop
        'ドロップされたデータがリストボックスから来ていた場合のみ
        Dim num As Integer = 0
        Dim it As String = e.Data.GetData(GetType(String)).ToString

        ' Turns the dropped Name back into an ID by checking IDs 1 to 499. If two commands share
        ' the same Name, the highest matching ID wins.
        For i As Integer = 1 To 499 Step 1
            If it = comList.GetString(i.ToString(), "Name") Then
                num = i
            End If

        Next
        ' A name that matches no command leaves both the label and comTable unchanged.
        If num <> 0 Then
            sender.Text = it
            ' The row key is the label's own name, so the slot-to-ID mapping follows the control
            ' naming.
            Me.comTable.SetRow(sender.Name, num, "")
        End If


    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        Me.SetList(Me.ListBox2.SelectedIndex + 1)

    End Sub

    ''' <summary>
    ''' Fills ListBox1 with one group of commands. The group number is the hundreds digit of the ID,
    ''' so mode 1 lists IDs 101 to 199, and only IDs whose ID field is not empty are added.
    ''' </summary>
    Private Sub SetList(ByVal mode As Integer)
        Me.ListBox1.Items.Clear()
        For i As Integer = 1 To 99 Step 1
            If comList.GetString((mode * 100 + i).ToString(), "ID") <> "" Then
                Me.ListBox1.Items.Add(comList.GetString((mode * 100 + i).ToString(), "Name"))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds initMenu.lua as one InitMenu function. Each row gets a header line, then one
    ''' CMD_TABLE entry per slot label that exists.
    ''' </summary>
    Private Sub saveLua()
        Dim cn As String
        Dim it_y As Integer
        Dim strLua As String


        Dim strTitle(6) As String
        strTitle(0) = "function" & vbTab & "InitMenu()" & vbCrLf & "CMD_TABLE_NAME[1] = ""NoName."""
        strTitle(1) = "CMD_TABLE_NAME[2] = ""NoName."""
        strTitle(2) = "CMD_Menu_TOP = 3" & vbCrLf & "CMD_TABLE_NAME[3] = ""CommandMain."""
        strTitle(3) = "CMD_Menu_BOTTOM = 4" & vbCrLf & "CMD_TABLE_NAME[4] = ""LearningMode.""" & vbCrLf
        strTitle(4) = "CMD_TABLE_NAME[0] = ""NoName."""

        strLua = ""
        For i As Integer = 0 To 4 Step 1
            strLua &= strTitle(i) & vbCrLf
            For j As Integer = 1 To 9 Step 1
                If (i <> 4) Then
                    cn = "L" & i.ToString() & j.ToString()
                    ' Rows 0 to 3 are written as CMD_TABLE[1] to [4], and the L9x row becomes
                    ' CMD_TABLE[0]. For example, L25 produces CMD_TABLE[3][5].
                    it_y = i
                Else
                    cn = "L9" & j.ToString()
                    it_y = -1
                End If

                Dim ct() As Control = Me.Controls.Find(cn, True)


                If (ct.Length > 0) Then
                    strLua &= "CMD_TABLE[" & (it_y + 1).ToString() & "][" & j.ToString() & "] = { func = "
                    ' Method and Prm are written without quotes, so they appear in the Lua source
                    ' exactly as they are stored in the table.
                    strLua &= comList.GetString(comTable.GetString(cn), "Method") & " , param = "
                    strLua &= comList.GetString(comTable.GetString(cn), "Prm") & " }" & vbCrLf
                End If
            Next
            strLua &= vbCrLf
        Next
        strLua &= "end" & vbCrLf


        ' Overwrites the file in code page 932 (Shift-JIS).
        Dim cw As New IO.StreamWriter(sFpath & "initMenu.lua", False, System.Text.Encoding.GetEncoding(932))
        cw.Write(strLua)
        cw.Close()

    End Sub

    ''' <summary>
    ''' Copies each slot's command ID into the settings key for that slot. The settings file is
    ''' rewritten only when at least one value changed.
    ''' </summary>
    Private Sub updateMeOpt()
        Dim i As Integer
        Dim comId As String
        Dim Flag As Boolean = False
        Dim s(5) As String
        s(0) = "NORMAL_"
        s(1) = "FOLLOW_"
        s(2) = "COM1_"
        s(3) = "COM2_"
        s(4) = "COM0_"
        Dim msg As String
        ' j selects both the label row and the key prefix. For example, j=1 and k=3 compares label
        ' "L13" with the key "MSG_FOLLOW_3", and j=4 pairs the L9x labels with COM0_.
        For j As Integer = 0 To 4 Step 1
            If j <> 4 Then
                i = j
            Else
                i = 9
            End If
            For k As Integer = 1 To 9 Step 1
                comId = comTable.GetString("L" & i.ToString() & k.ToString())
                msg = MeOpt.GetString("MSG_" & s(j) & k.ToString())
                If (comId = msg) Then
                    Continue For
                End If
                MeOpt.SetRow("MSG_" & s(j) & k.ToString(), comTable.GetString("L" & i.ToString() & k.ToString()), "")
                Flag = True
            Next

        Next

        If Flag Then
            MeOpt.SaveOpt(Me.sFpath & "AlviVel.ini")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim ret As MsgBoxResult = MsgBox("項目すべてを初期値に設定します。保存はしません。実行しますか？", MsgBoxStyle.OkCancel)
        If ret <> MsgBoxResult.Ok Then
            Exit Sub
        End If
        ' Reloads only the master table onto the screen; nothing is written to disk until Button1
        ' is used.
        Me.loadTable(sFpath & "master\cmdtable.txt")
    End Sub

    Private Sub Label_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles L01.DragDrop, L02.DragDrop, L03.DragDrop, L04.DragDrop, L05.DragDrop, L06.DragDrop, L07.DragDrop, L08.DragDrop, L09.DragDrop, L11.DragDrop, L12.DragDrop, L13.DragDrop, L14.DragDrop, L15.DragDrop, L16.DragDrop, L17.DragDrop, L18.DragDrop, L19.DragDrop, L27.DragDrop, L28.DragDrop, L29.DragDrop, L31.DragDrop, L32.DragDrop, L33.DragDrop, L34.DragDrop, L35.DragDrop, L36.DragDrop, L37.DragDrop, L38.DragDrop, L39.DragDrop, L91.DragDrop, L92.DragDrop, L93.DragDrop, L94.DragDrop, L95.DragDrop, L96.DragDrop, L97.DragDrop, L98.DragDrop, L99.DragDrop, L21.DragDrop, L22.DragDrop, L23.DragDrop, L24.DragDrop, L25.DragDrop, L26.DragDrop

    End Sub
End Class
