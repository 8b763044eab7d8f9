''' <summary>
''' Keeps four kinds of program data in memory and moves them to and from Shift-JIS (code page 932)
''' text files: monster settings and names in cEnemy, a two-line chat setting and a chat command
''' file in chatdata, a friend list in cFriend, and key-value settings in cOpt. cEnemy, cFriend and
''' cOpt are DataTables keyed on an ID column. Their loaders pass parsed lines to the class's
''' SetRow, which inserts a new row or updates the one already held, so loading a second file merges
''' into what is there. Each Save method rebuilds the whole file from the held data and overwrites
''' it, in the layout its loader parses. Every path chatdata uses is WorkPath with a name appended,
''' so setWorkPath has to be called before its other methods.
''' </summary>
Public Class cEnemy
    Inherits DataTable

    ''' <summary>
    ''' Builds the column layout. Every column is created without a DataType, so each one holds
    ''' strings, and the numeric fields are parsed with Integer.Parse wherever they are checked or
    ''' packed.
    ''' </summary>
    Public Sub New()
        Dim datacol As DataColumn

        datacol = New DataColumn()
        With datacol
            .ColumnName = "ID" : .ReadOnly = True : .Unique = True
        End With
        Me.Columns.Add(datacol)
        ' The primary key is what lets Rows.Find look a row up by ID in SetRow and GetMobname.
        Me.PrimaryKey = New DataColumn() {Me.Columns("ID")}

        datacol = New DataColumn()
        With datacol
            .ColumnName = "EnemyName" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "Priority" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "Active" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "CC" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "Skill" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "SLevel" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "vCast" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "Same" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "First" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "SSelect" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "SRate" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "STimes" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "SBlock" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "SArea" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

    End Sub

    ''' <summary>
    ''' Inserts a row for a_id or updates the one already held. On update, an empty argument leaves
    ''' that column as it is, so LoadMobname can set only the name and LoadOpt only the settings of
    ''' the same ID. On insert, empty arguments are stored as empty strings, except an empty name,
    ''' which becomes (不明).
    ''' </summary>
    Public Sub SetRow(ByVal a_id As Integer, ByVal a_name As String, _
                      ByVal a_priority As String, ByVal a_active As String, _
                      ByVal a_cc As String, ByVal a_skill As String, _
                      ByVal a_slevel As String, ByVal a_vcast As String, _
                      ByVal a_same As String, ByVal a_1st As String, _
                      ByVal a_ssel As String, ByVal a_sklblock As String, _
                      ByVal a_srate As String, ByVal a_stime As String, _
                      ByVal a_sarea As String)
        Dim row As DataRow

        row = Me.Rows.Find(a_id)
        If row Is Nothing Then
            row = Me.NewRow
            row("ID") = a_id
            row("EnemyName") = a_name
            If a_name = "" Then
                row("EnemyName") = "(不明)"
            End If
            row("Priority") = a_priority
            row("Active") = a_active
            row("CC") = a_cc
            row("Skill") = a_skill
            row("SLevel") = a_slevel
            row("vCast") = a_vcast
            row("Same") = a_same
            row("First") = a_1st
            row("SSelect") = a_ssel
            row("SBlock") = a_sklblock
            row("SRate") = a_srate
            row("STimes") = a_stime
            row("SArea") = a_sarea
            Me.Rows.Add(row)
        Else
            If a_name <> "" Then row("EnemyName") = a_name
            If a_priority <> "" Then row("Priority") = a_priority
            If a_active <> "" Then row("Active") = a_active
            If a_cc <> "" Then row("CC") = a_cc
            If a_skill <> "" Then row("Skill") = a_skill
            If a_slevel <> "" Then row("SLevel") = a_slevel
            If a_vcast <> "" Then row("vCast") = a_vcast
            If a_same <> "" Then row("Same") = a_same
            If a_1st <> "" Then row("First") = a_1st
            If a_ssel <> "" Then row("SSelect") = a_ssel
            If a_sklblock <> "" Then row("SBlock") = a_sklblock
            If a_srate <> "" Then row("SRate") = a_srate
            If a_stime <> "" Then row("STimes") = a_stime
            If a_sarea <> "" Then row("SArea") = a_sarea
        End If

        ' Finds the row again so the range checks reach it after either branch. A check runs only
        ' for a non-empty argument and replaces an out-of-range value: Priority outside 0 to 9 and
        ' SLevel outside 0 to 5 become 5; vCast outside 0 to 4, SSelect outside 0 to 3, SBlock
        ' outside 0 to 2 and SRate outside 0 to 100 become 0; the six flag fields become 0 unless
        ' they are 0 or 1. A non-numeric argument makes Integer.Parse throw.
        row = Me.Rows.Find(a_id)
        If a_priority <> "" Then
            If Integer.Parse(a_priority) < 0 Or Integer.Parse(a_priority) > 9 Then row("Priority") = 5
        End If
        If a_active <> "" Then
            If Not (Integer.Parse(a_active) = 1 Or Integer.Parse(a_active) = 0) Then row("Active") = 0
        End If
        If a_cc <> "" Then
            If Not (Integer.Parse(a_cc) = 1 Or Integer.Parse(a_cc) = 0) Then row("CC") = 0
        End If
        If a_slevel <> "" Then
            If Integer.Parse(a_slevel) < 0 Or Integer.Parse(a_slevel) > 5 Then row("SLevel") = 5
        End If
        If a_vcast <> "" Then
            If Integer.Parse(a_vcast) < 0 Or Integer.Parse(a_vcast) > 4 Then row("vCast") = 0
        End If
        If a_same <> "" Then
            If Not (Integer.Parse(a_same) = 1 Or Integer.Parse(a_same) = 0) Then row("Same") = 0
        End If
        If a_1st <> "" Then
            If Not (Integer.Parse(a_1st) = 1 Or Integer.Parse(a_1st) = 0) Then row("First") = 0
        End If
        If a_ssel <> "" Then
            If Integer.Parse(a_ssel) < 0 Or Integer.Parse(a_ssel) > 3 Then row("SSelect") = 0
        End If
        If a_sklblock <> "" Then
            If Integer.Parse(a_sklblock) < 0 Or Integer.Parse(a_sklblock) > 2 Then row("SBlock") = 0
        End If
        If a_srate <> "" Then
            If Integer.Parse(a_srate) < 0 Or Integer.Parse(a_srate) > 100 Then row("SRate") = 0
        End If
        If a_stime <> "" Then
            If Not (Integer.Parse(a_stime) = 1 Or Integer.Parse(a_stime) = 0) Then row("STimes") = 0
        End If
        If a_sarea <> "" Then
            If Not (Integer.Parse(a_sarea) = 1 Or Integer.Parse(a_sarea) = 0) Then row("SArea") = 0
        End If
    End Sub
    ''' <summary>
    ''' Reads lines of the form ID = A , B , C , D, as SaveOpt writes them, and unpacks the decimal
    ''' digits of the first three numbers into separate columns. Returns False only when the file is
    ''' missing. A line that does not parse throws, and the Finally block still closes the reader.
    ''' </summary>
    Public Function LoadOpt(ByVal fname As String) As Boolean
        Dim sr As System.IO.StreamReader
        Dim cline As String
        Dim realline As String
        Dim iLoc As Integer
        Dim id As String
        Dim sparam() As String
        Dim wcomment As String
        Dim jenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        Dim uenc As System.Text.Encoding = System.Text.Encoding.Unicode

        Dim byteddata As Byte() = New Byte() {}

        If Not System.IO.File.Exists(fname) Then Return False


        sr = New System.IO.StreamReader(fname, System.Text.Encoding.GetEncoding("shift_jis"))
        wcomment = ""
        Try
            While sr.Peek() <> -1
                cline = sr.ReadLine()

                ' Encodes the line to code page 932 bytes and converts them to a Unicode string,
                ' which is the text the parsing below works on.
                byteddata = jenc.GetBytes(cline)
                realline = uenc.GetString(System.Text.Encoding.Convert(jenc, uenc, byteddata))

                If realline <> "" Then
                    If realline.Substring(0, 1) <> "#" Then
                        iLoc = realline.IndexOf("=")
                        If iLoc <> -1 Then
                            ' Cuts off one character before the "=", so it expects the single
                            ' space SaveOpt writes there. For "1002 = ..." iLoc is 5, and the ID
                            ' is Substring(0, 4) = "1002".
                            id = realline.Substring(0, iLoc - 1).Trim
                            ' The fields keep the spaces around each comma; Integer.Parse accepts
                            ' leading and trailing white space, so " 3 " parses as 3. A line needs
                            ' at least four fields.
                            sparam = realline.Substring(iLoc + 1, realline.Length - iLoc - 1).Trim.Split(",")
                            ' A gives Skill (units), SLevel (tens), vCast (hundreds), STimes
                            ' (thousands) and SArea (ten thousands). B gives Active as B Mod 2 and
                            ' CC as Int(B / 2). C gives Priority, Same, First, SSelect and SBlock
                            ' from the units up, and D is SRate. So "10432 , 3 , 21015 , 80" gives
                            ' Skill 2, SLevel 3, vCast 4, STimes 0, SArea 1, Active 1, CC 1,
                            ' Priority 5, Same 1, First 0, SSelect 1, SBlock 2 and SRate 80. The
                            ' name is passed empty, so a name already held is kept.
                            SetRow(Integer.Parse(id), "", (Integer.Parse(sparam(2)) Mod 10).ToString(), _
                                   (Integer.Parse(sparam(1)) Mod 2).ToString(), Int(Integer.Parse(sparam(1)) / 2).ToString(), _
                                    (Integer.Parse(sparam(0)) Mod 10).ToString(), ((Int(Integer.Parse(sparam(0)) / 10)) Mod 10).ToString(), _
                                    ((Int(Integer.Parse(sparam(0)) / 100)) Mod 10).ToString(), _
                                      ((Int(Integer.Parse(sparam(2)) / 10)) Mod 10).ToString(), _
                                      ((Int(Integer.Parse(sparam(2)) / 100)) Mod 10).ToString(), _
                                      ((Int(Integer.Parse(sparam(2)) / 1000)) Mod 10).ToString(), _
                                      ((Int(Integer.Parse(sparam(2)) / 10000)) Mod 10).ToString(), _
                                      Integer.Parse(sparam(3)).ToString(), _
                                   ((Int(Integer.Parse(sparam(0)) / 1000)) Mod 10).ToString(), ((Int(Integer.Parse(sparam(0)) / 10000)) Mod 10).ToString())
                            wcomment = ""
                        End If

                    Else
                        wcomment = wcomment & realline & vbCrLf
                    End If
                End If
            End While
        Finally
            sr.Close()
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Reads a Lua name list in the layout SaveMobname writes, skipping empty lines, lines starting
    ''' with "-" and lines with no "=". In mode 0 every parsed name is stored, replacing names
    ''' already held. In any other mode a name is stored only where GetMobname returns the ID
    ''' itself, so names already known are kept. Returns True only in a non-zero mode when at least
    ''' one entry was parsed; mode 0 and a missing file give False.
    ''' </summary>
    Public Function LoadMobname(ByVal fname As String, ByVal mode As Integer) As Boolean

        Dim sr As System.IO.StreamReader
        Dim cline As String
        Dim realline As String
        Dim iLoc As Integer
        Dim id As String
        Dim name As String
        Dim wcomment As String
        Dim jenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        Dim uenc As System.Text.Encoding = System.Text.Encoding.Unicode

        Dim byteddata As Byte() = New Byte() {}
        Dim retflag As Boolean


        retflag = False
        If Not System.IO.File.Exists(fname) Then Return retflag


        sr = New System.IO.StreamReader(fname, System.Text.Encoding.GetEncoding("shift_jis"))
        wcomment = ""
        While sr.Peek() <> -1
            cline = sr.ReadLine()

            byteddata = jenc.GetBytes(cline)
            realline = uenc.GetString(System.Text.Encoding.Convert(jenc, uenc, byteddata))

            If realline <> "" Then
                If realline.Substring(0, 1) <> "-" Then
                    iLoc = realline.IndexOf("=")
                    If iLoc <> -1 Then
                        ' Expects lines shaped like MobName[1002]=[[ポリン]]. The ID is what stands
                        ' between "MobName[" and "]=", and the name sits between "=[[" and the
                        ' closing "]]". For that line iLoc is 13, so the ID is Substring(8, 4) and
                        ' the name is Substring(16, 21 - 13 - 5) = "ポリン".
                        id = realline.Substring(8, Math.Max(iLoc - 9, 4)).Trim
                        name = realline.Substring(iLoc + 3, realline.Length - iLoc - 5).Trim
                        ' The header line "MobName = { }" has its "=" at 8, so four characters
                        ' are taken, "= {", and it is skipped.
                        If id <> "= {" Then
                            ' SaveMobname writes an unknown name as nil, so nil is turned back
                            ' into the placeholder here.
                            If name = "nil" Then name = "(不明)"
                            If mode = 0 Then
                                Me.SetRow(Integer.Parse(id), name, "", "", "", "", "", "", "", "", "", "", "", "", "")
                                wcomment = ""
                            Else
                                If Me.GetMobname(id) = id Then
                                    Me.SetRow(Integer.Parse(id), name, "", "", "", "", "", "", "", "", "", "", "", "", "")
                                    wcomment = ""
                                End If
                                retflag = True
                            End If
                        End If
                    End If

                Else
                    wcomment = wcomment & realline & vbCrLf
                End If
            End If
        End While
        sr.Close()

        Return retflag
    End Function

    ''' <summary>
    ''' Writes one line per row whose SLevel is not empty, so rows that got only a name from
    ''' LoadMobname are left out. Each value is first forced into range with the same rules as
    ''' SetRow, which changes the row in the table itself. It is then packed into the four numbers
    ''' LoadOpt unpacks, and the file is overwritten in code page 932.
    ''' </summary>
    Public Function SaveOpt(ByVal fname As String) As Boolean
        Dim retstr As String
        Dim wstr As String
        Dim wrow As DataRow
        Dim packed As Integer

        retstr = ""
        For Each wrow In Me.Rows
            If wrow("SLevel").ToString() <> "" Then
                If Integer.Parse(wrow("Priority").ToString()) < 0 Or Integer.Parse(wrow("Priority").ToString()) > 9 Then wrow("Priority") = 5
                If Not (Integer.Parse(wrow("Active").ToString()) = 1 Or Integer.Parse(wrow("Active").ToString()) = 0) Then wrow("Active") = 0
                If Not (Integer.Parse(wrow("CC").ToString()) = 1 Or Integer.Parse(wrow("CC").ToString()) = 0) Then wrow("CC") = 0
                If Integer.Parse(wrow("SLevel").ToString()) < 0 Or Integer.Parse(wrow("SLevel").ToString()) > 5 Then wrow("SLevel") = 5
                If Integer.Parse(wrow("vCast").ToString()) < 0 Or Integer.Parse(wrow("vCast").ToString()) > 4 Then wrow("vCast") = 0
                If Not (Integer.Parse(wrow("Same").ToString()) = 1 Or Integer.Parse(wrow("Same").ToString()) = 0) Then wrow("Same") = 0
                If Not (Integer.Parse(wrow("First").ToString()) = 1 Or Integer.Parse(wrow("First").ToString()) = 0) Then wrow("First") = 0
                If Integer.Parse(wrow("SSelect").ToString()) < 0 Or Integer.Parse(wrow("SSelect").ToString()) > 3 Then wrow("SSelect") = 0
                If Integer.Parse(wrow("SBlock").ToString()) < 0 Or Integer.Parse(wrow("SBlock").ToString()) > 2 Then wrow("SBlock") = 0
                If Integer.Parse(wrow("SRate").ToString()) < 0 Or Integer.Parse(wrow("SRate").ToString()) > 100 Then wrow("SRate") = 0
                If Not (Integer.Parse(wrow("STimes").ToString()) = 1 Or Integer.Parse(wrow("STimes").ToString()) = 0) Then wrow("STimes") = 0
                If Not (Integer.Parse(wrow("SArea").ToString()) = 1 Or Integer.Parse(wrow("SArea").ToString()) = 0) Then wrow("SArea") = 0

                ' The space before "=" is what LoadOpt relies on when it cuts the ID.
                wstr = wrow("ID").ToString() & " = "
                ' Packs digits by place. SArea 1, STimes 0, vCast 4, SLevel 3 and Skill 2 give
                ' 10000 + 0 + 400 + 30 + 2 = 10432, the reverse of the split in LoadOpt.
                packed = Integer.Parse(wrow("SArea").ToString()) * 10000
                packed = packed + Integer.Parse(wrow("STimes").ToString()) * 1000
                packed = packed + Integer.Parse(wrow("vCast").ToString()) * 100
                packed = packed + Integer.Parse(wrow("SLevel").ToString()) * 10
                packed = packed + Integer.Parse(wrow("Skill").ToString())
                wstr = wstr & packed.ToString() & " , "
                ' Active is the low bit and CC the next one, so Active 1 and CC 1 give 3.
                packed = Integer.Parse(wrow("CC").ToString()) * 2
                packed = packed + Integer.Parse(wrow("Active").ToString())
                wstr = wstr & packed.ToString() & " , "
                ' SBlock 2, SSelect 1, First 0, Same 1 and Priority 5 give 20000 + 1000 + 0 + 10 +
                ' 5 = 21015.
                packed = Integer.Parse(wrow("SBlock").ToString()) * 10000
                packed = packed + Integer.Parse(wrow("SSelect").ToString()) * 1000
                packed = packed + Integer.Parse(wrow("First").ToString()) * 100
                packed = packed + Integer.Parse(wrow("Same").ToString()) * 10
                packed = packed + Integer.Parse(wrow("Priority").ToString())
                wstr = wstr & packed.ToString() & " , "
                wstr = wstr & wrow("SRate").ToString()
                retstr = retstr & wstr & vbCrLf

            End If
        Next
        With New System.IO.StreamWriter(fname, False, System.Text.Encoding.GetEncoding(932))
            .Write(retstr)
            .Close()
        End With

        Return True
    End Function
    ''' <summary>
    ''' Writes the names as a Lua file: a fixed comment header, an empty MobName table, and an
    ''' InitMobname function with one MobName[ID]=[[name]] line per row. Only IDs of 1000 or more
    ''' are written, which keeps each written ID at four digits or more, the least LoadMobname cuts
    ''' out. The placeholder (不明) is written as nil.
    ''' </summary>
    Public Function SaveMobname(ByVal fname As String) As Boolean
        Dim retstr As String
        Dim wstr As String
        Dim wrow As DataRow
        Dim wname As String

        retstr = ""
        retstr = retstr & "-- Mob名称一覧" & vbCrLf
        retstr = retstr & "-- ホムンクルス用ライブラリ配布所 で配布されている mobdata.luaを元に作成しました。" & vbCrLf
        retstr = retstr & "" & vbCrLf
        retstr = retstr & "MobName = { }" & vbCrLf
        retstr = retstr & "" & vbCrLf
        ' The function and end lines contain no "=", so LoadMobname passes over them.
        retstr = retstr & "function InitMobname()" & vbCrLf
        retstr = retstr & "" & vbCrLf

        For Each wrow In Me.Rows
            If Integer.Parse(wrow("ID").ToString()) >= 1000 Then
                wname = wrow("EnemyName").ToString()
                If wname = "(不明)" Then wname = "nil"
                wstr = "MobName[" & wrow("ID").ToString() & "]=[[" & wname & "]]"
                retstr = retstr & wstr & vbCrLf
            End If
        Next
        retstr = retstr & "" & vbCrLf
        retstr = retstr & "end" & vbCrLf

        With New System.IO.StreamWriter(fname, False, System.Text.Encoding.GetEncoding(932))
            .Write(retstr)
            .Close()
        End With

        Return True
    End Function

    ''' <summary>
    ''' Returns the stored name, or the ID text itself when the ID is not held or its name is still
    ''' (不明). Comparing the result with the ID therefore tells that no name is known, which is how
    ''' LoadMobname decides whether to store a name.
    ''' </summary>
    Public Function GetMobname(ByVal id As String) As String
        Dim wrow As DataRow

        wrow = Me.Rows.Find(id)
        If wrow IsNot Nothing Then
            If wrow("EnemyName").ToString() = "(不明)" Then Return id
            Return wrow("EnemyName").ToString()
        Else
            Return id
        End If
    End Function
End Class

''' <summary>
''' Holds the chat file name and its owner, kept in chatdata.txt under WorkPath, and passes commands
''' through a file of that name in the Chat folder two levels above WorkPath.
''' </summary>
Public Class chatdata
    ''' <summary>
    ''' Paths are built by plain string concatenation onto this value, so it has to end with a path
    ''' separator.
    ''' </summary>
    Private WorkPath As String
    Public ChatPath As String
    Public ChatOwner As String
    Public Sub setWorkPath(ByVal p As String)
        WorkPath = p
    End Sub

    ''' <summary>
    ''' The first time it runs, it copies master\chatdata.txt to chatdata.txt. It then reads the
    ''' first line into ChatPath and the second into ChatOwner, and ignores any further lines.
    ''' </summary>
    Public Sub Load()
        Dim wstr As String
        Dim realline As String
        Dim jenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        Dim uenc As System.Text.Encoding = System.Text.Encoding.Unicode
        Dim byteddata As Byte() = New Byte() {}

        If Not System.IO.File.Exists(WorkPath & "chatdata.txt") Then
            System.IO.File.Copy(WorkPath & "master\chatdata.txt", WorkPath & "chatdata.txt")
        End If

        With New System.IO.StreamReader(WorkPath & "chatdata.txt", System.Text.Encoding.GetEncoding("shift_jis"))
            wstr = .ReadLine()
            byteddata = jenc.GetBytes(wstr)
            realline = uenc.GetString(System.Text.Encoding.Convert(jenc, uenc, byteddata))
            ChatPath = realline
            wstr = .ReadLine()
            byteddata = jenc.GetBytes(wstr)
            realline = uenc.GetString(System.Text.Encoding.Convert(jenc, uenc, byteddata))
            ChatOwner = realline
            .Close()
        End With
    End Sub
    ''' <summary>
    ''' Writes the two values in the order Load reads them back, with no line break after the owner.
    ''' </summary>
    Public Sub Save()
        Dim outstr As String

        outstr = ChatPath & vbCrLf & ChatOwner
        With New System.IO.StreamWriter(WorkPath & "chatdata.txt", False, System.Text.Encoding.GetEncoding(932))
            .Write(outstr)
            .Close()
        End With

    End Sub
    ''' <summary>
    ''' Creates the Chat folder if needed and writes a three-line file named by ChatPath: the fixed
    ''' word dummy, the command text, then FromWatch. A file of that name is overwritten, so only
    ''' the latest command stays in it.
    ''' </summary>
    Public Sub ChatCommand(ByVal cline As String)
        Dim outstr As String

        If Not System.IO.Directory.Exists(WorkPath & "..\..\Chat\") Then
            System.IO.Directory.CreateDirectory(WorkPath & "..\..\Chat\")
        End If
        outstr = "dummy" & vbCrLf & cline & vbCrLf & "FromWatch"
        With New System.IO.StreamWriter(WorkPath & "..\..\Chat\" & ChatPath, False, System.Text.Encoding.GetEncoding(932))
            .Write(outstr)
            .Close()
        End With
    End Sub

    ''' <summary>
    ''' Returns False when the command file is absent or was last written within the past two
    ''' seconds. When it was last written more than two seconds ago, it is deleted and True is
    ''' returned; a file written three seconds before the call, for example, is removed.
    ''' </summary>
    Public Function CheckChatstate() As Boolean
        Dim lastt As DateTime
        Dim retflag As Boolean

        retflag = False
        If Not System.IO.File.Exists(WorkPath & "..\..\Chat\" & ChatPath) Then Return retflag

        lastt = System.IO.File.GetLastWriteTime(WorkPath & "..\..\Chat\" & ChatPath)
        If DateTime.Now.Subtract(lastt).TotalSeconds > 2 Then
            System.IO.File.Delete(WorkPath & "..\..\Chat\" & ChatPath)
            Return True
        Else
            Return False
        End If
    End Function

End Class

''' <summary>
''' Friend list keyed by ID, with a name and two Boolean flags, read from and written to a
''' comma-separated file.
''' </summary>
Public Class cFriend
    Inherits DataTable

    ''' <summary>
    ''' LOCK and AUTO are typed Boolean, so SetRow stores True or False in them rather than text.
    ''' </summary>
    Public Sub New()
        Dim datacol As DataColumn

        datacol = New DataColumn()
        With datacol
            .ColumnName = "ID" : .ReadOnly = True : .Unique = True
        End With
        Me.Columns.Add(datacol)
        Me.PrimaryKey = New DataColumn() {Me.Columns("ID")}

        datacol = New DataColumn()
        With datacol
            .ColumnName = "NAME" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn("LOCK", GetType(Boolean))
        With datacol
            .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn("AUTO", GetType(Boolean))
        With datacol
            .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

    End Sub

    ''' <summary>
    ''' Only the text "1" sets a flag; any other value, empty included, clears it. On update both
    ''' flags are overwritten each time, while an empty name keeps the stored one.
    ''' </summary>
    Public Sub SetRow(ByVal a_id As Integer, ByVal a_name As String, ByVal a_lock As String, ByVal a_auto As String)
        Dim row As DataRow
        Dim autoval As Boolean
        Dim lockval As Boolean

        autoval = (a_auto = "1")
        lockval = (a_lock = "1")
        row = Me.Rows.Find(a_id)
        If row Is Nothing Then
            row = Me.NewRow
            row("ID") = a_id
            row("NAME") = a_name
            row("LOCK") = lockval
            row("AUTO") = autoval
            Me.Rows.Add(row)
        Else
            If a_name <> "" Then row("NAME") = a_name
            row("LOCK") = lockval
            row("AUTO") = autoval
        End If
    End Sub
    ''' <summary>
    ''' Delete removes a row added since the last AcceptChanges at once and otherwise marks it
    ''' Deleted. An ID that is not held does nothing.
    ''' </summary>
    Public Sub DelRow(ByVal key As String)
        Dim wrow As DataRow

        wrow = Me.Rows.Find(key)
        If Not wrow Is Nothing Then
            wrow.Delete()
        End If
    End Sub
    ''' <summary>
    ''' Reads lines of the form ID,NAME,LOCK,AUTO and merges each into the table, skipping empty
    ''' lines and lines starting with "-". Returns True only if at least one line reached SetRow, so
    ''' a missing file or one with no data lines gives False.
    ''' </summary>
    Public Function LoadIni(ByVal fname As String) As Boolean
        Dim sr As System.IO.StreamReader
        Dim cline As String
        Dim realline As String
        Dim sparam() As String
        Dim ModFlag As Boolean
        Dim jenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        Dim uenc As System.Text.Encoding = System.Text.Encoding.Unicode

        Dim byteddata As Byte() = New Byte() {}

        ModFlag = False
        If Not System.IO.File.Exists(fname) Then Return False

        sr = New System.IO.StreamReader(fname, System.Text.Encoding.GetEncoding("shift_jis"))

        Try
            While sr.Peek() <> -1
                cline = sr.ReadLine()

                byteddata = jenc.GetBytes(cline)
                realline = uenc.GetString(System.Text.Encoding.Convert(jenc, uenc, byteddata))

                If realline <> "" Then
                    If realline.Substring(0, 1) <> "-" Then
                        ' The three added commas guarantee at least four fields: "1234,Name"
                        ' splits into "1234", "Name", "", "", "", so both flags read as False. The
                        ' ID text is converted to Integer implicitly on the call and throws if it
                        ' is not numeric.
                        sparam = (realline & ",,,").Split(",")
                        SetRow(sparam(0), sparam(1), sparam(2), sparam(3))
                        ModFlag = True
                    End If
                End If
            End While
        Finally
            sr.Close()
        End Try

        Return ModFlag
    End Function
    ''' <summary>
    ''' Writes ID,NAME,flag,flag, for each row, with a flag as "1" or empty, which SetRow reads back
    ''' as True and False. The trailing comma adds a fifth field that LoadIni does not use.
    ''' </summary>
    Public Function SaveIni(ByVal fname As String) As Boolean
        Dim retstr As String
        Dim wstr As String
        Dim wrow As DataRow
        Dim flag As String

        retstr = ""
        For Each wrow In Me.Rows
            If wrow("ID").ToString() <> "" Then
                wstr = wrow("ID").ToString() & ","
                wstr = wstr & wrow("NAME").ToString() & ","
                If CType(wrow("LOCK"), Boolean) Then
                    flag = "1"
                Else
                    flag = ""
                End If
                wstr = wstr & flag & ","
                If CType(wrow("AUTO"), Boolean) Then
                    flag = "1"
                Else
                    flag = ""
                End If
                wstr = wstr & flag & ","
                retstr = retstr & wstr & vbCrLf

            End If
        Next
        With New System.IO.StreamWriter(fname, False, System.Text.Encoding.GetEncoding(932))
            .Write(retstr)
            .Close()
        End With

        Return True
    End Function


End Class

''' <summary>
''' Settings table of "KEY = VALUE" lines keyed by ID. Comment lines ("#" and empty lines) are
''' kept with the key that follows them and written back above it.
''' </summary>
Public Class cOpt
    Inherits DataTable

    ''' <summary>
    ''' Value holds the text after "=", and Comment holds the block of comment lines, each ending
    ''' with a line break, that SaveOpt writes above the key.
    ''' </summary>
    Public Sub New()
        Dim datacol As DataColumn

        datacol = New DataColumn()
        With datacol
            .ColumnName = "ID" : .ReadOnly = True : .Unique = True
        End With
        Me.Columns.Add(datacol)
        Me.PrimaryKey = New DataColumn() {Me.Columns("ID")}

        datacol = New DataColumn()
        With datacol
            .ColumnName = "Value" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

        datacol = New DataColumn()
        With datacol
            .ColumnName = "Comment" : .ReadOnly = False : .Unique = False
        End With
        Me.Columns.Add(datacol)

    End Sub

    ''' <summary>
    ''' Adds the key or overwrites its value. An empty comment keeps the comment already stored.
    ''' </summary>
    Public Sub SetRow(ByVal a_id As String, ByVal a_value As String, ByVal a_comment As String)
        Dim row As DataRow

        row = Me.Rows.Find(a_id)
        If row Is Nothing Then
            row = Me.NewRow
            row("ID") = a_id
            row("Value") = a_value
            row("Comment") = a_comment
            Me.Rows.Add(row)
        Else
            row("Value") = a_value
            ' LoadOpt passes an empty comment when two keys are adjacent, so a comment already
            ' stored is not erased.
            If a_comment <> "" Then row("Comment") = a_comment
        End If
    End Sub

    ''' <summary>
    ''' Sets only a key that is not there yet, so values already loaded are kept.
    ''' </summary>
    Public Sub SetNewRow(ByVal a_id As String, ByVal a_value As String, ByVal a_comment As String)
        If Me.Rows.Find(a_id) Is Nothing Then SetRow(a_id, a_value, a_comment)
    End Sub

    ''' <summary>
    ''' A key that is not held does nothing; for a held one, Delete removes a newly added row at
    ''' once and otherwise marks it Deleted.
    ''' </summary>
    Public Sub DelRow(ByVal key As String)
        Dim wrow As DataRow

        wrow = Me.Rows.Find(key)
        If Not wrow Is Nothing Then
            wrow.Delete()
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the file is missing. Values of keys already held are overwritten, so a
    ''' file loaded later wins over one loaded earlier.
    ''' </summary>
    Public Function LoadOpt(ByVal fname As String) As Boolean
        Dim sr As System.IO.StreamReader
        Dim realline As String
        Dim iLoc As Integer
        Dim wcomment As String

        If Not System.IO.File.Exists(fname) Then Return False

        sr = New System.IO.StreamReader(fname, System.Text.Encoding.GetEncoding("shift_jis"))
        wcomment = ""
        While sr.Peek() <> -1
            realline = sr.ReadLine()
            iLoc = realline.IndexOf("=")
            ' Empty lines and lines starting with "#" are gathered, with their line breaks, and
            ' handed to the next key. A line with neither "=" nor "#" is dropped without clearing
            ' what has been gathered.
            If realline = "" OrElse realline.Substring(0, 1) = "#" Then
                wcomment = wcomment & realline & vbCrLf
            ElseIf iLoc <> -1 Then
                ' Splits at the first "=", so a value may itself contain "=": "Pos = a=b" gives
                ' the key "Pos" and the value "a=b".
                SetRow(realline.Substring(0, iLoc).Trim, realline.Substring(iLoc + 1).Trim, wcomment)
                wcomment = ""
            End If
        End While
        sr.Close()

        Return True
    End Function

    ''' <summary>
    ''' Writes each row as its stored comment lines followed by ID = Value, in row order, so a file
    ''' that is loaded and saved keeps its comments above the same keys.
    ''' </summary>
    Public Function SaveOpt(ByVal fname As String) As Boolean
        Dim retstr As String
        Dim wrow As DataRow

        retstr = ""
        For Each wrow In Me.Rows
            retstr = retstr & wrow("Comment").ToString() & wrow("ID").ToString() & " = " & wrow("Value").ToString() & vbCrLf
        Next
        With New System.IO.StreamWriter(fname, False, System.Text.Encoding.GetEncoding(932))
            .Write(retstr)
            .Close()
        End With

        Return True
    End Function

    Public Function SaveNewOpt(ByVal fname As String) As Boolean
        Return SaveOpt(fname)
    End Function

    ''' <summary>
    ''' Returns "" for a missing key.
    ''' </summary>
    Public Function GetString(ByVal key As String) As String
        Dim wrow As DataRow

        wrow = Me.Rows.Find(key)
        If wrow Is Nothing Then Return ""
        Return wrow("Value").ToString()
    End Function

    ''' <summary>
    ''' Returns 0 for a missing key. Val also reads a position such as "617.5".
    ''' </summary>
    Public Function GetInt(ByVal key As String) As Integer
        ' Val reads the leading number and ignores the rest, giving 0 for text that does not start
        ' with one. CInt then rounds halves to even, so "617.5" gives 618 and "616.5" gives 616.
        Return CInt(Val(GetString(key)))
    End Function

    ''' <summary>
    ''' Unlike GetInt, this parses strictly: an empty or missing value gives 0, but text such as
    ''' "617.5" makes Long.Parse throw.
    ''' </summary>
    Public Function GetInt64(ByVal key As String) As Long
        If GetString(key) = "" Then Return 0
        Return Long.Parse(GetString(key))
    End Function

    ''' <summary>
    ''' The files hold 0 or 1; any value other than 0 reads as True.
    ''' </summary>
    Public Function GetBoolean(ByVal key As String) As Boolean
        ' A missing key gives False, because GetInt returns 0 for it.
        Return GetInt(key) <> 0
    End Function
End Class
