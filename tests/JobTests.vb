''' <summary>One test for each thing the console does, run as a user runs it.</summary>
Public Class JobTests

    ''' <summary>
    ''' Runs the program's real entry point, which blocks until the main form closes. A one-second
    ''' WinForms timer runs on that message loop, records what the opened form shows, then closes it
    ''' so that Main returns and the assert can run.
    ''' </summary>
    <Fact>
    Public Sub Start_OpensLaidOutForTheScreenWithThe900CourseReset()
        ' Filled inside the tick handler and read only after Main has returned, so the assert sees
        ' the snapshot taken while the form was open.
        Dim Seen As New List(Of Object)
        Dim Clock As New Timer With {.Interval = 1000}
        AddHandler Clock.Tick, Sub()
                                   ' Stopping the timer first makes the tick run once, so a later
                                   ' tick cannot reach for OpenForms(0) after the form is gone.
                                   Clock.Stop()
                                   ' The first open form is the one Main showed at start-up.
                                   Dim Main As Form1 = DirectCast(Application.OpenForms(0), Form1)
                                   ' The first item checks that start-up showed Form1's default
                                   ' instance, the same one Range uses. Width is compared with the
                                   ' primary screen's working area, so the form must have been
                                   ' laid out to fill the screen.
                                   Seen.AddRange({Main Is Global.BullseyeController.My.MyProject.Forms.Form1, Main.Width, Main.mnu900.Checked,
                                                  Main.gbNMC.Visible, Main.gbTimedFire.Visible, Main.gbIntCFMatch.Visible, Main.btnPrep.Text,
                                                  Main.lblRemainingTime.Text, Main.btnGo.Enabled, Main.pbDone.Visible, Range.Colour(Main.pbSF1)})
                                   ' Closing the main form ends the message loop, which lets Main
                                   ' on the next lines return.
                                   Main.Close()
                               End Sub
        Clock.Start()
        Global.BullseyeController.My.MyApplication.Main(New String() {})
        ' Expected at start: the 900 course is checked, the NMC and Timed Fire boards are shown,
        ' the centre fire board is hidden, a 3 minute prep waits, Go is disabled and the first
        ' slow fire ball is yellow.
        Assert.Equal(New Object() {True, Screen.PrimaryScreen.WorkingArea.Width, True, True, True, False, "3 Minute Prep", "3:00", False, False, "yellow"}, Seen.ToArray())
    End Sub

    ''' <summary>
    ''' Each tuple holds a course menu item, which boards it should show, its prep button text and
    ''' its starting time. The board string has one digit per board, in the order gbNMC,
    ''' gbTimedFire, gbIntCFMatch, gbIntlStdPistol, gbIntRapidFire. For example, "11000" for the 900
    ''' course means only NMC and Timed Fire are visible.
    ''' </summary>
    <Fact>
    Public Sub ChooseCourse_ShowsOnlyItsBoardResetWithItsPrepTime()
        ' Range shows the default Form1, answers its message boxes, and on disposal closes every
        ' open form.
        Using R As New Range()
            Dim F As Form1 = R.Form
            For Each Course In {(F.mnuNMC, "10000", "3 Minute Prep", "3:00"), (F.mnuP100, "10000", "3 Minute Prep", "3:00"),
                                (F.mnuIntCFPistolMatch, "00100", "5 Minute Prep", "5:00"), (F.mnuIntStdPistolMatch, "00010", "5 Minute Prep", "5:00"),
                                (F.mnuIntRapidFireMatch, "00001", "3 Minute Prep", "3:00"), (F.mnuZombie, "00100", "3 Minute Prep", "3:00"),
                                (F.mnu900, "11000", "3 Minute Prep", "3:00"), (F.mnuManual, "00000", Nothing, "0:00")}
                ' Done is made visible before each choice to show that choosing a course hides it
                ' again.
                F.pbDone.Visible = True
                Course.Item1.PerformClick()
                Dim Boards As String = String.Concat({F.gbNMC, F.gbTimedFire, F.gbIntCFMatch, F.gbIntlStdPistol, F.gbIntRapidFire}.Select(Function(b) If(b.Visible, "1", "0")))
                ' The menu text appears on both sides so that a failing assert names the course.
                Assert.Equal((Course.Item1.Text, Course.Item2, Course.Item4, False, False), (Course.Item1.Text, Boards, F.lblRemainingTime.Text, F.btnGo.Enabled, F.pbDone.Visible))
                ' Manual has no prep text, so its prep button is checked once after the loop
                ' instead.
                If Course.Item3 IsNot Nothing Then Assert.Equal((Course.Item3, True), (F.btnPrep.Text, F.btnPrep.Visible))
            Next
            ' This runs after the loop, so it checks the state left by Manual, the last course
            ' chosen.
            Assert.False(F.btnPrep.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' The prep click returns only when prep ends, so the skip has to be queued with WhenReady
    ''' beforehand. Range's 50 ms timer checks the condition while the countdown runs.
    ''' </summary>
    <Fact>
    Public Sub Prep_CountsDownUntilEndPrep_AndSkipPrepSkipsIt()
        Using R As New Range()
            Dim F As Form1 = R.Form
            ' "2:58" is reached about two seconds into the 3:00 prep. The skip asks for
            ' confirmation, and Range answers it with the focused default button.
            R.WhenReady(Function() F.lblRemainingTime.Text = "2:58", Sub() F.btnSkipPrep.PerformClick())
            F.btnPrep.PerformClick()
            Assert.Equal({"Are you sure you want to abort the Preparation Period?"}, R.Asked)
            ' The skip confirmed, slow fire is ready: Go is enabled, the first slow fire ball is
            ' lit, and the clock shows the default 10:00.
            Assert.Equal((True, False, "green", "10:00", "Skip Prep"), (F.btnGo.Enabled, F.btnPrep.Visible, Range.Colour(F.pbSF1), F.lblRemainingTime.Text, F.btnSkipPrep.Text))
            ' Choosing NMC and skipping without running prep lights the NMC slow fire ball with
            ' the same 10:00.
            F.mnuNMC.PerformClick()
            F.btnSkipPrep.PerformClick()
            Assert.Equal((True, False, "green", "10:00"), (F.btnGo.Enabled, F.btnSkipPrep.Visible, Range.Colour(F.pbNMCSF), F.lblRemainingTime.Text))
            ' With the 5Minx2 option, the NMC slow fire after prep starts at 5:00 instead of
            ' 10:00.
            F.mnu5Minx2.PerformClick()
            R.WhenReady(Function() F.lblRemainingTime.Text = "2:58", Sub() F.btnSkipPrep.PerformClick())
            F.btnPrep.PerformClick()
            Assert.Equal(("green", "5:00"), (Range.Colour(F.pbNMCSF), F.lblRemainingTime.Text))
        End Using
    End Sub

    <Fact>
    Public Sub GoNational_RunsTheStringWithPauseAndAlibis_AndShowsDoneAtTheEnd()
        ' Each test starts its relay board on a port name of its own. Disposal deletes that path.
        Using R As New Range(), Board As New RelayBoard("/dev/ttyUSB11")
            Dim F As Form1 = R.Form
            R.ChoosePort(Board.Port)
            F.mnuNMC.PerformClick()
            ' Clicking a ball only sets the Go To target. The jump itself happens on btnGoTo.
            Range.Click(F.pbNMCR2)
            F.btnGoTo.PerformClick()
            ' Queued before Go, because Go blocks until the string ends. The first action pauses
            ' once the Pause button shows. The second resumes a second after the first question
            ' was answered.
            R.WhenReady(Function() F.btnPause.Visible, Sub() F.btnPause.PerformClick())
            R.WhenReady(Function() R.Asked.Count = 1 AndAlso Date.Now > R.AnsweredAt.AddSeconds(1), Sub() F.btnPause.PerformClick())
            F.btnGo.PerformClick()
            ' Gives the board process time to print its last commands before they are taken.
            R.Wait(0.5)
            Dim Commands = Board.TakeTimed()
            Assert.Equal({"Is the line ready?", "Is the line ready?", "Any Alibis?"}, R.Asked)
            ' Only three commands arrive across the pause and resume. The second and third,
            ' measured next, bound the string's ten seconds.
            Assert.Equal({"FF 01 01", "FF 01 00", "FF 01 01"}, Commands.Select(Function(c) c.Text))
            Assert.InRange((Commands(2).At - Commands(1).At).TotalSeconds, 9.8, 10.6)
            ' After the last string the ball greys, Done shows, and the clock is back at the 3:00
            ' prep with Go enabled.
            Assert.Equal(("grey", True, "3:00", True), (Range.Colour(F.pbNMCR2), F.pbDone.Visible, F.lblRemainingTime.Text, F.btnGo.Enabled))
            ' A second Go after Done asks nothing and sends no command.
            F.btnGo.PerformClick()
            Assert.Equal((3, 0, True), (R.Asked.Count, Board.Take().Length, F.pbDone.Visible))
            F.mnuP100.PerformClick()
            Range.Click(F.pbP100Slow2)
            F.btnGoTo.PerformClick()
            R.WhenReady(Function() F.btnDoneEarly.Visible, Sub() F.btnDoneEarly.PerformClick())
            F.btnGo.PerformClick()
            R.Wait(0.5)
            ' Skip(3) drops the three questions of the first run.
            Assert.Equal({"Is the line ready?", "Is the Line done early?"}, R.Asked.Skip(3))
            ' The P100 slow fire string, ended early, sends no command to the board.
            Assert.Empty(Board.Take())
        End Using
    End Sub

    <Fact>
    Public Sub GoCenterFire_LastPrecisionStringLeadsToTheRapidHalfWithItsPrep()
        Using R As New Range()
            Dim F As Form1 = R.Form
            F.mnuIntCFPistolMatch.PerformClick()
            Range.Click(F.pbIPCS6)
            F.btnGoTo.PerformClick()
            R.WhenReady(Function() F.btnDoneEarly.Visible, Sub() F.btnDoneEarly.PerformClick())
            F.btnGo.PerformClick()
            ' Only the done-early question is asked. No line-ready or alibi question comes up for
            ' this string.
            Assert.Equal({"Is the Line done early?"}, R.Asked)
            ' Ending the last precision string switches to the rapid half. The balls are yellow
            ' again, a 3 minute prep waits, and Go is disabled until the prep is done or skipped.
            Assert.Equal((True, True, "3 Minute Prep", "3:00", False, "yellow", "yellow"),
                         (F.rbICFRapidFire.Checked, F.btnPrep.Visible, F.btnPrep.Text, F.lblRemainingTime.Text, F.btnGo.Enabled, Range.Colour(F.pbIPCS6), Range.Colour(F.pbIPCSighters)))
            F.btnSkipPrep.PerformClick()
            ' Skipping this prep lights the rapid half's sighters and leaves the clock label
            ' empty.
            Assert.Equal(("green", "", True), (Range.Colour(F.pbIPCSighters), F.lblRemainingTime.Text, F.btnGo.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub GoStandardPistol_150SecondStringThenAlibiThenTimedFire()
        Using R As New Range()
            Dim F As Form1 = R.Form
            F.mnuIntStdPistolMatch.PerformClick()
            Range.Click(F.pbISP_S4)
            F.btnGoTo.PerformClick()
            R.WhenReady(Function() F.btnDoneEarly.Visible, Sub() F.btnDoneEarly.PerformClick())
            F.btnGo.PerformClick()
            ' The alibi question gets the default button. The expected result is that the alibi
            ' ball stays grey and timed fire string 1 is lit with 0:20.
            Assert.Equal({"Is the Line done early?", "Any Alibis?"}, R.Asked)
            Assert.Equal(("grey", "grey", "green", "0:20"), (Range.Colour(F.pbISP_S4), Range.Colour(F.pbISP_SA), Range.Colour(F.pbISP_T1), F.lblRemainingTime.Text))
        End Using
    End Sub

    <Fact>
    Public Sub GoRapidFire_FourSecondSeriesFacesForFourSecondsThenDone()
        Using R As New Range(), Board As New RelayBoard("/dev/ttyUSB12")
            Dim F As Form1 = R.Form
            R.ChoosePort(Board.Port)
            F.mnuIntRapidFireMatch.PerformClick()
            Range.Click(F.pbIRFM_4S2)
            F.btnGoTo.PerformClick()
            F.btnGo.PerformClick()
            R.Wait(0.5)
            Dim Commands = Board.TakeTimed()
            ' This string asks no line-ready question, only the alibi one.
            Assert.Equal({"Any Alibis?"}, R.Asked)
            Assert.Equal({"FF 01 01", "FF 01 00", "FF 01 01"}, Commands.Select(Function(c) c.Text))
            ' The second and third commands are about four seconds apart, the length of the
            ' series.
            Assert.InRange((Commands(2).At - Commands(1).At).TotalSeconds, 3.8, 4.6)
            Assert.Equal(("grey", True, "0:00"), (Range.Colour(F.pbIRFM_4S2), F.pbDone.Visible, F.lblRemainingTime.Text))
        End Using
    End Sub

    <Fact>
    Public Sub GoZombie_FiveExposuresAfterAFiveSecondLoad_ThenTheOtherString()
        Using R As New Range(), Board As New RelayBoard("/dev/ttyUSB13")
            Dim F As Form1 = R.Form
            R.ChoosePort(Board.Port)
            F.mnuZombie.PerformClick()
            F.btnSkipPrep.PerformClick()
            ' Go blocks for the whole run, so the time it takes is measured around the click: 60
            ' to 80 seconds.
            Dim Started As Date = Date.Now
            F.btnGo.PerformClick()
            Assert.InRange((Date.Now - Started).TotalSeconds, 60, 80)
            R.Wait(0.5)
            ' Eleven commands in all: each "FF 01 00" sits between two "FF 01 01", five times
            ' over.
            Assert.Equal({"FF 01 01", "FF 01 00", "FF 01 01", "FF 01 00", "FF 01 01", "FF 01 00", "FF 01 01", "FF 01 00", "FF 01 01", "FF 01 00", "FF 01 01"}, Board.Take())
            ' This course uses the centre fire board's balls. After the first string ends, the
            ' next one is lit and Go is enabled again.
            Assert.Equal(("grey", "green", True, True), (Range.Colour(F.pbIPCS1), Range.Colour(F.pbIPCS2), F.btnGo.Enabled, F.btnFace.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub Manual_FaceCountsUpUntilEdge()
        Using R As New Range()
            Dim F As Form1 = R.Form
            F.mnuManual.PerformClick()
            ' The Face click counts up and returns only when Edge is pressed, here after three
            ' seconds.
            R.WhenReady(Function() F.lblRemainingTime.Text = "0:03", Sub() F.btnEdge.PerformClick())
            F.btnFace.PerformClick()
            ' Edge resets the clock. In Manual mode Go and the boards stay hidden.
            Assert.Equal(("0:00", False, False), (F.lblRemainingTime.Text, F.btnGo.Visible, F.gbNMC.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub FaceAndEdge_SendTheRelayCommandsOfTheTargetSystem()
        Using R As New Range(), Board As New RelayBoard("/dev/ttyUSB14")
            Dim F As Form1 = R.Form
            R.ChoosePort(Board.Port)
            F.btnFace.PerformClick()
            R.Wait(0.5)
            F.btnEdge.PerformClick()
            R.Wait(0.5)
            ' In the default relay mode, Face sends one command and Edge sends another.
            Assert.Equal({"FF 01 00", "FF 01 01"}, Board.Take())
            F.tsmNRZ.PerformClick()
            F.btnFace.PerformClick()
            ' In NRZ mode each button sends an on/off pair a second or so apart, hence the longer
            ' waits. Edge uses the "FF 02" commands.
            R.Wait(1.5)
            F.btnEdge.PerformClick()
            R.Wait(1.5)
            Assert.Equal({"FF 01 01", "FF 01 00", "FF 02 01", "FF 02 00"}, Board.Take())
            ' Choosing NRZ unchecks RZ.
            Assert.Equal((False, True), (F.tsmRZ.Checked, F.tsmNRZ.Checked))
        End Using
    End Sub

    <Fact>
    Public Sub GoTo_JumpsTheBoardToTheClickedString()
        Using R As New Range()
            Dim F As Form1 = R.Form
            Range.Click(F.pbTFS3)
            ' Clicking a ball puts its name into the Go To button text.
            Assert.Equal("Go To Timed Fire String 3", F.btnGoTo.Text)
            F.btnGoTo.PerformClick()
            ' Balls in course order: every ball before the target is grey, including the alibi
            ' ball, the target is green, and the one after stays yellow.
            Assert.Equal({"grey", "grey", "grey", "grey", "grey", "green", "yellow"},
                         {F.pbSF1, F.pbNMCR2, F.pbTFS1, F.pbTFS2, F.pbTFT1A, F.pbTFS3, F.pbTFS4}.Select(AddressOf Range.Colour))
            ' The jump sets the string's time, enables Go, hides Prep and restores the button
            ' text.
            Assert.Equal(("0:20", True, False, "Go To..."), (F.lblRemainingTime.Text, F.btnGo.Enabled, F.btnPrep.Visible, F.btnGoTo.Text))
            Range.Click(F.pbNMCT2)
            Assert.Equal("Go To NMC TF String 2", F.btnGoTo.Text)
            F.btnGoTo.PerformClick()
            Assert.Equal(("grey", "green", "0:20"), (Range.Colour(F.pbNMCT1), Range.Colour(F.pbNMCT2), F.lblRemainingTime.Text))
        End Using
    End Sub

    <Fact>
    Public Sub AlibiBoxes_MarkTheAlibiStringToBeFired()
        Using R As New Range()
            Dim F As Form1 = R.Form
            ' Each alibi check box is paired with the alibi ball it colours.
            For Each Alibi In {(F.cbNMCTimedAlibi, F.pbNMCTA), (F.cbNMCRapidAlibi, F.pbNMCRA), (F.cbTimed1Alibi, F.pbTFT1A), (F.cbTimed2Alibi, F.pbTFT2A),
                               (F.cbRapid1Alibi, F.pbRFT1A), (F.cbRapid2Alibi, F.pbRFT2A), (F.cbDuelloAlibi, F.pbDuelloAlibi), (F.cbISP_SA, F.pbISP_SA),
                               (F.cbISP_TA, F.pbISP_TA), (F.cbISP_RA, F.pbISP_RA), (F.cbIRFM_8sAlibi, F.pbIRFM_8SA), (F.cbIRFM_6sAlibi, F.pbIRFM_6SA), (F.cbIRFM_4sAlibi, F.pbIRFM_4SA)}
                Alibi.Item1.Checked = True
                ' The box name appears on both sides so that a failing assert names it.
                Assert.Equal((Alibi.Item1.Name, "yellow"), (Alibi.Item1.Name, Range.Colour(Alibi.Item2)))
                Alibi.Item1.Checked = False
                Assert.Equal((Alibi.Item1.Name, "grey"), (Alibi.Item1.Name, Range.Colour(Alibi.Item2)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DoneEarly_AsksFirst_ThenEndsTheSlowFireString()
        Using R As New Range(), Board As New RelayBoard("/dev/ttyUSB17")
            Dim F As Form1 = R.Form
            F.btnSkipPrep.PerformClick()
            ' Line ready gets "Yes". The first done-early question gets "No", so the string runs
            ' on. The second press falls to the default button.
            R.Answer("Yes", "No")
            R.WhenReady(Function() F.btnDoneEarly.Visible, Sub() F.btnDoneEarly.PerformClick())
            ' The second press waits until the first done-early answer is a second old.
            R.WhenReady(Function() R.Asked.Count = 2 AndAlso Date.Now > R.AnsweredAt.AddSeconds(1), Sub() F.btnDoneEarly.PerformClick())
            F.btnGo.PerformClick()
            Assert.Equal({"Is the line ready?", "Is the Line done early?", "Is the Line done early?"}, R.Asked)
            ' The confirmed done early ends slow fire string 1 and lights string 2 at 10:00.
            Assert.Equal(("grey", "green", "10:00", False), (Range.Colour(F.pbSF1), Range.Colour(F.pbSF2), F.lblRemainingTime.Text, F.btnDoneEarly.Visible))
            R.ChoosePort(Board.Port)
            F.tsmNRZ.PerformClick()
            ' NRZ with the 50 yard turn option on: ending early drives both relay channels.
            F.mnu50yardTurn.PerformClick()
            R.WhenReady(Function() F.btnDoneEarly.Visible, Sub() F.btnDoneEarly.PerformClick())
            F.btnGo.PerformClick()
            R.Wait(1.5)
            Dim Commands = Board.TakeTimed()
            ' The commands are split by channel, since face and edge pulses may interleave in
            ' time.
            Dim Face = Commands.Where(Function(c) c.Text.StartsWith("FF 01")).ToArray()
            Dim Edge = Commands.Where(Function(c) c.Text.StartsWith("FF 02")).ToArray()
            Assert.Equal({"FF 01 01", "FF 01 00", "FF 02 01", "FF 02 00", "FF 02 01", "FF 02 00"}, Face.Concat(Edge).Select(Function(c) c.Text))
            ' Each on/off pair should last about a second.
            For Each Pulse In {(Face(0), Face(1)), (Edge(0), Edge(1)), (Edge(2), Edge(3))}
                Assert.InRange((Pulse.Item2.At - Pulse.Item1.At).TotalSeconds, 0.9, 1.5)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Options_ToggleAndSetTheSlowFireLength()
        Using R As New Range()
            Dim F As Form1 = R.Form
            ' Each option starts unchecked, so one click checks it.
            For Each Toggle In {F.mnuHornOn, F.mnu50yardTurn, F.mnuExtendOneHalf, F.mnuExtendOne, F.mnuFastPrep}
                Toggle.PerformClick()
                Assert.Equal((Toggle.Text, True), (Toggle.Text, Toggle.Checked))
            Next
            F.mnu5Minx2.PerformClick()
            ' 5Minx2 splits each slow fire ball in two, relabels the rows and unchecks 10 minute
            ' slow fire.
            Assert.Equal(("Slow Fire 1:2", "Slow Fire 3:4", True, True, False), (F.lblSlow1.Text, F.lblSlowFire2.Text, F.pbSF1b.Visible, F.pbSF2b.Visible, F.mnu10MinSlowFire.Checked))
            F.mnu5MinSlowFire.PerformClick()
            F.btnSkipPrep.PerformClick()
            ' 5 minute slow fire undoes the split and unchecks 5Minx2. After skipping prep the
            ' clock shows 5:00.
            Assert.Equal(("Slow Fire 1", False, False, "5:00"), (F.lblSlow1.Text, F.pbSF1b.Visible, F.mnu5Minx2.Checked, F.lblRemainingTime.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SetupPreset_AsksForThePortThenSetsTheRange()
        Using R As New Range()
            Dim F As Form1 = R.Form
            F.tsmERCRim.PerformClick()
            ' The dialog appears shortly after the click, so it is looked for after a short wait.
            R.Wait(0.3)
            Assert.Single(Application.OpenForms.OfType(Of GetComPort)())
            ' The ERC rim preset sets NRZ mode, the 50 yard turn, 10 minute slow fire and the 900
            ' course.
            Assert.Equal((True, True, True, True), (F.tsmNRZ.Checked, F.mnu50yardTurn.Checked, F.mnu10MinSlowFire.Checked, F.mnu900.Checked))
        End Using
    End Sub

    <Fact>
    Public Sub ComPort_ListsThePortsAndTakesTheChosenOne()
        Using R As New Range(), Board As New RelayBoard("/dev/ttyUSB15")
            Dim F As Form1 = R.Form
            F.mnuCOMPort.PerformClick()
            R.Wait(0.3)
            Dim Dialog As GetComPort = Application.OpenForms.OfType(Of GetComPort)().Single()
            ' The list holds the port the relay board was started on.
            Assert.Contains(Board.Port, Dialog.lbComPorts.Items.Cast(Of String)())
            Dialog.btnCancel.PerformClick()
            ' Cancel closes and disposes the dialog and leaves the port unset.
            Assert.Equal(("COM PORT", True), (F.mnuCOMPort.Text, Dialog.IsDisposed))
            R.ChoosePort(Board.Port)
            ' Once a port is chosen, the menu shows it and the Face and Edge buttons appear.
            Assert.Equal(("Using Com Port <" & Board.Port & ">", True, True), (F.mnuCOMPort.Text, F.btnFace.Visible, F.btnEdge.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub Reset_PutsTheCourseBackToItsStart()
        Using R As New Range()
            Dim F As Form1 = R.Form
            Range.Click(F.pbRFS2)
            F.btnGoTo.PerformClick()
            F.btnMasterReset.PerformClick()
            ' The master reset turns every course ball yellow again and leaves the alibi ball
            ' grey.
            Assert.Equal({"yellow", "yellow", "yellow", "grey"}, {F.pbSF1, F.pbTFS3, F.pbRFS2, F.pbTFT1A}.Select(AddressOf Range.Colour))
            Assert.Equal(("3:00", False, True, True), (F.lblRemainingTime.Text, F.btnGo.Enabled, F.btnPrep.Visible, F.btnSkipPrep.Visible))
            F.btnSkipPrep.PerformClick()
            Assert.Equal(("green", "10:00"), (Range.Colour(F.pbSF1), F.lblRemainingTime.Text))
        End Using
    End Sub

    <Fact>
    Public Sub About_ShowsTheVersion()
        Using R As New Range()
            R.Form.mnuAbout.PerformClick()
            ' The about text is shown in a message box, which Range records and answers.
            Assert.StartsWith("Bullseye Controller V2.10", R.Asked.Single())
        End Using
    End Sub

    <Fact>
    Public Sub Closing_FacesTheTargets()
        Using R As New Range(), Board As New RelayBoard("/dev/ttyUSB16")
            R.ChoosePort(Board.Port)
            R.Form.Close()
            R.Wait(0.5)
            ' Closing the form sends exactly one command.
            Assert.Equal({"FF 01 00"}, Board.Take())
        End Using
    End Sub

End Class
