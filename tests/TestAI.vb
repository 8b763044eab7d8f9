<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Lays out a temp AI folder (&lt;root&gt;/AI/USER_AI) as users start the program in, starts the
''' running MainWin there and answers what it shows modally.
''' </summary>
Module TestAI
    Public ReadOnly SJIS As Encoding = Encoding.GetEncoding(932)
    Public AI As String
    Public Running As MainWin

    Function NewAIFolder() As String
        AI = Path.Combine(Path.GetTempPath(), "alvivel" & Guid.NewGuid().ToString("N"), "AI", "USER_AI")
        Directory.CreateDirectory(Path.Combine(AI, "lib"))
        For i As Integer = 0 To 9
            Directory.CreateDirectory(Path.Combine(AI, "backup", "backup0" & i))
        Next
        Directory.CreateDirectory(Path.Combine(AI, "master"))
        For Each f In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "master"))
            File.Copy(f, Path.Combine(AI, "master", Path.GetFileName(f)))
        Next
        File.WriteAllText(Path.Combine(AI, "chat.lua"), "-- test")
        Directory.SetCurrentDirectory(AI)
        Return AI
    End Function

    ''' <summary>The program's own main window, started in the current AI folder.</summary>
    Function Start() As MainWin
        Running = AlviVel.My.MyProject.Forms.MainWin
        Running.Show()
        Return Running
    End Function

    Sub Pump(ms As Integer)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Raises a control's event as the user's input would (OnClick, OnDragDrop, OnKeyDown).</summary>
    Sub Raise(c As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance,
                                   Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Sub Drop(c As Control, text As String)
        Raise(c, "OnDragDrop", New DragEventArgs(New DataObject(text), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))
    End Sub

    Function Ini(name As String) As cOpt
        Dim o As New cOpt
        o.LoadOpt(Path.Combine(AI, name))
        Return o
    End Function

    Sub WriteText(name As String, ParamArray lines As String())
        File.WriteAllText(Path.Combine(AI, name), String.Join(vbCrLf, lines) & vbCrLf, SJIS)
    End Sub

    Function ReadText(name As String) As String
        Return File.ReadAllText(Path.Combine(AI, name), SJIS)
    End Function

    ''' <summary>Opens ﾎﾑ設定 from the running window, loads companion type 1 and hands it to act.</summary>
    Function Settings(act As Action(Of SettingWin)) As List(Of String)
        Return Drive(Sub() Running.Button1.PerformClick(),
                     Sub(f)
                         Dim s = CType(f, SettingWin)
                         s.ComboBox1.SelectedIndex = 0
                         s.Button2.PerformClick()
                         act(s)
                     End Sub)
    End Function

    ''' <summary>
    ''' Opens 敵学習 from the running window, loads the type at index and presses コピー once for each
    ''' pick (at least once); each pick answers the SelHomtype dialog that the copy may open.
    ''' </summary>
    Function CopyLearning(index As Integer, answers As String(), ParamArray picks As Action(Of SelHomtype)()) As List(Of String)
        Dim queue As New Queue(Of Action(Of SelHomtype))(picks)
        Return Drive(Sub() Running.Button3.PerformClick(),
                     Sub(f)
                         If TypeOf f Is SelHomtype Then
                             queue.Dequeue()(CType(f, SelHomtype))
                             Return
                         End If
                         Dim ee = CType(f, EnemyEdit)
                         ee.ComboBox2.SelectedIndex = index
                         ee.BLoad.PerformClick()
                         For i As Integer = 1 To Math.Max(picks.Length, 1)
                             ee.BCopy.PerformClick()
                         Next
                     End Sub, answers)
    End Function

    ''' <summary>
    ''' Runs start; each message box it shows is answered with the first of answers (OK, Yes) that
    ''' it offers and its text is returned; each other modal form is handed to onDialog, then closed.
    ''' </summary>
    Function Drive(start As Action, Optional onDialog As Action(Of Form) = Nothing,
                   Optional answers As String() = Nothing) As List(Of String)
        Dim shown As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        If answers Is Nothing Then answers = {"OK", "Yes"}
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If Not f.Modal OrElse handled.Contains(f) Then Continue For
                    handled.Add(f)
                    Dim box = f.GetType().GetField("buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If f.GetType().Name = "MessageBoxForm" Then
                        shown.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f).ToString())
                        Dim buttons = CType(box.GetValue(f), Button()).Where(Function(b) b IsNot Nothing)
                        buttons.First(Function(b) b.Text = answers.First(Function(a) buttons.Any(Function(x) x.Text = a))).PerformClick()
                    Else
                        Dim dialog = f
                        Dim result = f.DialogResult
                        f.BeginInvoke(Sub()
                                          Try
                                              If onDialog IsNot Nothing Then onDialog(dialog)
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                          If dialog.Visible AndAlso dialog.DialogResult = result Then dialog.Close()
                                      End Sub)
                    End If
                Next
            End Sub
        t.Start()
        Try
            start()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return shown
    End Function
End Module

''' <summary>Each test gets a new AI folder; the window it started is closed after it.</summary>
Public MustInherit Class AITest
    Implements IDisposable

    Protected Sub New()
        NewAIFolder()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Running IsNot Nothing AndAlso Not Running.IsDisposed Then
            Running.Close()
            Running.Dispose()
        End If
        Running = Nothing
    End Sub
End Class
