''' <summary>
''' Fills the open player editor's ability controls from the text pasted into txtStats. Each line is
''' split into a name and a number. The name is normalized by Caption and compared with each
''' normalized caption label, and a value in range goes to the control paired with that label.
''' </summary>
Public Class LoadPSD

    ''' <summary>
    ''' Each pasted "Name: value" line whose name is one of the editor's ability captions (case,
    ''' spaces and colons aside) puts its value into that ability's control. A value outside the
    ''' control's range leaves it unchanged.
    ''' </summary>
    Private Sub btn_Load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Load.Click
        Dim Editor As PlayerInfo_Edit = PlayerInfo_Edit
        ' Captions(i) labels Values(i). The two 28-entry arrays are paired only by position, so an
        ' added or moved ability must take the same index in both.
        Dim Captions() As Label = {Editor.Label11, Editor.Label12, Editor.Label13, Editor.Label14, Editor.Label15, Editor.Label16, _
                                   Editor.Label17, Editor.lbl1, Editor.lbl2, Editor.Label20, Editor.Label21, Editor.Label23, _
                                   Editor.Label22, Editor.Label24, Editor.Label25, Editor.Label48, Editor.Label46, Editor.Label47, _
                                   Editor.Label26, Editor.Label27, Editor.Label28, Editor.Label29, Editor.Label30, Editor.Label31, _
                                   Editor.Label32, Editor.Label33, Editor.Label51, Editor.Label50}
        Dim Values() As NumericUpDown = {Editor.Attack, Editor.Defence, Editor.BodyBalance, Editor.Stamina, Editor.TopSpeed, Editor.Responsiveness, _
                                         Editor.ExplosivePower, Editor.DribbleAccuracy, Editor.DribbleSpeed, Editor.ShortPassAccuracy, Editor.ShortPassSpeed, Editor.LongPassAccuracy, _
                                         Editor.LongPassSpeed, Editor.ShotAccuracy, Editor.KickingPower, Editor.FreeKickAccuracy, Editor.Swerve, Editor.HeaderAccuracy, _
                                         Editor.Jump, Editor.BallControl, Editor.Tenacity, Editor.KepeerSkills, Editor.TeamWork, Editor.Form, _
                                         Editor.WeakFootAccuracy, Editor.WeakFootUsage, Editor.ATKAwarness, Editor.DEFAwarness}
        For Each Line As String In txtStats.Lines
            ' "Top Speed: 85" gives "Top Speed" and " 85". A line with no colon or with two colons
            ' does not give exactly two parts, so it is skipped.
            Dim Part() As String = Line.Split(":"c)
            If Part.Length = 2 AndAlso IsNumeric(Part(1)) Then
                For i = 0 To Captions.Length - 1
                    ' The loop does not stop at a match, so each caption that normalizes the same
                    ' gets the value, and a later line overwrites an earlier one.
                    If Caption(Captions(i).Text) = Caption(Part(0)) AndAlso CDec(Part(1)) >= Values(i).Minimum AndAlso CDec(Part(1)) <= Values(i).Maximum Then
                        Values(i).Value = CDec(Part(1))
                    End If
                Next
            End If
        Next
    End Sub

    Private Shared Function Caption(ByVal Text As String) As String
        ' For example, "Top Speed:" and "top speed" both become "TOPSPEED".
        Return UCase(Text.Replace(":", "").Replace(" ", ""))
    End Function

End Class
