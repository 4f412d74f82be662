' Turns the team currently shown on the main form into one text block of tagged lines, through the
' shared Export function of the nested TeamImport_Export class. Export reads the form's text
' boxes, numeric fields, check boxes and combo boxes in a fixed order and appends each value after
' a bracketed tag, joining lines with vbCrLf. The kit section repeats one field set three times,
' told apart by a {GK}, {PL1} or {PL2} prefix. The same marker line opens and closes the block,
' and a separate IMA class holds a splash image loaded from a resource stream.
Partial Public Class MainForm
  Inherits Form
  Partial Public Class TeamImport_Export
#Region "Export Team"
    ''' <summary>
    ''' Builds the text by repeated string concatenation and returns it without writing it anywhere,
    ''' so the caller decides where it goes; it only reads control values and changes no control
    ''' state.
    ''' </summary>
    Public Shared Function Export()
      Dim Team_Out As String = ""
      ' The assignment replaces the empty initial value, so the header marker is always the first
      ' line; the identical marker is appended last, so a reader can check both ends of the block.
      Team_Out = "### Data From Of Manager 2012 By JohnSample ###"
      ' Values follow their tag with no separator or quoting, so a line such as "[TEAM INDEX]12"
      ' is split at the first "]"; a text value that itself holds a line break would run over
      ' several lines.
      Team_Out += vbCrLf & "[TEAM ID DECIMAL]" & MainForm.txtTeamIdDecimal.Text
      Team_Out += vbCrLf & "[TEAM ID HEX]" & MainForm.txtTeamIdHexCode.Text
      Team_Out += vbCrLf & "[TEAM INDEX]" & MainForm.txtTeamIndex.Text
      'Language
      Team_Out += vbCrLf & "/**//**//**//**/ LANGUAGES /**//**//**//**/"
      ' Names are written exactly as typed, one line per language in a fixed order; an empty text
      ' box still yields its tag with nothing after it.
      Team_Out += vbCrLf & "[English]" & MainForm.txtEnglish.Text
      Team_Out += vbCrLf & "[French]" & MainForm.txtFrench.Text
      Team_Out += vbCrLf & "[German]" & MainForm.txtGerman.Text
      Team_Out += vbCrLf & "[Italian]" & MainForm.txtItalian.Text
      Team_Out += vbCrLf & "[Spanish]" & MainForm.txtSpanish.Text
      Team_Out += vbCrLf & "[Japanese]" & MainForm.txtJapanese.Text
      Team_Out += vbCrLf & "[Korean]" & MainForm.txtKorean.Text
      Team_Out += vbCrLf & "[Chinese]" & MainForm.txtChinese.Text
      Team_Out += vbCrLf & "[English (USA)]" & MainForm.txtEnUsa.Text
      Team_Out += vbCrLf & "[Polish]" & MainForm.txtPolish.Text
      Team_Out += vbCrLf & "[Portoguese]" & MainForm.txtPortoguse.Text
      Team_Out += vbCrLf & "[Spanish (Mex)]" & MainForm.txtSpanMexico.Text
      Team_Out += vbCrLf & "[Russian]" & MainForm.txtRussian.Text
      Team_Out += vbCrLf & "[Greek]" & MainForm.txtGreek.Text
      Team_Out += vbCrLf & "[Swedish]" & MainForm.txtSwedish.Text
      Team_Out += vbCrLf & "[Dutch]" & MainForm.txtDutch.Text
      Team_Out += vbCrLf & "[Portuguese (Brazilian)]" & MainForm.txtPortugBrazil.Text
      Team_Out += vbCrLf & "[Turkish]" & MainForm.txtTurkish.Text
      Team_Out += vbCrLf & "[Unnamed_1]" & MainForm.UN_1.Text
      Team_Out += vbCrLf & "[Unnamed_2]" & MainForm.UN_2.Text
      'KITS Values
      Team_Out += vbCrLf & "/**//**//**//**/ KIT PARAMETER /**//**//**//**/"
      ' Combo boxes are written twice, the index on one line and the item's text on the PARAM
      ' line, so either can be used when reading back. SelectedItem.ToString needs an item to be
      ' selected: with no selection SelectedItem is Nothing and the call throws, while
      ' SelectedIndex just gives -1.
      Team_Out += vbCrLf & "[TEXTURE ID]" & MainForm.KitTextureID.SelectedIndex
      Team_Out += vbCrLf & "[TEXTURE ID PARAM]" & MainForm.KitTextureID.SelectedItem.ToString
      Team_Out += vbCrLf & "/**/GoalKeepers/**/"
      ' Each kit block writes the same fields in the same order and differs only in its prefix, so
      ' a new kit field has to be added to all three blocks to keep them aligned.
      Team_Out += vbCrLf & "{GK}[MODEL]" & MainForm.GK_KitModel_Numer.Value
      ' Convert.ToDecimal turns the check state into 1 or 0 (CDec would give -1 for True).
      Team_Out += vbCrLf & "{GK}[NAME]" & Convert.ToDecimal(MainForm.GK_Name_OnOff.Checked)
      Team_Out += vbCrLf & "{GK}[Y]" & MainForm.GK_NameY.Value
      Team_Out += vbCrLf & "{GK}[S]" & MainForm.GK_NameS.Value
      Team_Out += vbCrLf & "{GK}[C]" & MainForm.GK_NameC.Value
      Team_Out += vbCrLf & "{GK}[KIT STYLE]" & MainForm.GK_KitStyle_cmb.SelectedIndex
      Team_Out += vbCrLf & "{GK}[KIT STYLE PARAM]" & MainForm.GK_KitStyle_cmb.SelectedItem.ToString
      Team_Out += vbCrLf & "{GK}[BACK NUMBER Y]" & MainForm.GK_BackNumberY.Value
      Team_Out += vbCrLf & "{GK}[BACK NUMBER S]" & MainForm.GK_BackNumberS.Value
      Team_Out += vbCrLf & "{GK}[FRONT NUMBER ON]" & Convert.ToDecimal(MainForm.GK_FrontNumber_OnOff.Checked)
      Team_Out += vbCrLf & "{GK}[FRONT NUMBER X]" & MainForm.GK_FrontNumberX.Value
      Team_Out += vbCrLf & "{GK}[FRONT NUMBER Y]" & MainForm.GK_FrontNumberY.Value
      Team_Out += vbCrLf & "{GK}[FRONT NUMBER S]" & MainForm.GK_FrontNumberS.Value
      Team_Out += vbCrLf & "{GK}[SHORT NUMBER SIDE]" & MainForm.GK_ShorNum_Side.SelectedIndex
      Team_Out += vbCrLf & "{GK}[SHORT NUMBER SIDE PARAM]" & MainForm.GK_ShorNum_Side.SelectedItem.ToString
      Team_Out += vbCrLf & "{GK}[SHORT NUMBER X]" & MainForm.GK_ShorNumX.Value
      Team_Out += vbCrLf & "{GK}[SHORT NUMBER Y]" & MainForm.GK_ShorNumY.Value
      Team_Out += vbCrLf & "{GK}[SHORT NUMBER S]" & MainForm.GK_ShorNumS.Value
      ' Marker lines carry no value and only separate the kit blocks.
      Team_Out += vbCrLf & "/**/Home/**/"
      Team_Out += vbCrLf & "{PL1}[MODEL]" & MainForm.PL1_KitModel_Numer.Value
      Team_Out += vbCrLf & "{PL1}[NAME]" & Convert.ToDecimal(MainForm.PL1_Name_OnOff.Checked)
      Team_Out += vbCrLf & "{PL1}[Y]" & MainForm.PL1_NameY.Value
      Team_Out += vbCrLf & "{PL1}[S]" & MainForm.PL1_NameS.Value
      Team_Out += vbCrLf & "{PL1}[C]" & MainForm.PL1_NameC.Value
      Team_Out += vbCrLf & "{PL1}[KIT STYLE]" & MainForm.PL1_KitStyle_cmb.SelectedIndex
      Team_Out += vbCrLf & "{PL1}[KIT STYLE PARAM]" & MainForm.PL1_KitStyle_cmb.SelectedItem.ToString
      Team_Out += vbCrLf & "{PL1}[BACK NUMBER Y]" & MainForm.PL1_BackNumberY.Value
      Team_Out += vbCrLf & "{PL1}[BACK NUMBER S]" & MainForm.PL1_BackNumberS.Value
      Team_Out += vbCrLf & "{PL1}[FRONT NUMBER ON]" & Convert.ToDecimal(MainForm.PL1_FrontNumber_OnOff.Checked)
      Team_Out += vbCrLf & "{PL1}[FRONT NUMBER X]" & MainForm.PL1_FrontNumberX.Value
      Team_Out += vbCrLf & "{PL1}[FRONT NUMBER Y]" & MainForm.PL1_FrontNumberY.Value
      Team_Out += vbCrLf & "{PL1}[FRONT NUMBER S]" & MainForm.PL1_FrontNumberS.Value
      Team_Out += vbCrLf & "{PL1}[SHORT NUMBER SIDE]" & MainForm.PL1_ShorNum_Side.SelectedIndex
      Team_Out += vbCrLf & "{PL1}[SHORT NUMBER SIDE PARAM]" & MainForm.PL1_ShorNum_Side.SelectedItem.ToString
      Team_Out += vbCrLf & "{PL1}[SHORT NUMBER X]" & MainForm.PL1_ShorNumX.Value
      Team_Out += vbCrLf & "{PL1}[SHORT NUMBER Y]" & MainForm.PL1_ShorNumY.Value
      Team_Out += vbCrLf & "{PL1}[SHORT NUMBER S]" & MainForm.PL1_ShorNumS.Value
      Team_Out += vbCrLf & "/**/Away/**/"
      Team_Out += vbCrLf & "{PL2}[MODEL]" & MainForm.PL2_KitModel_Numer.Value
      Team_Out += vbCrLf & "{PL2}[NAME]" & Convert.ToDecimal(MainForm.PL2_Name_OnOff.Checked)
      Team_Out += vbCrLf & "{PL2}[Y]" & MainForm.PL2_NameY.Value
      Team_Out += vbCrLf & "{PL2}[S]" & MainForm.PL2_NameS.Value
      Team_Out += vbCrLf & "{PL2}[C]" & MainForm.PL2_NameC.Value
      Team_Out += vbCrLf & "{PL2}[KIT STYLE]" & MainForm.PL2_KitStyle_cmb.SelectedIndex
      Team_Out += vbCrLf & "{PL2}[KIT STYLE PARAM]" & MainForm.PL2_KitStyle_cmb.SelectedItem.ToString
      Team_Out += vbCrLf & "{PL2}[BACK NUMBER Y]" & MainForm.PL2_BackNumberY.Value
      Team_Out += vbCrLf & "{PL2}[BACK NUMBER S]" & MainForm.PL2_BackNumberS.Value
      Team_Out += vbCrLf & "{PL2}[FRONT NUMBER ON]" & Convert.ToDecimal(MainForm.PL2_FrontNumber_OnOff.Checked)
      Team_Out += vbCrLf & "{PL2}[FRONT NUMBER X]" & MainForm.PL2_FrontNumberX.Value
      Team_Out += vbCrLf & "{PL2}[FRONT NUMBER Y]" & MainForm.PL2_FrontNumberY.Value
      Team_Out += vbCrLf & "{PL2}[FRONT NUMBER S]" & MainForm.PL2_FrontNumberS.Value
      Team_Out += vbCrLf & "{PL2}[SHORT NUMBER SIDE]" & MainForm.PL2_ShorNum_Side.SelectedIndex
      Team_Out += vbCrLf & "{PL2}[SHORT NUMBER SIDE PARAM]" & MainForm.PL2_ShorNum_Side.SelectedItem.ToString
      Team_Out += vbCrLf & "{PL2}[SHORT NUMBER X]" & MainForm.PL2_ShorNumX.Value
      Team_Out += vbCrLf & "{PL2}[SHORT NUMBER Y]" & MainForm.PL2_ShorNumY.Value
      Team_Out += vbCrLf & "{PL2}[SHORT NUMBER S]" & MainForm.PL2_ShorNumS.Value
      'LINEUP
      Team_Out += vbCrLf & "/**//**//**//**/ LINEUP /**//**//**//**/"
      ' Strategy combos always write both index and text, so they need a selection just like the
      ' kit combos.
      Team_Out += vbCrLf & "[STRATEGY Y]" & MainForm.Team_Y_Strategy.SelectedIndex
      Team_Out += vbCrLf & "[STRATEGY Y PARAM]" & MainForm.Team_Y_Strategy.SelectedItem.ToString
      Team_Out += vbCrLf & "[STRATEGY X]" & MainForm.Team_X_Strategy.SelectedIndex
      Team_Out += vbCrLf & "[STRATEGY X PARAM]" & MainForm.Team_X_Strategy.SelectedItem.ToString
      Team_Out += vbCrLf & "[STRATEGY A]" & MainForm.Team_A_Strategy.SelectedIndex
      Team_Out += vbCrLf & "[STRATEGY A PARAM]" & MainForm.Team_A_Strategy.SelectedItem.ToString
      Team_Out += vbCrLf & "[STRATEGY B]" & MainForm.Team_B_Strategy.SelectedIndex
      Team_Out += vbCrLf & "[STRATEGY B PARAM]" & MainForm.Team_B_Strategy.SelectedItem.ToString
      ' The overlap strategy is optional: when nothing is selected (SelectedIndex -1), both of its
      ' lines are left out entirely rather than written as -1, so its tags are not present in
      ' every block.
      If MainForm.CB_Over_Strategy.SelectedIndex > -1 Then
        Team_Out += vbCrLf & "[STRATEGY OVERLAP CB]" & MainForm.CB_Over_Strategy.SelectedIndex
        Team_Out += vbCrLf & "[STRATEGY OVERLAP CB PARAM]" & MainForm.CB_Over_Strategy.SelectedItem.ToString
      End If
      ' Set-piece takers are written as the index only and without a guard, so an empty selection
      ' yields a line such as "[CAPTIAN]-1"; the tags are emitted exactly as spelled here.
      Team_Out += vbCrLf & "[CAPTIAN]" & MainForm.Captian_Box.SelectedIndex
      Team_Out += vbCrLf & "[LONG FK TAKER]" & MainForm.LongFK.SelectedIndex
      Team_Out += vbCrLf & "[SHORT FK TAKER]" & MainForm.ShortFK.SelectedIndex
      Team_Out += vbCrLf & "[FK TAKER 2]" & MainForm.FK2.SelectedIndex
      Team_Out += vbCrLf & "[LEFT CK]" & MainForm.LeftCK.SelectedIndex
      Team_Out += vbCrLf & "[RIGHT CK]" & MainForm.RightCK.SelectedIndex
      Team_Out += vbCrLf & "[PK TAKER]" & MainForm.PKTaker.SelectedIndex
      ' Each join-attack slot is emitted only when selected, so a block holds zero to three of
      ' these lines, and a missing slot 1 does not renumber slots 2 and 3.
      If MainForm.PL_Join1.SelectedIndex > -1 Then Team_Out += vbCrLf & "[PL JOIN ATTACK 1]" & MainForm.PL_Join1.SelectedIndex
      If MainForm.PL_Join2.SelectedIndex > -1 Then Team_Out += vbCrLf & "[PL JOIN ATTACK 2]" & MainForm.PL_Join2.SelectedIndex
      If MainForm.PL_Join3.SelectedIndex > -1 Then Team_Out += vbCrLf & "[PL JOIN ATTACK 3]" & MainForm.PL_Join3.SelectedIndex
      ' The closing marker matches the header line character for character.
      Team_Out += vbCrLf & "### Data From Of Manager 2012 By JohnSample ###"
      Return Team_Out
    End Function
#End Region
  End Class
End Class
Friend Class IMA
  ''' <summary>
  ''' The shared field is initialized once, on first use of IMA, so the resource is read at that
  ''' moment; if loading fails, the error surfaces as a TypeInitializationException and later uses
  ''' of IMA fail too. An image made by Image.FromStream needs its stream to stay open for as long
  ''' as the image is used.
  ''' </summary>
  Public Shared imaSplashScreen As Image = Image.FromStream(APP.GetResource("Splash_Screen.png"))
End Class
