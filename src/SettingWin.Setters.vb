' Setters copy caller-supplied values (an ID, an SPR value, a debug flag, and option and chat
' objects) into this form's fields. SetOpt also fills TextBox6 and TextBox7 with the option
' object's AI_PATH and MSG_PATH strings, and dprint writes to TextBox1.
Partial Public Class SettingWin
    Inherits System.Windows.Forms.Form

    Public Sub setHomID(id As Integer)
        currenthom = id
    End Sub

    Public Sub setSPR(v As Integer)
        currentSPR = v
    End Sub

    Public Sub SetDebug(mode As Boolean)
        DebugMode = mode
    End Sub

    Public Sub SetOpt(ByRef obj As cOpt)
        MeOpt = obj
        TextBox6.Text = MeOpt.GetString("AI_PATH")
        TextBox7.Text = MeOpt.GetString("MSG_PATH")

    End Sub

    Public Sub SetChat(ByRef obj As chatdata)
        chat = obj

    End Sub

    ''' <summary>
    ''' Replaces the whole text, so only the last message stays visible.
    ''' </summary>
    Private Sub dprint(data As String)
        TextBox1.Text = data
    End Sub
End Class
