' Extends the grid so Delete clears the current cell and Ctrl+C / Ctrl+V copy or paste through the
' clipboard, using whole-row comma-separated text when rows are selected and single-cell text
' otherwise. Row paste splits the clipboard on commas and fills each selected editable cell from
' the field at its column index. GetWidth and GetHeight count leading non-empty cells. cItem pairs
' a text with an expiry time computed at construction.
#Region "Imports"

Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Linq

#End Region

Public Class cItem
    Private sText As String
    Private dtLimit As Date


    Public Sub New(ByVal t As String, _
       d As Integer)

        sText = t
        If d = 0 Then
            ' Zero means 1,000,000 seconds, roughly 11.6 days.
            d = 10e5
        End If


        dtLimit = DateTime.Now.AddSeconds(d)

    End Sub

    Public Function getText() As String
        Return sText

    End Function

    Public Function isLimit() As Boolean
        ' True once the current time has passed the expiry.
        Return DateTime.Now.Subtract(dtLimit).TotalMilliseconds > 0

    End Function

End Class

Public Class TDataGridView
    Inherits DataGridView

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)

        Dim thisCol As Integer = CurrentCellAddress.X
        Dim thisRow As Integer = CurrentCellAddress.Y

        If e.KeyCode = Keys.Delete Then
            Item(thisCol, thisRow).Value = ""
            e.SuppressKeyPress = True
        End If

        If e.Control And e.KeyCode = Keys.C Then
            If SelectedRows.Count > 0 Then
                CopyLine()
            Else
                CopyCell(thisCol, thisRow)
            End If
            e.SuppressKeyPress = True
        End If

        If e.Control And e.KeyCode = Keys.V Then

            If SelectedRows.Count > 0 Then
                PasteLine()
            Else
                PasteCell(thisCol, thisRow)
            End If
            e.SuppressKeyPress = True
        End If

        ' Base handling still runs for every key, after any suppression has been set.
        MyBase.OnKeyDown(e)

    End Sub

    '行コピー処理
    Private Sub CopyLine()
        Dim content As DataObject = GetClipboardContent()
        Clipboard.SetText(content.GetText(TextDataFormat.CommaSeparatedValue))
    End Sub

    '行貼り付け処理
    Private Sub PasteLine()
        Dim csv = Clipboard.GetText().Split(",")

        ' Every comma splits a field, so the field count must equal the column count; pasting
        ' "a,b,c" into a four-column grid only shows the message.
        If csv.Count <> ColumnCount Then
            MsgBox("Not match CSVcount(" + csv.Count.ToString + ").")
            Return
        End If

        For Each cell As DataGridViewCell In SelectedCells
            If cell.ReadOnly = False Then
                ' Cells in the EnemyName column keep their value.
                If cell.OwningColumn.Name <> "EnemyName" Then
                    cell.Value = csv(cell.ColumnIndex)
                End If

            End If
        Next
    End Sub

    'セルコピー処理
    Private Sub CopyCell(ByVal tx As Integer, ByVal ty As Integer)
        Dim text As String = CStr(Item(tx, ty).Value)
        If text <> "" Then
            Clipboard.SetText(text)
        Else
            ' An empty cell empties the clipboard rather than copying blank text.
            Clipboard.Clear()
        End If
    End Sub

    'セル貼り付け処理
    Private Sub PasteCell(ByVal tx As Integer, ByVal ty As Integer)
        Item(tx, ty).Value = Clipboard.GetText()
    End Sub

    Public Function GetWidth() As Integer
        Dim count As Integer = 0

        ' Scans the second row; values "x","y","" give 2.
        While count < ColumnCount AndAlso Convert.ToString(Item(count, 1).Value) <> ""
            count = count + 1
        End While

        Return count
    End Function

    Public Function GetHeight() As Integer
        Dim count As Integer = 0

        ' Scans column 0 downward until the first empty cell.
        While count < RowCount AndAlso Convert.ToString(Item(0, count).Value) <> ""
            count = count + 1
        End While

        Return count
    End Function
End Class
