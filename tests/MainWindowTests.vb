Imports System.Reflection

Public Class MainWindowTests

    <Fact>
    Public Sub NewMainWindowCreatesEveryControlWithTheListsTheCodeIndexes()
        Ui.Run(Sub()
                   Using F As New OF_Manager_12.MainForm()
                       ' Every field whose type is a Component, public or not, must have been
                       ' created by the constructor; any field left Nothing fails with its own
                       ' name in the message.
                       For Each Field In GetType(OF_Manager_12.MainForm).GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
                           If GetType(System.ComponentModel.Component).IsAssignableFrom(Field.FieldType) Then
                               Assert.True(Field.GetValue(F) IsNot Nothing, Field.Name & " is not created")
                           End If
                       Next
                       ' The tabs stay disabled until an option file is open; the open tests wait
                       ' for Enabled to turn true as their sign that loading has ended.
                       Assert.False(F.TabControl1.Enabled)
                       Assert.Equal(6, F.TabControl1.TabPages.Count)
                       Assert.Equal(50, F.PB.Maximum)
                       Assert.True(F.LoadWorker1.WorkerReportsProgress)

                       Assert.Equal(14, F.lst_RegisterPos.Items.Count)
                       Assert.Equal(252, F.Nationality.Items.Count)
                       ' Nationality names and their IDs are paired by index, so both lists must
                       ' have the same length; the boot lists below follow the same rule.
                       Assert.Equal(F.Nationality.Items.Count, F.NationIdList.Items.Count)
                       Assert.Equal(58, F.PL_BootLists.Items.Count)
                       Assert.Equal(F.PL_BootLists.Items.Count, F.PL_Boot_bx.Items.Count)
                       ' The face lists in the editor and on the main form each hold 1701 entries,
                       ' and entry 0 is "No"; the hair lists below hold 1701 entries too.
                       For Each Faces As Object In {F.Face_ID_bx.Items, F.FaceID_Temp_Manager.Items}
                           Assert.Equal(1701, Faces.Count)
                           Assert.Equal("No", Faces(0).ToString)
                           Assert.Equal("1830", Faces(1700).ToString)
                       Next
                       For Each Hairs As Object In {F.Hair_ID_bx.Items, F.HairID_Temp_Manager.Items}
                           Assert.Equal(1701, Hairs.Count)
                           Assert.Equal("3906", Hairs(1).ToString)
                       Next
                       Assert.Equal("5758 - 5759 - Dt0c.img", F.KitTextureID.Items(1).ToString)
                       Assert.Equal("2117 - 2118 - Dt0f.img", F.KitTextureID.Items(257).ToString)
                       Assert.Equal(3, F.datapackVersion.Items.Count)
                       Assert.Equal(20, F.FuncLanguageTeam.Items.Count)
                       Assert.Equal(4, F.StylePlayerNameFunc.Items.Count)
                       ' Each of the three offset tables needs one entry per team, so 348,
                       ' matching teams 0 to 347 in the test option file.
                       For Each Table In {F.OffsetTransfer, F.OffsetKit, F.OffsetStrategy}
                           Assert.Equal(348, Table.Items.Count)
                       Next
                       Assert.Equal(3, F.txtShortName.MaxLength)
                       Assert.Same(F.Transfer1_Menu, F.ListView_Team1.ContextMenuStrip)
                       Assert.Same(F.Transfer2_Menu, F.ListTeam2.ContextMenuStrip)
                       Assert.Equal("Select All", F.lblBtn_SelectAllS.Text)
                       Assert.Equal(-1, F.PlayerList.SelectedIndex)
                   End Using
               End Sub)
    End Sub

End Class
