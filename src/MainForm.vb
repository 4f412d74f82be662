' Declares the controls and components of a Windows Forms window as Friend WithEvents fields, so
' MainForm's methods can bind to their events with Handles clauses and any code in the same
' assembly can read or change them directly.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each WithEvents field holds Nothing until a control is assigned, so touching a control's
    ''' members before then throws NullReferenceException; assigning a new instance moves every
    ''' Handles-bound handler from the old control to the new one, and assigning Nothing detaches
    ''' them.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' For this and every other ComboBox here, SelectedIndex is -1 and SelectedItem is Nothing
    ''' while no entry is chosen, so code reading a selection has to allow for that state.
    ''' </summary>
    Friend WithEvents PL_Join3 As System.Windows.Forms.ComboBox
    Friend WithEvents PL_Join2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents PL_Join1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents PKTaker As System.Windows.Forms.ComboBox
    Friend WithEvents RightCK As System.Windows.Forms.ComboBox
    Friend WithEvents LeftCK As System.Windows.Forms.ComboBox
    Friend WithEvents FK2 As System.Windows.Forms.ComboBox
    Friend WithEvents ShortFK As System.Windows.Forms.ComboBox
    Friend WithEvents LongFK As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents Team_B_Strategy As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Over_Strategy As System.Windows.Forms.ComboBox
    Friend WithEvents Team_A_Strategy As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Team_X_Strategy As System.Windows.Forms.ComboBox
    Friend WithEvents Team_Y_Strategy As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A ListBox likewise reports SelectedIndex -1 when nothing is selected, and its Items
    ''' collection accepts duplicate entries.
    ''' </summary>
    Friend WithEvents TeamLineUp As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents EditData_Num1_Team1 As System.Windows.Forms.TextBox
    Friend WithEvents btn_SubmitNum1 As System.Windows.Forms.Button
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents EditData_Num2_Team2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_SubmitNum2 As System.Windows.Forms.Button
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Search_temp As System.Windows.Forms.ListBox
    Friend WithEvents Need_Find As System.Windows.Forms.Label
    ''' <summary>
    ''' A ToolStripStatusLabel is a ToolStripItem rather than a Control, so it never appears in the
    ''' form's Controls collection and must be reached through this field or its owning strip.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_LeaguesDefault As System.Windows.Forms.Button
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLeagueNameEdit As System.Windows.Forms.TextBox
    Friend WithEvents cmdChangeLeagueNames As System.Windows.Forms.Button
    Friend WithEvents txtLeagueNameShw As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStadiumNameEdit As System.Windows.Forms.TextBox
    Friend WithEvents cmdChangeStadiumName As System.Windows.Forms.Button
    Friend WithEvents txtStadiumNameShw As System.Windows.Forms.TextBox
    Friend WithEvents cmd_StadiumDefault As System.Windows.Forms.Button
    Friend WithEvents cmd_ImportPLSetting As System.Windows.Forms.Button
    Friend WithEvents cmd_ExportTeamSetting As System.Windows.Forms.Button
    Friend WithEvents cmdApplyTeam As System.Windows.Forms.Button
    ''' <summary>
    ''' The FileName of this dialog and of SaveTeam is only meaningful after ShowDialog returns
    ''' DialogResult.OK; a cancelled dialog still leaves a FileName value in place.
    ''' </summary>
    Friend WithEvents OpenTeam As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveTeam As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Nationality As System.Windows.Forms.ComboBox
    Friend WithEvents NationIdList As System.Windows.Forms.ListBox
    Friend WithEvents Dropkick As System.Windows.Forms.ComboBox
    Friend WithEvents Dribble As System.Windows.Forms.ComboBox
    Friend WithEvents Penalty As System.Windows.Forms.ComboBox
    Friend WithEvents FreeKick As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so it must not touch the controls above;
    ''' ProgressChanged and RunWorkerCompleted are raised on the synchronization context that called
    ''' RunWorkerAsync. When DoWork throws, the exception is handed to RunWorkerCompleted through
    ''' its Error property rather than being raised.
    ''' </summary>
    Friend WithEvents BGWorkerSP As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Menu items raise Click whether they are chosen by mouse, by keyboard shortcut or by a call
    ''' to PerformClick.
    ''' </summary>
    Friend WithEvents ReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutOFManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupporterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
