''' <summary>The rules the console's runs rest on, related cases grouped.</summary>
Public Class RuleTests

    ''' <summary>
    ''' Both extension options are turned on. The face time, measured between the second and third
    ''' commands, should come out above ten seconds by the extension.
    ''' </summary>
    <Fact>
    Public Sub Go_RapidStringFacesForTenSecondsPlusTheExtension_AndAnAcceptedAlibiComesBeforeDone()
        Using R As New Range(), Board As New RelayBoard("/dev/ttyUSB21")
            Dim F As Form1 = R.Form
            R.ChoosePort(Board.Port)
            F.mnuExtendOne.PerformClick()
            F.mnuExtendOneHalf.PerformClick()
            Range.Click(F.pbRFS4)
            F.btnGoTo.PerformClick()
            ' Three "Yes" answers: the line is ready, there are alibis, and the alibi is accepted.
            R.Answer("Yes", "Yes", "Yes")
            F.btnGo.PerformClick()
            R.Wait(0.5)
            Dim Commands = Board.TakeTimed()
            Assert.InRange((Commands(2).At - Commands(1).At).TotalSeconds, 11.3, 12.1)
            Assert.Equal({"Is the line ready?", "Any Alibis?", "Is the alibi accepted?"}, R.Asked)
            ' An accepted alibi checks the rapid 2 alibi box and lights its ball with 0:10 before
            ' Done appears.
            Assert.Equal((True, "grey", "green", "0:10", False), (F.cbRapid2Alibi.Checked, Range.Colour(F.pbRFS4), Range.Colour(F.pbRFT2A), F.lblRemainingTime.Text, F.pbDone.Visible))
            ' Firing the alibi asks one more question, then shows Done and resets the clock to the
            ' 3:00 prep.
            F.btnGo.PerformClick()
            Assert.Equal(4, R.Asked.Count)
            Assert.Equal(("grey", True, "3:00"), (Range.Colour(F.pbRFT2A), F.pbDone.Visible, F.lblRemainingTime.Text))
        End Using
    End Sub

    <Fact>
    Public Sub GoTo_LandsOnEachCoursesBallAndTime_AndAnUnmatchedLabelOnlyGreys()
        Using R As New Range()
            Dim F As Form1 = R.Form
            ' Each tuple is a course, a ball to jump to and the time the jump should set. The
            ' Duello alibi ball sets an empty time.
            For Each Jump In {(F.mnu900, F.pbSF1b, "5:00"), (F.mnu900, F.pbSF2, "10:00"), (F.mnu900, F.pbNMCTA, "0:20"), (F.mnu900, F.pbRFT2A, "0:10"),
                              (F.mnuP100, F.pbNMCSF, "10:00"), (F.mnuP100, F.pbP100Slow2, "10:00"), (F.mnuNMC, F.pbNMCR1, "0:10"),
                              (F.mnuIntCFPistolMatch, F.pbIPCS3, "5:00"), (F.mnuIntCFPistolMatch, F.pbDuelloAlibi, ""),
                              (F.mnuIntStdPistolMatch, F.pbISP_SA, "2:30"), (F.mnuIntStdPistolMatch, F.pbISP_T4, "0:20"), (F.mnuIntStdPistolMatch, F.pbISP_R1, "0:10"),
                              (F.mnuIntRapidFireMatch, F.pbIRFM_8S2, "0:08"), (F.mnuIntRapidFireMatch, F.pbIRFM_6SA, "0:06"), (F.mnuIntRapidFireMatch, F.pbIRFM_4S1, "0:04")}
                Jump.Item1.PerformClick()
                Range.Click(Jump.Item2)
                F.btnGoTo.PerformClick()
                Assert.Equal((Jump.Item2.Name, "green", Jump.Item3, True), (Jump.Item2.Name, Range.Colour(Jump.Item2), F.lblRemainingTime.Text, F.btnGo.Enabled))
                ' Jumping to an alibi ball also checks its alibi box.
                If Jump.Item2 Is F.pbIRFM_6SA Then Assert.True(F.cbIRFM_6sAlibi.Checked)
            Next
            ' The last jumps greyed the earlier balls of the rapid fire match.
            Assert.Equal({"grey", "grey", "grey"}, {F.pbIRFM_8SS, F.pbIRFM_8SA, F.pbIRFM_6S2}.Select(AddressOf Range.Colour))
            F.mnuIntStdPistolMatch.PerformClick()
            ' A label that names no ball greys every ball, alibi included, and leaves the clock at
            ' the 5:00 set by choosing the course.
            F.btnGoTo.Text = "Go To String 1"
            F.btnGoTo.PerformClick()
            Assert.Equal({"grey", "grey", "grey", "grey"}, {F.pbISP_Sighter, F.pbISP_S1, F.pbISP_T4, F.pbISP_R4}.Select(AddressOf Range.Colour))
            Assert.Equal(("grey", "5:00"), (Range.Colour(F.pbISP_RA), F.lblRemainingTime.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Prep_CountsDownEachCoursesPrepTime_ThenLightsItsFirstStringWithItsTime()
        Using R As New Range()
            Dim F As Form1 = R.Form
            For Each Course In {(F.mnuP100, "2:5", F.pbNMCSF, "10:00"), (F.mnuIntCFPistolMatch, "4:5", F.pbIPCSighters, "5:00"),
                                (F.mnuIntStdPistolMatch, "4:5", F.pbISP_Sighter, "2:30"), (F.mnuIntRapidFireMatch, "2:5", F.pbIRFM_8SS, "0:08")}
                Course.Item1.PerformClick()
                ' StartsWith matches 2:50 to 2:59 (or 4:50 to 4:59), so the skip comes within the
                ' first ten seconds of each prep.
                R.WhenReady(Function() F.lblRemainingTime.Text.StartsWith(Course.Item2), Sub() F.btnSkipPrep.PerformClick())
                F.btnPrep.PerformClick()
                Assert.Equal((Course.Item1.Text, "green", Course.Item4, True), (Course.Item1.Text, Range.Colour(Course.Item3), F.lblRemainingTime.Text, F.btnGo.Enabled))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SlowFireLength_SetsTheSlowFireTimes()
        Using R As New Range()
            Dim F As Form1 = R.Form
            ' Each tuple is an option, the first slow fire time and the time after jumping to slow
            ' fire 2.
            For Each Length In {(F.mnu5MinSlowFire, "5:00", "5:00"), (F.mnu5Minx2, "5:00", "5:00"), (F.mnu10MinSlowFire, "10:00", "10:00")}
                Length.Item1.PerformClick()
                F.btnSkipPrep.PerformClick()
                Dim FirstString As String = F.lblRemainingTime.Text
                Range.Click(F.pbSF2)
                F.btnGoTo.PerformClick()
                Assert.Equal((Length.Item1.Text, Length.Item2, Length.Item3), (Length.Item1.Text, FirstString, F.lblRemainingTime.Text))
            Next
            F.mnu5Minx2.PerformClick()
            ' Under 5Minx2 the extra half ball of slow fire 2 can be jumped to, and it sets 5:00.
            Range.Click(F.pbSF2b)
            F.btnGoTo.PerformClick()
            Assert.Equal(("green", "5:00"), (Range.Colour(F.pbSF2b), F.lblRemainingTime.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SetupPresets_SetRelayModeTurningTargetsSlowFireAndCourse_AndAskForThePortOnce()
        Using R As New Range()
            Dim F As Form1 = R.Form
            ' Each tuple is a preset, whether it sets NRZ, whether it sets the 50 yard turn, the
            ' slow fire item it checks and the course item it checks.
            For Each Preset In {(F.tsmERCCF, True, True, F.mnu5Minx2, F.mnu900), (F.tsmASC900, False, False, F.mnu10MinSlowFire, F.mnu900),
                                (F.tsmZombie, False, False, F.mnu10MinSlowFire, F.mnuZombie)}
                Preset.Item1.PerformClick()
                Assert.Equal((Preset.Item1.Text, Preset.Item2, Not Preset.Item2, Preset.Item3, True, True),
                             (Preset.Item1.Text, F.tsmNRZ.Checked, F.tsmRZ.Checked, F.mnu50yardTurn.Checked, Preset.Item4.Checked, Preset.Item5.Checked))
            Next
            R.Wait(0.3)
            ' Three presets were clicked, yet only one port dialog is open.
            Assert.Single(Application.OpenForms.OfType(Of GetComPort)())
        End Using
    End Sub

    <Fact>
    Public Sub ComPortDialog_WithNoPorts_SaysSoAndDisablesOK()
        ' The dialog is shown on a thread of its own whose /dev is an empty mount, so no serial port is
        ' listed.
        Dim Seen As Object() = Nothing
        Dim Alone As New Threading.Thread(
            Sub()
                ' The mounts are made private first (MS_REC Or MS_PRIVATE), so the empty /dev is not
                ' seen outside this thread.
                If unshare(&H20000) = 0 AndAlso mount("none", "/", Nothing, &H4000 Or &H40000, IntPtr.Zero) = 0 AndAlso
                   mount("none", "/dev", "tmpfs", 0, IntPtr.Zero) = 0 Then
                    ' The dialog is built and shown on this thread, where /dev is empty. Seen is
                    ' filled before the dialog is disposed.
                    Using Dialog As New GetComPort()
                        Dialog.Show()
                        Application.DoEvents()
                        Seen = {Dialog.lbComPorts.Items.Cast(Of String)().ToArray(), Dialog.btnOK.Enabled}
                    End Using
                End If
            End Sub)
        Alone.Start()
        Alone.Join()
        ' With no ports found, the list shows two hint lines and OK is disabled.
        Assert.Equal(New Object() {New String() {"No COM Ports found", "Install USB switch"}, False}, Seen)
    End Sub

    ''' <summary>
    ''' Both libc calls return 0 on success. The test opens the dialog only if all three calls
    ''' succeed, otherwise Seen stays Nothing.
    ''' </summary>
    <Runtime.InteropServices.DllImport("libc")>
    Private Shared Function unshare(flags As Integer) As Integer
    End Function

    <Runtime.InteropServices.DllImport("libc")>
    Private Shared Function mount(source As String, target As String, type As String, flags As Integer, data As IntPtr) As Integer
    End Function

End Class
