''' <summary>
''' Asks which variant type (48-52) the learning data of a type 9-16 is copied to.
''' </summary>
Public Class SelHomtype
    ''' <summary>
    ''' The chosen type number 48-52, or 0 when none is chosen.
    ''' </summary>
    Public seldata As Integer = 0

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The list holds the types 48-52 in order, as ComboBox2 items 17-21 of EnemyEdit.
        If ListBox1.SelectedIndex < 0 Then
            seldata = 0
        Else
            seldata = ListBox1.SelectedIndex + 48
        End If
    End Sub
End Class
