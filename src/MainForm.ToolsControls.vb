' Declares the control fields used by the main form: menu items, a tray notify icon, a rich-text
' log box with a link label, two groups of numbered check boxes with select-all link labels, and
' buttons, text boxes, radio buttons and a combo box for building lists. Each field is Friend and
' WithEvents, so methods can attach to its events with Handles clauses. That attachment moves to
' whichever control is later assigned to the field. Nothing here creates, lays out or handles any
' control, so every field holds Nothing until a control is assigned to it.
Imports System.IO, System.Net, System.Text, System.Threading, System.Text.RegularExpressions, Skybound.Gecko, System.Xml
Imports System.Text.UTF8Encoding

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reading a member of a field that still holds Nothing throws a NullReferenceException, so
    ''' these fields must be assigned before any code touches them.
    ''' </summary>
    Friend WithEvents MyFaceBookPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GALTETOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MODDINGWAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Player_Edit_Run As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBtn_ClearLogBox As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A RichTextBox rather than a plain TextBox, so text ranges can carry their own formatting;
    ''' clearing it empties the whole Text, formatting included.
    ''' </summary>
    Friend WithEvents txtLogBox As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_ApplySP As System.Windows.Forms.Button
    ''' <summary>
    ''' Declaration order has no effect on layout or tab order, so listing P17, P19 and P18 before
    ''' P16 changes nothing on screen; position and tab index come from each control's own
    ''' properties.
    ''' </summary>
    Friend WithEvents P As System.Windows.Forms.GroupBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents P17 As System.Windows.Forms.CheckBox
    Friend WithEvents P19 As System.Windows.Forms.CheckBox
    Friend WithEvents P18 As System.Windows.Forms.CheckBox
    Friend WithEvents P16 As System.Windows.Forms.CheckBox
    Friend WithEvents P15 As System.Windows.Forms.CheckBox
    Friend WithEvents P14 As System.Windows.Forms.CheckBox
    Friend WithEvents P13 As System.Windows.Forms.CheckBox
    Friend WithEvents P12 As System.Windows.Forms.CheckBox
    Friend WithEvents P11 As System.Windows.Forms.CheckBox
    Friend WithEvents P10 As System.Windows.Forms.CheckBox
    Friend WithEvents P09 As System.Windows.Forms.CheckBox
    Friend WithEvents P08 As System.Windows.Forms.CheckBox
    Friend WithEvents P07 As System.Windows.Forms.CheckBox
    Friend WithEvents P06 As System.Windows.Forms.CheckBox
    Friend WithEvents P05 As System.Windows.Forms.CheckBox
    Friend WithEvents P04 As System.Windows.Forms.CheckBox
    Friend WithEvents P03 As System.Windows.Forms.CheckBox
    Friend WithEvents P02 As System.Windows.Forms.CheckBox
    Friend WithEvents P01 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' S holds 23 check boxes, S01 to S23, against 19 in P, so code that pairs the two groups index
    ''' by index must allow for the different counts.
    ''' </summary>
    Friend WithEvents S As System.Windows.Forms.GroupBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents S18 As System.Windows.Forms.CheckBox
    Friend WithEvents S23 As System.Windows.Forms.CheckBox
    Friend WithEvents S22 As System.Windows.Forms.CheckBox
    Friend WithEvents S21 As System.Windows.Forms.CheckBox
    Friend WithEvents S20 As System.Windows.Forms.CheckBox
    Friend WithEvents S19 As System.Windows.Forms.CheckBox
    Friend WithEvents S17 As System.Windows.Forms.CheckBox
    Friend WithEvents S16 As System.Windows.Forms.CheckBox
    Friend WithEvents S15 As System.Windows.Forms.CheckBox
    Friend WithEvents S14 As System.Windows.Forms.CheckBox
    Friend WithEvents S13 As System.Windows.Forms.CheckBox
    Friend WithEvents S12 As System.Windows.Forms.CheckBox
    Friend WithEvents S11 As System.Windows.Forms.CheckBox
    Friend WithEvents S10 As System.Windows.Forms.CheckBox
    Friend WithEvents S09 As System.Windows.Forms.CheckBox
    Friend WithEvents S08 As System.Windows.Forms.CheckBox
    Friend WithEvents S07 As System.Windows.Forms.CheckBox
    Friend WithEvents S06 As System.Windows.Forms.CheckBox
    Friend WithEvents S05 As System.Windows.Forms.CheckBox
    Friend WithEvents S04 As System.Windows.Forms.CheckBox
    Friend WithEvents S03 As System.Windows.Forms.CheckBox
    Friend WithEvents S02 As System.Windows.Forms.CheckBox
    Friend WithEvents S01 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link area is clicked, and that is the event a
    ''' Handles clause binds for these select-all labels.
    ''' </summary>
    Friend WithEvents lblBtn_SelectAllP As System.Windows.Forms.LinkLabel
    Friend WithEvents lblBtn_SelectAllS As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_CreatePLList As System.Windows.Forms.Button
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents btn_CreateTeamList As System.Windows.Forms.Button
    ''' <summary>
    ''' WinForms makes RadioButton2, RadioButton3 and Rbtn_JustS mutually exclusive only among those
    ''' that share one parent container.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 while nothing is selected, so code that indexes by it
    ''' must check for that case first.
    ''' </summary>
    Friend WithEvents Team_PLUS_PL_USE As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents btn_CreateTeam_PLList As System.Windows.Forms.Button
    Friend WithEvents Rbtn_JustS As System.Windows.Forms.RadioButton

End Class
