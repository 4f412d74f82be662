' Turns the current state of the player edit form into a plain text block. One shared function
' reads each control in a fixed order and writes one "[LABEL]value" line for it. The lines sit
' between two identical banner lines. List controls are written as their index, their item text,
' or both; check boxes as 1 or 0; other fields as their Text or Value. Anything that parses this
' text depends on the exact label spelling and the line order, so both must stay in step with the
' reader. The function only reads the controls and changes nothing on the form.
Imports System.Security.Permissions
Imports System.Text
Imports System.Windows.Forms

Partial Public Class PlayerInfo_Edit
	Inherits System.Windows.Forms.Form

	Partial Public Class Import_Export
		''' <summary>
		''' The function has no As clause, so its declared return type is Object holding a String.
		''' It is Shared and takes no form argument, so each PlayerInfo_Edit.X reference goes
		''' through the Visual Basic default form instance. The values therefore come from that
		''' instance, not from an instance created with New. Every combo box read through
		''' SelectedItem must have a selection. Otherwise SelectedItem is Nothing, ToString throws
		''' NullReferenceException, and no text is returned.
		''' </summary>
		Public Shared Function ExportItem()
			Dim StringBuilder As String
			' Despite its name this variable is a plain String, and each &= builds a new string.
			' The banner is the only line with no leading newline. Every later line begins with
			' vbNewLine, so the result has no trailing line break.
			StringBuilder = "### Data From Of Manager 2012 By JaneSample ###"
			' The label and value are joined with no separator, so an ID box holding 123 gives
			' "[ID]123". Values are not escaped, so text containing a bracket or a line break is
			' written exactly as typed.
			StringBuilder &= vbNewLine & "[ID]" & PlayerInfo_Edit.PL_ID.Text
			StringBuilder &= vbNewLine & "[NAME]" & PlayerInfo_Edit.txtMainPLName.Text
			StringBuilder &= vbNewLine & "[SHIRT NAME]" & PlayerInfo_Edit.txtPlShirtName.Text

			' Commentary writes both its SelectedIndex and its item text. Index 2 with item text
			' Abc gives "[COMMENTRY]2" and then "[COMMENTRY PARAM]Abc". With no selection the
			' index line would read -1, but the following SelectedItem.ToString throws before the
			' export finishes.
			StringBuilder &= vbNewLine & "[COMMENTRY]" & PlayerInfo_Edit.Commentry.SelectedIndex
			StringBuilder &= vbNewLine & "[COMMENTRY PARAM]" & PlayerInfo_Edit.Commentry.SelectedItem.ToString

			' Nationality follows the same pattern: index first, then item text, with the same
			' no-selection failure.
			StringBuilder &= vbNewLine & "[NATIONALITY]" & PlayerInfo_Edit.Nationality.SelectedIndex
			StringBuilder &= vbNewLine & "[NATIONALITY PARAM]" & PlayerInfo_Edit.Nationality.SelectedItem.ToString

			' These fields are copied from Text with no range or number check. A blank age box
			' gives "[AGE]" with nothing after it. The stronger foot combo is also read through
			' Text, not through an index.
			StringBuilder &= vbNewLine & "[SPACING]" & PlayerInfo_Edit.Spacing.Text
			StringBuilder &= vbNewLine & "[AGE]" & PlayerInfo_Edit.PL_Age.Text
			StringBuilder &= vbNewLine & "[HEIGHT]" & PlayerInfo_Edit.HeightI.Text
			StringBuilder &= vbNewLine & "[WEIGHT]" & PlayerInfo_Edit.WeightI.Text
			StringBuilder &= vbNewLine & "[STRONGER FOOT]" & PlayerInfo_Edit.StrongerFootCmb.Text
			StringBuilder &= vbNewLine & "[INJURY]" & PlayerInfo_Edit.InjuryI.Text

			' For face and hair the item text lines come before the index lines, the reverse of
			' the commentary and nationality order. A reader that relies on position must keep
			' this order. Both Text lines throw if the list has no selection.
			StringBuilder &= vbNewLine & "[FACE ID Text]" & PlayerInfo_Edit.Face_ID_bx.SelectedItem.ToString
			StringBuilder &= vbNewLine & "[HAIR ID Text]" & PlayerInfo_Edit.Hair_ID_bx.SelectedItem.ToString
			StringBuilder &= vbNewLine & "[FACE ID]" & PlayerInfo_Edit.Face_ID_bx.SelectedIndex
			StringBuilder &= vbNewLine & "[HAIR ID]" & PlayerInfo_Edit.Hair_ID_bx.SelectedIndex

			' Growth is written only as its item text, with no index line. It also needs a
			' selection.
			StringBuilder &= vbNewLine & "[GROWTH]" & PlayerInfo_Edit.Growth_bx.SelectedItem.ToString

			' This line reads Text rather than SelectedItem, so it does not throw when nothing is
			' chosen.
			StringBuilder &= vbNewLine & "[REGISTER POSITION]" & PlayerInfo_Edit.lst_RegisterPos.Text

			' Convert.ToDecimal writes a ticked box as 1 and an unticked one as 0. For example, a
			' ticked GK gives "[FAVORITE POSITION : GK]1".
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : GK]" & Convert.ToDecimal(PlayerInfo_Edit.GK.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : LB]" & Convert.ToDecimal(PlayerInfo_Edit.LB.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : RB]" & Convert.ToDecimal(PlayerInfo_Edit.RB.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : CWP]" & Convert.ToDecimal(PlayerInfo_Edit.CWP.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : CB]" & Convert.ToDecimal(PlayerInfo_Edit.CB.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : AMF]" & Convert.ToDecimal(PlayerInfo_Edit.AMF.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : LMF]" & Convert.ToDecimal(PlayerInfo_Edit.LMF.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : RMF]" & Convert.ToDecimal(PlayerInfo_Edit.RMF.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : DMF]" & Convert.ToDecimal(PlayerInfo_Edit.DMF.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : CMF]" & Convert.ToDecimal(PlayerInfo_Edit.CMF.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : RWF]" & Convert.ToDecimal(PlayerInfo_Edit.RWF.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : AMF]" & Convert.ToDecimal(PlayerInfo_Edit.AMF.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : RWF]" & Convert.ToDecimal(PlayerInfo_Edit.RWF.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : LWF]" & Convert.ToDecimal(PlayerInfo_Edit.LWF.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : SS]" & Convert.ToDecimal(PlayerInfo_Edit.SS.Checked)
			StringBuilder &= vbNewLine & "[FAVORITE POSITION : CF]" & Convert.ToDecimal(PlayerInfo_Edit.CF.Checked)


			' Each ability value is taken from the control's Text, so whatever the box shows,
			' including an empty string, is exported unchanged.
			StringBuilder &= vbNewLine & "[ABILITIES : ATTACK]" & PlayerInfo_Edit.Attack.Text
			StringBuilder &= vbNewLine & "[ABILITIES : DEFENCE]" & PlayerInfo_Edit.Defence.Text
			StringBuilder &= vbNewLine & "[ABILITIES : BODY BALANCE]" & PlayerInfo_Edit.BodyBalance.Text
			StringBuilder &= vbNewLine & "[ABILITIES : STAMINA]" & PlayerInfo_Edit.Stamina.Text
			StringBuilder &= vbNewLine & "[ABILITIES : TOP SPEED]" & PlayerInfo_Edit.TopSpeed.Text
			StringBuilder &= vbNewLine & "[ABILITIES : RESPONSIVENESS]" & PlayerInfo_Edit.Responsiveness.Text
			StringBuilder &= vbNewLine & "[ABILITIES : EXPLOSIVEPOWER]" & PlayerInfo_Edit.ExplosivePower.Text
			StringBuilder &= vbNewLine & "[ABILITIES : DRIBBLE ACCURACY]" & PlayerInfo_Edit.DribbleAccuracy.Text
			StringBuilder &= vbNewLine & "[ABILITIES : DRIBBLE SPEED]" & PlayerInfo_Edit.DribbleSpeed.Text
			StringBuilder &= vbNewLine & "[ABILITIES : SHORT PASS ACCURACY]" & PlayerInfo_Edit.ShortPassAccuracy.Text
			StringBuilder &= vbNewLine & "[ABILITIES : SHORT PASS SPEED]" & PlayerInfo_Edit.ShortPassSpeed.Text
			StringBuilder &= vbNewLine & "[ABILITIES : LONG PASS ACCURACY]" & PlayerInfo_Edit.LongPassAccuracy.Text
			StringBuilder &= vbNewLine & "[ABILITIES : LONG PASS SPEED]" & PlayerInfo_Edit.LongPassSpeed.Text
			StringBuilder &= vbNewLine & "[ABILITIES : SHOT ACCURACY]" & PlayerInfo_Edit.ShotAccuracy.Text
			StringBuilder &= vbNewLine & "[ABILITIES : KICKING POWER]" & PlayerInfo_Edit.KickingPower.Text
			StringBuilder &= vbNewLine & "[ABILITIES : FREEKICK ACCURACY]" & PlayerInfo_Edit.FreeKickAccuracy.Text
			StringBuilder &= vbNewLine & "[ABILITIES : SWERVE]" & PlayerInfo_Edit.Swerve.Text
			StringBuilder &= vbNewLine & "[ABILITIES : HEADER ACCURACY]" & PlayerInfo_Edit.HeaderAccuracy.Text
			StringBuilder &= vbNewLine & "[ABILITIES : JUMP]" & PlayerInfo_Edit.Jump.Text
			StringBuilder &= vbNewLine & "[ABILITIES : BALL CONTROL]" & PlayerInfo_Edit.BallControl.Text
			StringBuilder &= vbNewLine & "[ABILITIES : TENACITY]" & PlayerInfo_Edit.Tenacity.Text
			StringBuilder &= vbNewLine & "[ABILITIES : KEEPEER SKILLS]" & PlayerInfo_Edit.KepeerSkills.Text
			StringBuilder &= vbNewLine & "[ABILITIES : TEAM WORK]" & PlayerInfo_Edit.TeamWork.Text
			' Form and WeakFootAccuracy read Value instead of Text. The & operator converts that
			' value to its string form.
			StringBuilder &= vbNewLine & "[ABILITIES : FORM]" & PlayerInfo_Edit.Form.Value
			StringBuilder &= vbNewLine & "[ABILITIES : WEAK FOOT ACCURACY]" & PlayerInfo_Edit.WeakFootAccuracy.Value

			' Special skill labels, unlike the fixed labels above, include the check box caption.
			' A ticked box captioned Abc gives "[SPECIAL SKILLS : Abc]1". Renaming a caption
			' therefore changes the exported label. The value is 1 or 0, as for the positions.
			' This block covers S01 to S23.
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S01.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S01.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S02.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S02.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S03.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S03.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S04.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S04.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S05.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S05.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S06.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S06.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S07.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S07.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S08.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S08.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S09.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S09.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S10.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S10.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S11.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S11.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S12.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S12.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S13.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S13.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S14.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S14.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S15.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S15.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S16.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S16.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S17.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S17.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S18.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S18.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S19.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S19.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S20.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S20.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S21.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S21.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S22.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S22.Checked)
			StringBuilder &= vbNewLine & "[SPECIAL SKILLS : " & PlayerInfo_Edit.S23.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.S23.Checked)


			' Playing styles P01 to P19 use the same caption-in-label form, with 1 for ticked and
			' 0 for unticked.
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P01.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P01.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P02.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P02.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P03.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P03.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P04.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P04.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P05.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P05.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P06.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P06.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P07.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P07.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P08.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P08.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P09.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P09.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P10.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P10.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P11.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P11.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P12.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P12.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P13.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P13.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P14.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P14.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P15.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P15.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P16.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P16.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P17.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P17.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P18.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P18.Checked)
			StringBuilder &= vbNewLine & "[PLAYING STYLES : " & PlayerInfo_Edit.P19.Text & "]" & Convert.ToDecimal(PlayerInfo_Edit.P19.Checked)

			' The boot is written as its index and then as its Text. Reading Text does not throw,
			' so with no selection this gives -1 followed by whatever text the combo box shows.
			StringBuilder &= vbNewLine & "[PLAYER BOOT]" & PlayerInfo_Edit.PL_Boot_bx.SelectedIndex
			StringBuilder &= vbNewLine & "[PLAYER BOOT NAME]" & PlayerInfo_Edit.PL_Boot_bx.Text
			' Motion choices are written only as indexes, and -1 marks no selection. The labels
			' are fixed, so the reader must map each index back to the same list order the form
			' uses.
			StringBuilder &= vbNewLine & "[MOTION : Dribble]" & PlayerInfo_Edit.Dribble.SelectedIndex
			StringBuilder &= vbNewLine & "[MOTION : FreeKick]" & PlayerInfo_Edit.FreeKick.SelectedIndex
			StringBuilder &= vbNewLine & "[MOTION : Penalty]" & PlayerInfo_Edit.Penalty.SelectedIndex
			StringBuilder &= vbNewLine & "[MOTION : Dropkick]" & PlayerInfo_Edit.Dropkick.SelectedIndex
			StringBuilder &= vbNewLine & "[MOTION : Celebrate1]" & PlayerInfo_Edit.Celeb1.SelectedIndex
			StringBuilder &= vbNewLine & "[MOTION : Celebrate2]" & PlayerInfo_Edit.Celeb2.SelectedIndex
			' The closing banner repeats the first line, so the block begins and ends with the
			' same marker.
			StringBuilder &= vbNewLine & "### Data From Of Manager 2012 By JaneSample ###"
			' The string comes back typed as Object. A caller compiled with Option Strict On must
			' convert it, for example with CStr, before using it as text.
			Return StringBuilder
		End Function

	End Class
End Class
