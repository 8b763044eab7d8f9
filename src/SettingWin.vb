<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SettingWin
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend with WithEvents lets any code in the same assembly reach these controls and lets
    ''' methods attach to their events through Handles clauses; assigning a new control to one of
    ''' these fields moves those handlers to the new instance.
    ''' </summary>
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
    ''' A class-level Dim makes opt private to the form, while MeOpt has the same type but is
    ''' public, so code outside the form can read or replace it; neither is created here, so both
    ''' start as Nothing.
    ''' </summary>
    Dim opt As cOpt
    Public MeOpt As cOpt
    Dim chat As chatdata
    ''' <summary>
    ''' These flags start False and the two integers start at 0 until code assigns them, so any
    ''' reader that runs before assignment sees those defaults.
    ''' </summary>
    Dim DebugMode As Boolean
    Dim nonNumberEntered As Boolean
    Dim currenthom As Integer
    Dim currentSPR As Integer
    ''' <summary>
    ''' This and the other String(,) tables below are sized here for the entries SettingWin_Load
    ''' fills. Each is indexed (column, entry): column 0 holds the code and column 1 the name, and
    ''' VB bounds are inclusive, so sk_atk(1, 15) holds 16 entries.
    ''' </summary>
    Dim sk_atk(1, 15) As String
    ''' <summary>
    ''' Unlike the fixed tables around it, sk_atk_txt has no bounds here, so it stays Nothing until
    ''' a ReDim or an assignment gives it a size; indexing it before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim sk_atk_txt() As String
    ''' <summary>
    ''' With the same inclusive bounds, sk_bst holds 14 entries, sk_rst 4, sk_brk 7, sk_ara 6,
    ''' sk_rep 19 and sk_menu 8; writing past the last index throws an IndexOutOfRangeException.
    ''' </summary>
    Dim sk_bst(1, 13) As String
    Dim sk_rst(1, 3) As String
    Dim sk_brk(1, 6) As String
    Dim sk_ara(1, 5) As String
    Dim sk_rep(1, 18) As String
    Dim sk_menu(1, 7) As String
    ''' <summary>
    ''' One entry for each of the ten backup slots; backup_files holds the 43 files of the backup
    ''' table (indexes 0-42).
    ''' </summary>
    Dim backup_type(9) As Integer
    ''' <summary>
    ''' backup_txt has the same bound as backup_type, so it also has ten elements, one for each
    ''' backup slot index; its text entries start as Nothing, and the integer type entries start as
    ''' 0.
    ''' </summary>
    Dim backup_txt(9) As String
    Dim backup_files(42) As String
End Class
