' Declares the controls of a Windows Forms window as fields of the Form1 class, which derives from
' Form, along with three control arrays and one integer field. Option Explicit On makes every
' variable in this file need a declaration before use.
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Open and save file dialogs are kept as separate fields, so each can hold its own filter and
	''' starting folder.
	''' </summary>
	Friend WithEvents CommonDialog1Open As System.Windows.Forms.OpenFileDialog
	Friend WithEvents CommonDialog1Save As System.Windows.Forms.SaveFileDialog
	''' <summary>
	''' The four radio buttons appear to offer one choice from a set; WithEvents lets their
	''' CheckedChanged handlers bind through Handles clauses.
	''' </summary>
	Friend WithEvents Opt_Waru As System.Windows.Forms.RadioButton
	Friend WithEvents Opt_Kake As System.Windows.Forms.RadioButton
	Friend WithEvents Opt_Mai As System.Windows.Forms.RadioButton
	Friend WithEvents Opt_Plus As System.Windows.Forms.RadioButton
	Friend WithEvents Cmd_Get_CAD As System.Windows.Forms.Button
    Friend WithEvents Cbo_Ext_seido As System.Windows.Forms.ComboBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Chk_Dim_Mea As System.Windows.Forms.CheckBox
    Friend WithEvents Command24 As System.Windows.Forms.Button
    Friend WithEvents Command25 As System.Windows.Forms.Button
    Friend WithEvents Check11 As System.Windows.Forms.CheckBox
    Friend WithEvents Combo7 As System.Windows.Forms.ComboBox
    Friend WithEvents Frame10 As System.Windows.Forms.GroupBox
    Friend WithEvents Command29 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Frame9 As System.Windows.Forms.GroupBox
    Friend WithEvents Check14 As System.Windows.Forms.CheckBox
    Friend WithEvents Check13 As System.Windows.Forms.CheckBox
    Friend WithEvents Command30 As System.Windows.Forms.Button
    ''' <summary>
    ''' The tab page is declared before the TabControl, but declaration order does not decide which
    ''' control contains which.
    ''' </summary>
    Friend WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SSTab1 As System.Windows.Forms.TabControl
    Friend WithEvents Combo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents _Label3_0 As System.Windows.Forms.Label
    Friend WithEvents _Label3_10 As System.Windows.Forms.Label
    Friend WithEvents _Label3_8 As System.Windows.Forms.Label
    Friend WithEvents _Label3_7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents _Label3_6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel_Size2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Size1 As System.Windows.Forms.Panel
    Friend WithEvents Cmd_Data As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' These arrays are declared without bounds, so they stay Nothing until an array is assigned.
    ''' Indexing them before that throws a NullReferenceException. They are not WithEvents, so
    ''' handlers for their elements have to be attached with AddHandler.
    ''' </summary>
    Dim Command26() As System.Windows.Forms.Button
    ''' <summary>
    ''' Text14 is Public, but the class is Friend, so it can still be reached only from within this
    ''' assembly.
    ''' </summary>
    Public Text14() As System.Windows.Forms.TextBox
	Dim Text23() As System.Windows.Forms.TextBox

	''' <summary>
	''' As a class-level Dim, CaseNo is Private and starts at 0.
	''' </summary>
	Dim CaseNo As Integer
End Class
