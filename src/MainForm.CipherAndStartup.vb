' Drives the main form's start-up and datapack editing: two timers step the progress bar PB
' through one 50-tick cycle before stopping themselves, and one button writes the chosen datapack
' version as a single byte into the open file. A nested Program class passes a whole file's bytes
' to two native routines in decrypt.dll.
#Region "Imports"

Imports System.IO
Imports System.IO.Compression
Imports System.Threading

Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices


#End Region

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    Public Class Program

        <DllImport("decrypt.dll", EntryPoint:="_encrypt", CallingConvention:=CallingConvention.Cdecl)> _
        Public Shared Sub _encrypt(ByVal Buffer As Byte(), ByVal length As Integer)
        End Sub

        <DllImport("decrypt.dll", EntryPoint:="_decrypt", CallingConvention:=CallingConvention.Cdecl)> _
        Public Shared Sub _decrypt(ByVal Buffer As Byte(), ByVal length As Integer)
        End Sub

        ''' <summary>
        ''' Reads the whole file named by the first argument, then hands that same buffer and its
        ''' full length first to _decrypt and then to _encrypt; with no argument, args(0) throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Shared Sub Main(ByVal args As String())
            Dim Data = File.ReadAllBytes(args(0))

            Call _decrypt(Data, Data.Length)

            Call _encrypt(Data, Data.Length)

        End Sub

    End Class


#Region " Show Form "

    ''' <summary>
    ''' Ends the start-up without an update: the always-on-top splash is hidden.
    ''' </summary>
    Public Sub skipdata()
        SplashScreen.TopMost = False
        SplashScreen.Hide()
    End Sub

    ''' <summary>
    ''' Each tick advances PB by one and picks the label from the new value; TabControl1 is only
    ''' enabled once the value reaches 50, when the bar resets to 0 and the timer stops.
    ''' </summary>
    Private Sub tmrLoad_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLoad.Tick

        Proccessing.Visible = False
        lblLoadingInfo.Visible = True

        PB.Value += 1

        If PB.Value > 0 And PB.Value < 21 Then
            lblLoadingInfo.Text = "Importing Player's"
        ElseIf PB.Value > 21 And PB.Value < 31 Then
            lblLoadingInfo.Text = "Importing Team's"
        ElseIf PB.Value > 31 And PB.Value < 41 Then
            lblLoadingInfo.Text = "Importing League's"
        ElseIf PB.Value > 41 And PB.Value < 51 Then
            lblLoadingInfo.Text = "Importing Stadium's"
        End If

        If PB.Value = 50 Then
            PB.Value = 0
            tmrLoad.Enabled = False
            TabControl1.Enabled = True
            lblLoadingInfo.Text = ""
            lblLoadingInfo.Visible = False
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Runs the same 50-tick cycle as tmrLoad but changes no labels or tabs.
    ''' </summary>
    Private Sub MainProgress_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainProgress.Tick
        PB.Value += 1
        If PB.Value = 50 Then
            PB.Value = 0
            MainProgress.Enabled = False
        End If


    End Sub


#Region " Datapack Version Change "

    Private Sub btn_LeagueStructureEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LeagueStructureEdit.Click
        LeagueStructure.Show()
    End Sub

    Private Sub btn_SubmitOfVersionChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SubmitOfVersionChange.Click

        ' Index 0 is treated as an unknown version and refused.
        If datapackVersion.SelectedIndex = 0 Then

            MsgBox("Datapack Version Can't Be Unkown For Save !", MsgBoxStyle.Critical)

        Else

            Dim FS As New BinaryWriter(File.Open(Open.FileName, FileMode.Open))
            Dim b As Byte

            ' The byte is index times 100: index 1 writes 100 and index 2 writes 200, while index
            ' 3 gives 300, which CByte rejects with an OverflowException.
            b = CByte(datapackVersion.SelectedIndex * 100)

            ' Only the byte at offset 788 is overwritten; FileMode.Open needs the file to exist
            ' already.
            FS.Seek(788, SeekOrigin.Begin)
            FS.Write(b)

            FS.Close()

            NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            NotifyIcon1.BalloonTipText = " Successfull Of Version Change !"
            NotifyIcon1.ShowBalloonTip(5000)
        End If

    End Sub

#End Region


End Class
