''' <summary>
''' Keeps numbered backup slots of the data files in the application folder: backupFiles copies each
''' listed file that exists into a slot folder, restoreFiles copies the slot's files back, and
''' deleteBackup removes them. The folder path and the file list are shared fields set from instance
''' members. A FileManager must therefore be constructed and setPath called before any shared method
''' runs. The path is joined to names with no separator, so it needs a trailing backslash.
''' </summary>
Public Class FileManager
    ' file path
    Private Shared fpath As String
    ' backup files
    Private Shared backup_files(50) As String
    ' Constructor
    Public Sub New()

        ' Copy data files list
        backup_files(0) = "ai_option.ini"

        ' Fills slots 0 to 42: ai_option 1–16 at 1–16, vs_enemy 1–16 at 17–32, then ai_option
        ' 48–52 at 33–37 (48−15) and vs_enemy 48–52 at 38–42 (48−10); slots 43–50 stay Nothing.
        For i = 1 To 16
            backup_files(i) = "ai_option_" & i.ToString & ".ini"
            backup_files(i + 16) = "vs_enemy_" & i.ToString & ".ini"
        Next
        For i = 48 To 52
            backup_files(i - 15) = "ai_option_" & i.ToString & ".ini"
            backup_files(i - 10) = "vs_enemy_" & i.ToString & ".ini"
        Next
    End Sub
    ' path setter
    Public Sub setPath(ByVal p As String)
        fpath = p
    End Sub
    ' path getter
    Public Function getAppPath() As String
        Return fpath
    End Function
    ' file manager functions
    Public Shared Function backupFiles(ByVal tgt As Integer, ByVal type As Integer) As Integer
        Dim dir_dst, dir_src, bak_path As String

        ' The slot number is appended after "backup0", e.g. tgt 3 gives backup\backup03.
        bak_path = fpath & "backup\backup0" & tgt.ToString
        dir_src = fpath

        ' Only ai_option.ini is checked to decide whether the slot already holds a backup;
        ' cancelling returns 1 and copies nothing.
        If System.IO.File.Exists(bak_path & "\" & "ai_option.ini") Then
            If MsgBox("バックアップデータが存在します。上書きしていいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Return 1
            End If
        End If

        For Each f As String In backup_files
            dir_dst = dir_src & f
            If System.IO.File.Exists(dir_src & "\" & f) Then
                System.IO.File.Copy(dir_dst, bak_path & "\" & f, True)
            End If
        Next
        Return 0
    End Function
    Public Shared Sub restoreFiles(ByVal tgt As Integer)
        Dim dir_src, dir_dst As String

        dir_src = fpath & "backup\backup0" & tgt.ToString
        dir_dst = fpath

        For Each f As String In backup_files
            If System.IO.File.Exists(dir_src & "\" & f) Then
                ' Existing files in the application folder are overwritten by the slot's copies.
                System.IO.File.Copy(dir_src & "\" & f, dir_dst & f, True)
            End If
        Next
    End Sub
    Public Shared Sub deleteBackup(ByVal tgt As Integer)
        Dim dir_src As String

        dir_src = fpath & "backup\backup0" & tgt.ToString

        For Each f As String In backup_files
            If System.IO.File.Exists(dir_src & "\" & f) Then
                ' Only the listed files are deleted; the slot folder itself is left in place.
                System.IO.File.Delete(dir_src & "\" & f)
            End If
        Next
    End Sub
End Class
