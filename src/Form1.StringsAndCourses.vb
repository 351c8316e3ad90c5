' Runs a pistol match as a range officer would, string by string, and keeps the course selection
' and alibi bookkeeping that the strings read. DoIt plays one string from start to finish:
' announcements, load, a line-ready check, the ready calls, the fire period and cease fire. Alibi
' runs after a string and records each accepted alibi in a checkbox, and Alibi reads those boxes
' back on a later string to choose its opening announcement. The menu handlers make the course
' menus act as one exclusive choice and call Initialze afterwards, and the picture-box handlers
' only change the caption of btnGoTo. DoIt uses btnPause.Text as its paused flag, reads
' blnDoneEarly, and resets both before it returns.
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one whole string on the UI thread. Every Play waits until the sound ends, and the form
    ''' only responds inside the waits. The state picks the announcements: slow fire is SLOW1 to
    ''' SLOW3B, timed and rapid fire are above.
    ''' </summary>
    Private Sub DoIt(ByVal CurrentState As Integer)
        tsStatus.Text = "This will be your next string"
        ' The pause, edge and face buttons are hidden or disabled while the string runs and come
        ' back only at the end of DoIt. An unmatched state below leaves them hidden or disabled.
        btnPause.Visible = False
        btnPause.Text = "Pause"
        btnEdge.Enabled = False
        btnFace.Enabled = False
        btnEdge.Visible = False
        btnFace.Visible = False
        ' The short Pause before a Play is where the form gets a turn, so the new status text is
        ' painted before the blocking sound starts; the same pattern repeats before every status
        ' change below.
        Call Pause(0.1, "")

        ' Slow-fire states are matched by equality first. The menu checks inside each branch pick
        ' the recording for the chosen course: 5-minute pairs, 10-minute match or the default
        ' modified slow fire.
        If CurrentState = SLOW1 Then
            If mnu5Minx2.Checked Then
                My.Computer.Audio.Play(My.Resources.raw_SlowFire5x5, AudioPlayMode.WaitToComplete)
            ElseIf mnu10MinSlowFire.Checked Then
                My.Computer.Audio.Play(My.Resources.raw_SlowFireMatch, AudioPlayMode.WaitToComplete)
            Else
                My.Computer.Audio.Play(My.Resources.raw_modifiedslow, AudioPlayMode.WaitToComplete)
            End If

            Call Pause(0.9, "")
            tsStatus.Text = "Load..."
            Call Pause(0.1, "")
            My.Computer.Audio.Play(My.Resources.raw_FirstSlowLoad, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState = SLOW1B Then
            My.Computer.Audio.Play(My.Resources.raw_Slow2nd5x5, AudioPlayMode.WaitToComplete)
            Call Pause(0.9, "")
            tsStatus.Text = "Load..."
            Call Pause(0.1, "")
            My.Computer.Audio.Play(My.Resources.raw_SecondSlowLoad, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState = SLOW2 Then
            If mnu5Minx2.Checked Then
                My.Computer.Audio.Play(My.Resources.raw_Slow3rd5x5, AudioPlayMode.WaitToComplete)
                Call Pause(0.9, "")
                tsStatus.Text = "Load..."
                Call Pause(0.1, "")
                My.Computer.Audio.Play(My.Resources.raw_Slow3rd5x5Load, AudioPlayMode.WaitToComplete)
            ElseIf mnuP100.Checked Then
                My.Computer.Audio.Play(My.Resources.raw_P100SlowFireOne, AudioPlayMode.WaitToComplete)
            Else
                My.Computer.Audio.Play(My.Resources.raw_SecondSlowLoad, AudioPlayMode.WaitToComplete)
            End If
        ElseIf CurrentState = SLOW2B Then
            My.Computer.Audio.Play(My.Resources.raw_Slow4th5x5, AudioPlayMode.WaitToComplete)
            Call Pause(0.9, "")
            tsStatus.Text = "Load..."
            Call Pause(0.1, "")
            My.Computer.Audio.Play(My.Resources.raw_Slow4th5x5Load, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState = SLOW3 Then
            If mnu5Minx2.Checked Then
                My.Computer.Audio.Play(My.Resources.raw_NMCSlow5x5, AudioPlayMode.WaitToComplete)
                Call Pause(0.9, "")
                tsStatus.Text = "Load..."
                Call Pause(0.1, "")
                My.Computer.Audio.Play(My.Resources.raw_FirstSlowLoad, AudioPlayMode.WaitToComplete)
            ElseIf mnuP100.Checked Then
                ' P100 on SLOW3 sets the "Load..." text after the sound, unlike the other slow
                ' branches, and skips the 0.9 s pause.
                My.Computer.Audio.Play(My.Resources.raw_SecondSlowLoad, AudioPlayMode.WaitToComplete)
                tsStatus.Text = "Load..."
                Call Pause(0.1, "")
            ElseIf mnu10MinSlowFire.Checked Then
                My.Computer.Audio.Play(My.Resources.raw_NMCSlowFire, AudioPlayMode.WaitToComplete)
                Call Pause(1, "")
                My.Computer.Audio.Play(My.Resources.raw_10in10minutes, AudioPlayMode.WaitToComplete)
                Call Pause(0.9, "")
                tsStatus.Text = "Load..."
                Call Pause(0.1, "")
                My.Computer.Audio.Play(My.Resources.raw_Load, AudioPlayMode.WaitToComplete)
            Else
                My.Computer.Audio.Play(My.Resources.raw_NMCModifiedSlowFire, AudioPlayMode.WaitToComplete)
                Call Pause(1, "")
                My.Computer.Audio.Play(My.Resources.raw_10in5minutes, AudioPlayMode.WaitToComplete)
                Call Pause(0.9, "")
                tsStatus.Text = "Load..."
                Call Pause(0.1, "")
                My.Computer.Audio.Play(My.Resources.raw_Load, AudioPlayMode.WaitToComplete)
            End If

        ElseIf CurrentState = SLOW3B Then
            My.Computer.Audio.Play(My.Resources.raw_Slow2nd5x5, AudioPlayMode.WaitToComplete)
            Call Pause(0.9, "")
            tsStatus.Text = "Load..."
            Call Pause(0.1, "")
            My.Computer.Audio.Play(My.Resources.raw_SecondSlowLoad, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState = NMTF1 Then
            My.Computer.Audio.Play(My.Resources.raw_NMCTimedFire, AudioPlayMode.WaitToComplete)
            Call Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_TwoStringsTimedFire, AudioPlayMode.WaitToComplete)
            Call Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_FirstStringTimedFire, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState = NMTF2 Then
            My.Computer.Audio.Play(My.Resources.raw_SecondStringTimedFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = NMRF1 Then
            My.Computer.Audio.Play(My.Resources.raw_NMCRapidFire, AudioPlayMode.WaitToComplete)
            Call Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_FirstStringRapidFire, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState = NMRF2 Then
            My.Computer.Audio.Play(My.Resources.raw_SecondStringRapidFire, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState = TF1 Then
            My.Computer.Audio.Play(My.Resources.raw_TimedFireMatch, AudioPlayMode.WaitToComplete)
            Call Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_FirstStringTimedFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = TF2 Then
            My.Computer.Audio.Play(My.Resources.raw_SecondStringTimedFire, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState = TF3 Then
            My.Computer.Audio.Play(My.Resources.raw_SecondTimedFireTarget, AudioPlayMode.WaitToComplete)
            Call Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_ThirdStringTimedFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = TF4 Then
            My.Computer.Audio.Play(My.Resources.raw_FourthStringTimedFire, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState <= TF2A Then
            My.Computer.Audio.Play(My.Resources.raw_CommandsForAlibi, AudioPlayMode.WaitToComplete)
            Call Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_TimedFireAlibi, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = RF1 Then
            My.Computer.Audio.Play(My.Resources.raw_RapidFireMatch, AudioPlayMode.WaitToComplete)
            Call Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_FirstStringRapidFire, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState = RF2 Then
            My.Computer.Audio.Play(My.Resources.raw_SecondStringRapidFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = RF3 Then
            My.Computer.Audio.Play(My.Resources.raw_SecondTargetRapidFire, AudioPlayMode.WaitToComplete)
            Call Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_ThirdStringRapidFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = RF4 Then
            My.Computer.Audio.Play(My.Resources.raw_FourthStringRapidFire, AudioPlayMode.WaitToComplete)

        ElseIf CurrentState <= RF2A Then
            My.Computer.Audio.Play(My.Resources.raw_CommandsForAlibi, AudioPlayMode.WaitToComplete)
            Call Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_RapidAlibi, AudioPlayMode.WaitToComplete)
        Else
            ' A state above RF2A that matched nothing leaves here after the opening UI changes,
            ' with no announcement and no fire period.
            Exit Sub
        End If

        ' States above SLOW3B are timed and rapid strings. Slow fire has already given its own load
        ' command above.
        If CurrentState > SLOW3B Then
            tsStatus.Text = "With 5 rounds load"
            Call Pause(0.1, "")
            My.Computer.Audio.Play(My.Resources.raw_5roundsLoad, AudioPlayMode.WaitToComplete)
        End If

        ' Pause becomes usable from here until the line is declared ready, so the operator can
        ' stop the string during the load and line-ready phase.
        btnPause.Visible = True

        ' Turning targets are used for every timed or rapid string, and for slow fire only when
        ' the 50-yard turn menu is checked; Edge turns them away before the ready sequence.
        If CurrentState > SLOW3B Or mnu50yardTurn.Checked = True Then
            Call Edge(Nothing)
        End If

        ' About five seconds for loading before the line-ready question.
        Call Pause(4.9, "")

        ' Repeats until the operator answers Yes while not paused. Each No or pause plays the
        ' not-ready and resuming commands, then asks again after a 3 s wait.
        Do
            tsStatus.Text = "Is the line ready"
            Call Pause(0.1, "")
            My.Computer.Audio.Play(My.Resources.raw_IsLineReady, AudioPlayMode.WaitToComplete)

            Call Pause(0.1, "")
            ' Or evaluates both sides, so the question box always appears, even when Pause was
            ' pressed earlier and the text already reads "Resume".
            If MsgBox("Is the line ready?", MsgBoxStyle.YesNo) = vbNo Or btnPause.Text = "Resume" Then

                ' freeze here until I am ready to go
                btnPause.Text = "Resume"

                My.Computer.Audio.Play(My.Resources.raw_LineNotReady, AudioPlayMode.WaitToComplete)
                ' Busy wait that keeps the form alive through DoEvents. Only a handler run during
                ' DoEvents that changes btnPause.Text away from "Resume" ends it.
                While btnPause.Text = "Resume"

                    Application.DoEvents()
                End While
                My.Computer.Audio.Play(My.Resources.raw_ResumingCommands, AudioPlayMode.WaitToComplete)
                Call Pause(1, "")
                My.Computer.Audio.Play(My.Resources.raw_LoadCommandGiven, AudioPlayMode.WaitToComplete)
                Call Pause(3, "")
            Else
                Exit Do
            End If

        Loop

        ' we are now ready
        tsStatus.Text = "The line is ready"
        ' Once the line is ready the string can no longer be paused.
        btnPause.Visible = False
        Call Pause(0.1, "")
        My.Computer.Audio.Play(My.Resources.raw_LineIsReady, AudioPlayMode.WaitToComplete)
        Call Pause(2.9, "")

        ' Each ready call takes about 0.1 s, plus the sound, plus 2.9 s, so the three calls give
        ' the shooters roughly three seconds apiece.
        tsStatus.Text = "Ready on the right"
        Call Pause(0.1, "")
        My.Computer.Audio.Play(My.Resources.raw_ReadyOnRight, AudioPlayMode.WaitToComplete)
        Call Pause(2.9, "")

        tsStatus.Text = "Ready on the left"
        Call Pause(0.1, "")
        My.Computer.Audio.Play(My.Resources.raw_ReadyOnLeft, AudioPlayMode.WaitToComplete)
        Call Pause(2.9, "")

        tsStatus.Text = "Ready on the firing line"
        Call Pause(0.1, "")
        My.Computer.Audio.Play(My.Resources.raw_ReadyOnFiringLine, AudioPlayMode.WaitToComplete)
        Call Pause(2.9, "")
        tsStatus.Text = "Fire!"
        Call Pause(0.1, "")
        ' Same condition as the Edge call above: turning targets face the shooter to start fire.
        ' With the horn off, that Face call is the only start signal for them.
        If CurrentState > SLOW3B Or mnu50yardTurn.Checked = True Then
            Call Face(My.Resources.B37TargetFace)
        End If
        ' With the horn off, only slow fire on fixed targets (SLOW3B or below, no 50-yard turn)
        ' hears commence fire. Turning-target strings start on the Face call alone.
        If mnuHornOn.Checked = True Then
            My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState <= SLOW3B And mnu50yardTurn.Checked = False Then
            My.Computer.Audio.Play(My.Resources.raw_commencefire, AudioPlayMode.WaitToComplete)
        End If

        ' Look to see if done eary.  If not then go until time runs out
        If CurrentState <= SLOW3B Then
            ' Only slow fire offers Done Early. The flag is cleared here, before the wait, so a
            ' press left over from an earlier string cannot end this one or mute its cease fire.
            btnDoneEarly.Visible = True
            blnDoneEarly = False
            If mnu10MinSlowFire.Checked Then
                ' Durations are in seconds: 600 is ten minutes for the 10-minute slow fire menu,
                ' 300 is five minutes otherwise.
                Pause(600, "Slow Fire: ")
            Else
                Pause(300, "Slow Fire: ")
            End If
            btnDoneEarly.Visible = False
        ElseIf CurrentState <= TF1A Then
            ' AddFaceTime is added to both the 20 s timed and the 10 s rapid windows; with
            ' AddFaceTime at 1, timed fire lasts 21 s.
            Pause(20 + AddFaceTime, "Timed Fire: ")
        Else
            Pause(10 + AddFaceTime, "Rapid Fire: ")
        End If
        tsStatus.Text = "Cease Fire!"
        ' Turns the targets edge-on again to end fire, under the same condition that faced them.
        If CurrentState > SLOW3B Or mnu50yardTurn.Checked = True Then
            Call Edge(Nothing)
        End If

        ' A string ended early skips both the horn and the spoken cease fire, since the shooter
        ' has already finished.
        If mnuHornOn.Checked = True And blnDoneEarly = False Then
            My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState <= SLOW3B And blnDoneEarly = False And mnu50yardTurn.Checked = False Then
            My.Computer.Audio.Play(My.Resources.raw_CeaseFire, AudioPlayMode.WaitToComplete)
        End If
        ' Cleared again so the next string, timed or rapid included, starts with no early finish
        ' recorded.
        blnDoneEarly = False

        Call Pause(1, "")

        ' Ready
        tsStatus.Text = "Ready...."
        ' Restoring the caption matters because the line-ready loop treats "Resume" as paused; a
        ' leftover "Resume" would pause the next string at once.
        btnPause.Text = "Pause"
        btnFace.Enabled = True
        btnEdge.Enabled = True
        btnEdge.Visible = True
        btnFace.Visible = True
    End Sub

    ''' <summary>
    ''' Asks about alibis after a string and records accepted ones. The checkboxes it sets are read
    ''' back the next time it runs, to choose between asking for additional alibis and asking
    ''' whether there are any alibis.
    ''' </summary>
    Private Sub Alibi(ByVal CurrentState As Integer)
        ' True when this is a stage's later string and an alibi for that stage is already
        ' recorded; then the announcement asks for additional alibis. For example, after an
        ' accepted alibi on TF1, cbTimed1Alibi is checked, so on TF2 this condition holds.
        If (CurrentState = NMTF2 And cbNMCTimedAlibi.Checked = True) _
            Or (CurrentState = NMRF2 And cbNMCRapidAlibi.Checked = True) _
            Or (CurrentState = TF2 And cbTimed1Alibi.Checked = True) _
            Or (CurrentState = TF4 And cbTimed2Alibi.Checked = True) _
            Or (CurrentState = RF2 And cbRapid1Alibi.Checked = True) _
            Or (CurrentState = RF4 And cbRapid2Alibi.Checked = True) _
            Or (mnuIntCFPistolMatch.Checked = True And CurrentState >= ICFRF2 And cbDuelloAlibi.Checked = True) _
            Or (mnuIntStdPistolMatch.Checked = True And cbISP_TA.Checked = True And (CurrentState = ISPT2 Or CurrentState = ISPT3 Or CurrentState = ISPT4)) _
            Or (mnuIntStdPistolMatch.Checked = True And cbISP_RA.Checked = True And (CurrentState = ISPR2 Or CurrentState = ISPR3 Or CurrentState = ISPR4)) _
            Or (mnuIntRapidFireMatch.Checked = True And cbIRFM_8sAlibi.Checked = True And CurrentState = IRFM8S2) _
            Or (mnuIntRapidFireMatch.Checked = True And cbIRFM_6sAlibi.Checked = True And CurrentState = IRFM6S2) _
            Or (mnuIntRapidFireMatch.Checked = True And cbIRFM_4sAlibi.Checked = True And CurrentState = IRFM4S2) Then
            My.Computer.Audio.Play(My.Resources.raw_additionalalibis, AudioPlayMode.WaitToComplete)
        Else
            My.Computer.Audio.Play(My.Resources.raw_AreAlibis, AudioPlayMode.WaitToComplete)
        End If
        ' DefaultButton2 makes No the default, so pressing Enter records no alibi.
        If MsgBox("Any Alibis?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = vbYes Then
            My.Computer.Audio.Play(My.Resources.raw_AtLeastOneAlibi, AudioPlayMode.WaitToComplete)
            If MsgBox("Is the alibi accepted?", vbYesNo) = vbYes Then

                ' Alibi approved
                My.Computer.Audio.Play(My.Resources.raw_AlibiAccepted, AudioPlayMode.WaitToComplete)

                ' On a first string the alibi is fired after the next string, so the shooters hear
                ' that the commands carry on for all.
                If CurrentState = NMTF1 Or CurrentState = NMRF1 _
                        Or CurrentState = TF1 Or CurrentState = TF3 _
                        Or CurrentState = RF1 Or CurrentState = RF3 Then

                    Call Pause(1, "")
                    My.Computer.Audio.Play(My.Resources.raw_AlibiAfterNextString, AudioPlayMode.WaitToComplete)
                    Call Pause(1, "")
                    My.Computer.Audio.Play(My.Resources.raw_CommandsForAll, AudioPlayMode.WaitToComplete)
                End If

                ' remember which alibi is approved
                If CurrentState = NMTF1 Or CurrentState = NMTF2 Then
                    cbNMCTimedAlibi.Checked = True
                    pbNMCTA.Image = My.Resources.YellowBall1
                ElseIf CurrentState = NMRF1 Or CurrentState = NMRF2 Then
                    cbNMCRapidAlibi.Checked = True
                    pbNMCRA.Image = My.Resources.YellowBall1
                ElseIf CurrentState = TF1 Or CurrentState = TF2 Then
                    cbTimed1Alibi.Checked = True
                    pbTFT1A.Image = My.Resources.YellowBall1
                ElseIf CurrentState = TF3 Or CurrentState = TF4 Then
                    cbTimed2Alibi.Checked = True
                    pbTFT2A.Image = My.Resources.YellowBall1
                ElseIf CurrentState = RF1 Or CurrentState = RF2 Then
                    cbRapid1Alibi.Checked = True
                    pbRFT1A.Image = My.Resources.YellowBall1
                ElseIf CurrentState = RF3 Or CurrentState = RF4 Then
                    cbRapid2Alibi.Checked = True
                    pbRFT2A.Image = My.Resources.YellowBall1
                ElseIf mnuIntCFPistolMatch.Checked Then
                    cbDuelloAlibi.Checked = True
                ElseIf mnuIntStdPistolMatch.Checked And CurrentState > ISPR1 Then
                    cbISP_RA.Checked = True
                ElseIf mnuIntStdPistolMatch.Checked And CurrentState > ISPT1 Then
                    cbISP_TA.Checked = True
                ElseIf mnuIntStdPistolMatch.Checked And CurrentState > ISPSight Then
                    cbISP_SA.Checked = True
                End If
            Else
                ' Alibi denied
                My.Computer.Audio.Play(My.Resources.raw_AlibiDenied, AudioPlayMode.WaitToComplete)
            End If
        Else
            ' No alibis
            My.Computer.Audio.Play(My.Resources.raw_NoAlibis, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Each course handler checks its own item and clears every other course item, so exactly one
    ''' course is checked. It then calls Initialze last, so Initialze sees the new selection.
    ''' </summary>
    Private Sub mnu900_Click(sender As Object, e As EventArgs) Handles mnu900.Click
        mnu900.Checked = True
        ' Clearing mnuManual raises its CheckedChanged only if it was checked, which sets
        ' blnStopTimer; leaving manual mode through any course item therefore stops the manual
        ' timer.
        mnuNMC.Checked = False
        mnuP100.Checked = False
        mnuIntCFPistolMatch.Checked = False
        mnuIntRapidFireMatch.Checked = False
        mnuIntStdPistolMatch.Checked = False
        mnuZombie.Checked = False
        mnuManual.Checked = False
        ' strNMC supplies the course prefix in the go-to captions; the 900 course uses the same
        ' "NMC" prefix as the NMC course.
        strNMC = "NMC"
        Initialze()
    End Sub

    Private Sub mnuNMC_Click(sender As Object, e As EventArgs) Handles mnuNMC.Click
        mnu900.Checked = False
        mnuNMC.Checked = True
        mnuP100.Checked = False
        mnuIntCFPistolMatch.Checked = False
        mnuIntRapidFireMatch.Checked = False
        mnuIntStdPistolMatch.Checked = False
        mnuZombie.Checked = False
        mnuManual.Checked = False
        strNMC = "NMC"

        Initialze()
    End Sub

    Private Sub mnuP100_Click(sender As Object, e As EventArgs) Handles mnuP100.Click
        mnu900.Checked = False
        mnuNMC.Checked = False
        mnuP100.Checked = True
        mnuIntCFPistolMatch.Checked = False
        mnuIntRapidFireMatch.Checked = False
        mnuIntStdPistolMatch.Checked = False
        mnuZombie.Checked = False
        mnuManual.Checked = False
        ' With P100 chosen, the NMC picture-box captions read "Go To P100 ...".
        strNMC = "P100"
        Initialze()
    End Sub

    Private Sub mnuIntCFPistolMatch_Click(sender As Object, e As EventArgs) Handles mnuIntCFPistolMatch.Click
        mnu900.Checked = False
        mnuNMC.Checked = False
        mnuP100.Checked = False
        mnuIntCFPistolMatch.Checked = True
        mnuIntRapidFireMatch.Checked = False
        mnuIntStdPistolMatch.Checked = False
        mnuZombie.Checked = False
        mnuManual.Checked = False
        ' The centre-fire match always starts on its precision stage.
        rbICFPrecision.Checked = True
        Initialze()
    End Sub

    Private Sub mnuIntRapidFireMatch_Click(sender As Object, e As EventArgs) Handles mnuIntRapidFireMatch.Click
        mnu900.Checked = False
        mnuNMC.Checked = False
        mnuP100.Checked = False
        mnuIntCFPistolMatch.Checked = False
        mnuIntRapidFireMatch.Checked = True
        mnuIntStdPistolMatch.Checked = False
        mnuZombie.Checked = False
        mnuManual.Checked = False
        Initialze()
    End Sub

    Private Sub mnuIntStdPistolMatch_Click(sender As Object, e As EventArgs) Handles mnuIntStdPistolMatch.Click
        mnu900.Checked = False
        mnuNMC.Checked = False
        mnuP100.Checked = False
        mnuIntCFPistolMatch.Checked = False
        mnuIntRapidFireMatch.Checked = False
        mnuIntStdPistolMatch.Checked = True
        mnuZombie.Checked = False
        mnuManual.Checked = False
        Initialze()
    End Sub

    ''' <summary>
    ''' Fires whenever Checked changes, including when another course handler clears the item. Only
    ''' the change to False matters; the change to True made by mnuManual_Click does nothing here.
    ''' </summary>
    Private Sub mnuManual_CheckChanged(sender As Object, e As EventArgs) Handles mnuManual.CheckedChanged
        If mnuManual.Checked = False Then
            'Manual was probably just unchecked, so set Timer function to stop.
            blnStopTimer = True
        End If
    End Sub

    Private Sub mnuZombie_Click(sender As Object, e As EventArgs) Handles mnuZombie.Click
        mnu900.Checked = False
        mnuNMC.Checked = False
        mnuP100.Checked = False
        mnuIntCFPistolMatch.Checked = False
        mnuIntRapidFireMatch.Checked = False
        mnuIntStdPistolMatch.Checked = False
        mnuZombie.Checked = True
        mnuManual.Checked = False
        Initialze()
    End Sub

    Private Sub mnuManual_Click(sender As Object, e As EventArgs) Handles mnuManual.Click
        mnu900.Checked = False
        mnuNMC.Checked = False
        mnuP100.Checked = False
        mnuIntCFPistolMatch.Checked = False
        mnuIntRapidFireMatch.Checked = False
        mnuIntStdPistolMatch.Checked = False
        mnuZombie.Checked = False
        ' Checked is set to True before Initialze, so Initialze sees manual mode selected.
        mnuManual.Checked = True
        Initialze()

        ' These are set after Initialze, so the later assignments decide what the form shows in
        ' manual mode: the match controls are hidden, and the time panel shows with its countdown
        ' at 0:00.
        btnGo.Visible = False
        btnMasterReset.Visible = False
        btnGoTo.Visible = False
        lblRemainingTime.Visible = True
        lblRemainingTime.Text = "0:00"
        pnlTime.Visible = True
        btnPrep.Visible = False
        btnSkipPrep.Visible = False
    End Sub

    ''' <summary>
    ''' Clicking a string's picture only relabels btnGoTo; nothing here starts or changes the
    ''' current string.
    ''' </summary>
    Private Sub pbP100Slow2_Click(sender As Object, e As EventArgs) Handles pbP100Slow2.Click
        btnGoTo.Text = "Go To P100 Slow Fire 2"
    End Sub

    Private Sub pbNMCTA_Click(sender As Object, e As EventArgs) Handles pbNMCTA.Click
        ' The prefix comes from strNMC, so the caption names the NMC or P100 course, whichever set
        ' it last.
        btnGoTo.Text = "Go To " & strNMC & " TF Alibi String"
    End Sub

    Private Sub pbNMCT1_Click(sender As Object, e As EventArgs) Handles pbNMCT1.Click
        btnGoTo.Text = "Go To " & strNMC & " TF String 1"
    End Sub

    Private Sub pbNMCT2_Click(sender As Object, e As EventArgs) Handles pbNMCT2.Click
        btnGoTo.Text = "Go To " & strNMC & " TF String 2"
    End Sub

    Private Sub pbNMCR1_Click(sender As Object, e As EventArgs) Handles pbNMCR1.Click
        btnGoTo.Text = "Go To " & strNMC & " RF String 1"
    End Sub

    Private Sub pbNMCR2_Click(sender As Object, e As EventArgs) Handles pbNMCR2.Click
        btnGoTo.Text = "Go To " & strNMC & " RF String 2"
    End Sub

    Private Sub pbNMCRA_Click(sender As Object, e As EventArgs) Handles pbNMCRA.Click
        btnGoTo.Text = "Go To " & strNMC & " RF Alibi String"
    End Sub

    Private Sub pbTFS1_Click(sender As Object, e As EventArgs) Handles pbTFS1.Click
        btnGoTo.Text = "Go To Timed Fire String 1"
    End Sub

    Private Sub pbTFS2_Click(sender As Object, e As EventArgs) Handles pbTFS2.Click
        btnGoTo.Text = "Go To Timed Fire String 2"
    End Sub

    Private Sub pbTFT1A_Click(sender As Object, e As EventArgs) Handles pbTFT1A.Click
        btnGoTo.Text = "Go To Timed Fire Alibi String 1"
    End Sub

    Private Sub pbTFS3_Click(sender As Object, e As EventArgs) Handles pbTFS3.Click
        btnGoTo.Text = "Go To Timed Fire String 3"
    End Sub

    Private Sub pbTFS4_Click(sender As Object, e As EventArgs) Handles pbTFS4.Click
        btnGoTo.Text = "Go To Timed Fire String 4"
    End Sub

    Private Sub pbTFT2A_Click(sender As Object, e As EventArgs) Handles pbTFT2A.Click
        btnGoTo.Text = "Go To Timed Fire Alibi String 2"
    End Sub

    Private Sub pbRFS1_Click(sender As Object, e As EventArgs) Handles pbRFS1.Click
        btnGoTo.Text = "Go To Rapid Fire String 1"
    End Sub

    Private Sub pbRFS2_Click(sender As Object, e As EventArgs) Handles pbRFS2.Click
        btnGoTo.Text = "Go To Rapid Fire String 2"
    End Sub

    Private Sub pbRFT1A_Click(sender As Object, e As EventArgs) Handles pbRFT1A.Click
        btnGoTo.Text = "Go To Rapid Fire Alibi String 1"
    End Sub

    Private Sub pbRFS3_Click(sender As Object, e As EventArgs) Handles pbRFS3.Click
        btnGoTo.Text = "Go To Rapid Fire String 3"
    End Sub

    Private Sub pbRFS4_Click(sender As Object, e As EventArgs) Handles pbRFS4.Click
        btnGoTo.Text = "Go To Rapid Fire String 4"
    End Sub

    Private Sub pbRFT2A_Click(sender As Object, e As EventArgs) Handles pbRFT2A.Click
        btnGoTo.Text = "Go To Rapid Fire Alibi String 2"
    End Sub

    Private Sub pbSF2_Click(sender As Object, e As EventArgs) Handles pbSF2.Click
        btnGoTo.Text = "Go To Slow Fire 2"
    End Sub

    Private Sub pbSF1b_Click(sender As Object, e As EventArgs) Handles pbSF1b.Click
        btnGoTo.Text = "Go To Slow Fire 1 part 2"
    End Sub

End Class
