<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SettingWin
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBoxB01 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxB01 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxB99 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBoxB99 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox903 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown920 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label931 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown911 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label922 As System.Windows.Forms.Label
    Friend WithEvents GroupBox205 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown251 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents GroupBox204 As System.Windows.Forms.GroupBox
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown241 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown242 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox302 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox301 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox306 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox303 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GBC01 As System.Windows.Forms.GroupBox
    Friend WithEvents RBC06 As System.Windows.Forms.RadioButton
    Friend WithEvents RBC05 As System.Windows.Forms.RadioButton
    Friend WithEvents RBC04 As System.Windows.Forms.RadioButton
    Friend WithEvents RBC03 As System.Windows.Forms.RadioButton
    Friend WithEvents RBC02 As System.Windows.Forms.RadioButton
    Friend WithEvents RBC01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBC07 As System.Windows.Forms.RadioButton
    Friend WithEvents BTNC03 As System.Windows.Forms.Button
    Friend WithEvents BTNC02 As System.Windows.Forms.Button
    Friend WithEvents BTNC01 As System.Windows.Forms.Button
    Friend WithEvents TBC01 As System.Windows.Forms.TextBox
    Friend WithEvents RBC10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBC09 As System.Windows.Forms.RadioButton
    Friend WithEvents RBC08 As System.Windows.Forms.RadioButton
    Friend WithEvents LblC01 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxC99 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBoxB As System.Windows.Forms.RichTextBox
    Friend WithEvents LblC02 As System.Windows.Forms.Label
    Friend WithEvents BTNC04 As System.Windows.Forms.Button
    Friend WithEvents GBC02 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC03 As System.Windows.Forms.Label
    Friend WithEvents LblC04 As System.Windows.Forms.Label
    Friend WithEvents NUMC01 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' A class-level Dim is Private, so only this class reads opt. MeOpt below has the same type
    ''' and is the member open to outside code.
    ''' </summary>
    Dim opt As cOpt
    ''' <summary>
    ''' MeOpt is a public field, not a property. Any holder of the form can replace it directly, and
    ''' the form gets no notice of the change.
    ''' </summary>
    Public MeOpt As cOpt
    Dim chat As chatdata
    ''' <summary>
    ''' A Boolean field starts as False until it is set.
    ''' </summary>
    Dim DebugMode As Boolean
    ''' <summary>
    ''' This starts as False and keeps that value until some code in this class sets it.
    ''' </summary>
    Dim nonNumberEntered As Boolean
    ''' <summary>
    ''' This starts at 0 until assigned, the same as currentSPR below.
    ''' </summary>
    Dim currenthom As Integer
    Dim currentSPR As Integer
    ''' <summary>
    ''' This and the other String(,) tables below are Nothing until assigned. Indexing them, or
    ''' calling UBound on them, before then fails at run time. Each is indexed (row, column), and VB
    ''' bounds are inclusive: a table created as (4, 1) has 5 rows and 2 columns, and UBound(t, 1)
    ''' returns 4.
    ''' </summary>
    Dim sk_atk As String(,)
    ''' <summary>
    ''' This is a one-dimensional array, so it takes a single index, unlike the String(,) tables
    ''' around it.
    ''' </summary>
    Dim sk_atk_txt() As String
    Dim sk_bst As String(,)
    Dim sk_rst As String(,)
    Dim sk_brk As String(,)
    Dim sk_ara As String(,)
    Dim sk_rep As String(,)
    Dim sk_menu As String(,)
    ''' <summary>
    ''' These three arrays are Nothing until assigned. Their lengths are set separately, and nothing
    ''' in these declarations makes them match.
    ''' </summary>
    Dim backup_type() As Integer
    Dim backup_txt() As String
    Dim backup_files() As String
End Class
