''' <summary>
''' Feed timer window. Closing or clicking it hands on to MainWin.closeFeedwin, which re-arms the
''' timer or saves the position and hides the window again; it is reused, never disposed.
''' </summary>
Public Class FAlertWin
    Private main As MainWin

    ''' <summary>
    ''' 1: the countdown has run out, 2: position setting, 0: hide.
    ''' </summary>
    Public Sub showmode(ByVal mode As Integer, ByVal mw As MainWin)
        main = mw
        Select Case mode
            Case 1
                Label1.Text = "餌の時間です"
                Me.Show()
            Case 2
                Label1.Text = "位置設定"
                Me.Show()
            Case Else
                Me.Hide()
        End Select
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        main.closeFeedwin()
    End Sub

    Private Sub FAlertWin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            main.closeFeedwin()
        End If
    End Sub
End Class
