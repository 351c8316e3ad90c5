' Advances a timed course of strings by one step each time btnGo is clicked. The step is chosen by
' the form field MyState together with whichever course menu item is checked: mnuIntCFPistolMatch,
' mnuIntStdPistolMatch, mnuIntRapidFireMatch or mnuZombie. If none is, the default chain runs,
' which also reads mnu5MinSlowFire, mnu5Minx2, mnuP100 and mnu900. Each branch calls the course
' routine with the current state, greys the indicator of the string just fired and turns the next
' one green. It then sets lblRemainingTime for that next string and stores the next state in
' MyState. Alibi checkboxes are read when a group ends, so they decide whether an extra state is
' inserted, and all chains but the mnuZombie one end by setting DONE and showing pbDone.
Option Explicit On
Option Infer Off

Imports System
Imports System.IO.Ports
Imports System.Drawing.Drawing2D
Imports System.Media
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits Form

        ''' <summary>
        ''' Disables reset, go-to, go, the course menus, mnuManual and both ICF radio buttons while
        ''' the step's calls run. They are re-enabled at the end after MyState has already moved on,
        ''' except btnGo, whose final state depends on the new MyState.
        ''' </summary>
        Private Sub btnGo_Click(sender As Object, e As EventArgs) Handles btnGo.Click
        btnMasterReset.Enabled = False
        btnGoTo.Enabled = False
        btnGo.Enabled = False
        mnu900.Enabled = False
        mnuNMC.Enabled = False
        mnuIntCFPistolMatch.Enabled = False
        mnuIntStdPistolMatch.Enabled = False
        mnuIntRapidFireMatch.Enabled = False

        mnuManual.Enabled = False
        rbICFPrecision.Enabled = False
        rbICFRapidFire.Enabled = False
        ' Precision stage: each press from ICFPCSight to ICFPC6 calls DoInternational with the
        ' state. It moves the green indicator one box along pbIPCSighters, pbIPCS1 to pbIPCS6 and
        ' shows 5:00 for the next series.
        If mnuIntCFPistolMatch.Checked Then
            If MyState = ICFPCSight Then
                DoInternational(ICFPCSight)
                pbIPCSighters.Image = My.Resources.GreyBall1
                pbIPCS1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "5:00"
                MyState = ICFPC1
            ElseIf MyState = ICFPC1 Then
                DoInternational(ICFPC1)
                pbIPCS1.Image = My.Resources.GreyBall1
                pbIPCS2.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "5:00"
                MyState = ICFPC2
            ElseIf MyState = ICFPC2 Then
                DoInternational(ICFPC2)
                pbIPCS2.Image = My.Resources.GreyBall1
                pbIPCS3.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "5:00"
                MyState = ICFPC3
            ElseIf MyState = ICFPC3 Then
                DoInternational(ICFPC3)
                pbIPCS3.Image = My.Resources.GreyBall1
                pbIPCS4.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "5:00"
                MyState = ICFPC4
            ElseIf MyState = ICFPC4 Then
                DoInternational(ICFPC4)
                pbIPCS4.Image = My.Resources.GreyBall1
                pbIPCS5.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "5:00"
                MyState = ICFPC5
            ElseIf MyState = ICFPC5 Then
                DoInternational(ICFPC5)
                pbIPCS5.Image = My.Resources.GreyBall1
                pbIPCS6.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "5:00"
                MyState = ICFPC6
            ElseIf MyState = ICFPC6 Then
                ' ICFPC6 ends the precision stage and sets up the rapid-fire stage, which reuses
                ' the same seven indicator boxes. All seven are reset to yellow and pbB37 is
                ' shown, and btnPrep and btnSkipPrep are made visible. btnGo is disabled here, and
                ' the closing code keeps it disabled because the new state is ICFRFSight.
                DoInternational(ICFPC6)
                pbIPCS6.Image = My.Resources.GreyBall1
                rbICFRapidFire.Checked = True
                MyState = ICFRFSight
                pbB37.Visible = True
                pbIPCSighters.Image = My.Resources.YellowBall1
                pbIPCS1.Image = My.Resources.YellowBall1
                pbIPCS2.Image = My.Resources.YellowBall1
                pbIPCS3.Image = My.Resources.YellowBall1
                pbIPCS4.Image = My.Resources.YellowBall1
                pbIPCS5.Image = My.Resources.YellowBall1
                pbIPCS6.Image = My.Resources.YellowBall1
                btnGo.Enabled = False
                btnPrep.Visible = True
                btnSkipPrep.Visible = True
                lblRemainingTime.Text = "3:00"
            ElseIf MyState = ICFRFSight Then
                ' Rapid-fire stage: strings go through DoDuello rather than DoInternational, and
                ' lblRemainingTime is cleared instead of showing a series time.
                DoDuello(ICFRFSight)
                pbIPCSighters.Image = My.Resources.GreyBall1
                pbIPCS1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = ""
                MyState = ICFRF1
            ElseIf MyState = ICFRF1 Then
                ' From ICFRF1 to ICFRF6, each series calls Pause(2, "") and then Alibi with its
                ' state before the indicator moves on. The sighter ICFRFSight and the alibi series
                ' ICFRPA call neither.
                DoDuello(ICFRF1)
                Pause(2, "")
                Alibi(ICFRF1)
                pbIPCS1.Image = My.Resources.GreyBall1
                pbIPCS2.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = ""
                MyState = ICFRF2
            ElseIf MyState = ICFRF2 Then
                DoDuello(ICFRF2)
                Pause(2, "")
                Alibi(ICFRF2)
                pbIPCS2.Image = My.Resources.GreyBall1
                pbIPCS3.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = ""
                MyState = ICFRF3
            ElseIf MyState = ICFRF3 Then
                DoDuello(ICFRF3)
                Pause(2, "")
                Alibi(ICFRF3)
                pbIPCS3.Image = My.Resources.GreyBall1
                pbIPCS4.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = ""
                MyState = ICFRF4
            ElseIf MyState = ICFRF4 Then
                DoDuello(ICFRF4)
                Pause(2, "")
                Alibi(ICFRF4)
                pbIPCS4.Image = My.Resources.GreyBall1
                pbIPCS5.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = ""
                MyState = ICFRF5
            ElseIf MyState = ICFRF5 Then
                DoDuello(ICFRF5)
                Pause(2, "")
                Alibi(ICFRF5)
                pbIPCS5.Image = My.Resources.GreyBall1
                pbIPCS6.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = ""
                MyState = ICFRF6
            ElseIf MyState = ICFRF6 Then
                DoDuello(ICFRF6)
                Pause(2, "")
                Alibi(ICFRF6)
                pbIPCS6.Image = My.Resources.GreyBall1
                ' cbDuelloAlibi is read only when ICFRF6 finishes, so its state at that press
                ' decides whether the ICFRPA series is added before DONE.
                If cbDuelloAlibi.Checked Then
                    MyState = ICFRPA
                    pbDuelloAlibi.Image = My.Resources.GreenBall1
                Else
                    ' DONE is the finished value for every course. The trailing Else branches send
                    ' any state this course does not handle there too.
                    MyState = DONE
                    lblRemainingTime.Text = ""
                    pbDone.Visible = True
                End If
            ElseIf MyState = ICFRPA Then
                ' ICFRPA runs its string through DoDuello with no Pause or Alibi call and then
                ' finishes the course, clearing the label as the no-alibi path does.
                DoDuello(ICFRPA)
                pbDuelloAlibi.Image = My.Resources.GreyBall1
                lblRemainingTime.Text = ""
                MyState = DONE
                pbDone.Visible = True
            Else
                ' Unlike the DONE paths above, which clear the label, this fallback shows 3:00 and
                ' calls no course routine.
                lblRemainingTime.Text = "3:00"
                MyState = DONE
                pbDone.Visible = True
            End If
        ElseIf mnuIntStdPistolMatch.Checked Then
            ' Each press runs one state through DoISP. The order is the sighter, then S1 to S4 at
            ' 2:30, T1 to T4 at 0:20 and R1 to R4 at 0:10, with an optional alibi state SA, TA or
            ' RA after each group of four. Alibi is called after every numbered series, but not
            ' after the sighter or the alibi states.
            If MyState = ISPSight Then
                DoISP(ISPSight)
                pbISP_Sighter.Image = My.Resources.GreyBall1
                pbISP_S1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "2:30"
                MyState = ISPS1
            ElseIf MyState = ISPS1 Then
                DoISP(ISPS1)
                Alibi(ISPS1)
                pbISP_S1.Image = My.Resources.GreyBall1
                pbISP_S2.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "2:30"
                MyState = ISPS2
            ElseIf MyState = ISPS2 Then
                DoISP(ISPS2)
                Alibi(ISPS2)
                pbISP_S2.Image = My.Resources.GreyBall1
                pbISP_S3.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "2:30"
                MyState = ISPS3
            ElseIf MyState = ISPS3 Then
                DoISP(ISPS3)
                Alibi(ISPS3)
                pbISP_S3.Image = My.Resources.GreyBall1
                pbISP_S4.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "2:30"
                MyState = ISPS4
            ElseIf MyState = ISPS4 Then
                DoISP(ISPS4)
                Alibi(ISPS4)
                pbISP_S4.Image = My.Resources.GreyBall1
                ' The group alibi is decided when S4 finishes. With cbISP_SA checked the next
                ' state is ISPSA; otherwise timed fire starts directly at ISPT1 with 0:20 shown.
                ' TA and RA are chosen the same way after T4 and R4.
                If cbISP_SA.Checked Then
                    pbISP_SA.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "2:30"
                    MyState = ISPSA
                Else
                    pbISP_T1.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "0:20"
                    MyState = ISPT1
                End If
            ElseIf MyState = ISPSA Then
                ' ISPSA fires the alibi series and then rejoins the main order at ISPT1, exactly
                ' as the no-alibi path from ISPS4 does.
                DoISP(ISPSA)
                pbISP_SA.Image = My.Resources.GreyBall1
                pbISP_T1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:20"
                MyState = ISPT1
            ElseIf MyState = ISPT1 Then
                DoISP(ISPT1)
                Alibi(ISPT1)
                pbISP_T1.Image = My.Resources.GreyBall1
                pbISP_T2.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:20"
                MyState = ISPT2
            ElseIf MyState = ISPT2 Then
                DoISP(ISPT2)
                Alibi(ISPT2)
                pbISP_T2.Image = My.Resources.GreyBall1
                pbISP_T3.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:20"
                MyState = ISPT3
            ElseIf MyState = ISPT3 Then
                DoISP(ISPT3)
                Alibi(ISPT3)
                pbISP_T3.Image = My.Resources.GreyBall1
                pbISP_T4.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:20"
                MyState = ISPT4
            ElseIf MyState = ISPT4 Then
                DoISP(ISPT4)
                Alibi(ISPT4)
                pbISP_T4.Image = My.Resources.GreyBall1
                If cbISP_TA.Checked Then
                    pbISP_TA.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "0:20"
                    MyState = ISPTA
                Else
                    pbISP_R1.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "0:10"
                    MyState = ISPR1
                End If
            ElseIf MyState = ISPTA Then
                DoISP(ISPTA)
                pbISP_TA.Image = My.Resources.GreyBall1
                pbISP_R1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:10"
                MyState = ISPR1
            ElseIf MyState = ISPR1 Then
                DoISP(ISPR1)
                Alibi(ISPR1)
                pbISP_R1.Image = My.Resources.GreyBall1
                pbISP_R2.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:10"
                MyState = ISPR2
            ElseIf MyState = ISPR2 Then
                DoISP(ISPR2)
                Alibi(ISPR2)
                pbISP_R2.Image = My.Resources.GreyBall1
                pbISP_R3.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:10"
                MyState = ISPR3
            ElseIf MyState = ISPR3 Then
                DoISP(ISPR3)
                Alibi(ISPR3)
                pbISP_R3.Image = My.Resources.GreyBall1
                pbISP_R4.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:10"
                MyState = ISPR4
            ElseIf MyState = ISPR4 Then
                DoISP(ISPR4)
                Alibi(ISPR4)
                pbISP_R4.Image = My.Resources.GreyBall1
                ' Last ISP decision: without cbISP_RA the match finishes here showing 0:00; with
                ' it, ISPRA runs first and then finishes the same way.
                If cbISP_RA.Checked Then
                    pbISP_RA.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "0:10"
                    MyState = ISPRA
                Else
                    lblRemainingTime.Text = "0:00"
                    MyState = DONE
                    pbDone.Visible = True
                End If
            ElseIf MyState = ISPRA Then
                DoISP(ISPRA)
                pbISP_RA.Image = My.Resources.GreyBall1
                lblRemainingTime.Text = "0:00"
                MyState = DONE
                pbDone.Visible = True
            Else
                ' A state this chain does not list goes to DONE with 0:00 shown and no DoISP call.
                lblRemainingTime.Text = "0:00"
                MyState = DONE
                pbDone.Visible = True
            End If
        ElseIf mnuIntRapidFireMatch.Checked Then
            ' Three pairs, IRFM8S, IRFM6S and IRFM4S, each followed by an optional alibi state
            ' chosen from cbIRFM_8sAlibi, cbIRFM_6sAlibi or cbIRFM_4sAlibi. Only the paired states
            ' call Alibi; the sighter and the alibi states call DoIRFM alone.
            If MyState = IRFMSight Then
                DoIRFM(IRFMSight)
                pbIRFM_8SS.Image = My.Resources.GreyBall1
                pbIRFM_8S1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0.08"
                MyState = IRFM8S1
            ElseIf MyState = IRFM8S1 Then
                DoIRFM(IRFM8S1)
                Alibi(IRFM8S1)
                pbIRFM_8S1.Image = My.Resources.GreyBall1
                pbIRFM_8S2.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0.08"
                MyState = IRFM8S2
            ElseIf MyState = IRFM8S2 Then
                DoIRFM(IRFM8S2)
                Alibi(IRFM8S2)
                pbIRFM_8S2.Image = My.Resources.GreyBall1
                ' Whether or not the 8S alibi runs, the next pair starts at IRFM6S1 with the label
                ' 0.06. The alibi path only inserts IRFM8SA and moves the green indicator through
                ' pbIRFM_8SA first.
                If cbIRFM_8sAlibi.Checked Then
                    pbIRFM_8SA.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "0.08"
                    MyState = IRFM8SA
                Else
                    pbIRFM_6S1.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "0.06"
                    MyState = IRFM6S1
                End If
            ElseIf MyState = IRFM8SA Then
                DoIRFM(IRFM8SA)
                pbIRFM_8SA.Image = My.Resources.GreyBall1
                pbIRFM_6S1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0.06"
                MyState = IRFM6S1
            ElseIf MyState = IRFM6S1 Then
                DoIRFM(IRFM6S1)
                Alibi(IRFM6S1)
                pbIRFM_6S1.Image = My.Resources.GreyBall1
                pbIRFM_6S2.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0.06"
                MyState = IRFM6S2
            ElseIf MyState = IRFM6S2 Then
                DoIRFM(IRFM6S2)
                Alibi(IRFM6S2)
                pbIRFM_6S2.Image = My.Resources.GreyBall1
                If cbIRFM_6sAlibi.Checked Then
                    pbIRFM_6SA.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "0.06"
                    MyState = IRFM6SA
                Else
                    pbIRFM_4S1.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "0.04"
                    MyState = IRFM4S1
                End If
            ElseIf MyState = IRFM6SA Then
                DoIRFM(IRFM6SA)
                pbIRFM_6SA.Image = My.Resources.GreyBall1
                pbIRFM_4S1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0.04"
                MyState = IRFM4S1
            ElseIf MyState = IRFM4S1 Then
                DoIRFM(IRFM4S1)
                Alibi(IRFM4S1)
                pbIRFM_4S1.Image = My.Resources.GreyBall1
                pbIRFM_4S2.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0.04"
                MyState = IRFM4S2
            ElseIf MyState = IRFM4S2 Then
                DoIRFM(IRFM4S2)
                Alibi(IRFM4S2)
                pbIRFM_4S2.Image = My.Resources.GreyBall1
                If cbIRFM_4sAlibi.Checked Then
                    pbIRFM_4SA.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "0.04"
                    MyState = IRFM4SA
                Else
                    lblRemainingTime.Text = "0:00"
                    MyState = DONE
                    pbDone.Visible = True
                End If
            ElseIf MyState = IRFM4SA Then
                ' IRFM4SA is the last branch of this chain and there is no closing Else. A press
                ' with any state not listed here changes neither MyState nor the label, and only
                ' the enabling code at the end runs.
                DoIRFM(IRFM4SA)
                pbIRFM_4SA.Image = My.Resources.GreyBall1
                lblRemainingTime.Text = "0:00"
                MyState = DONE
                pbDone.Visible = True
            End If
        ElseIf mnuZombie.Checked Then
            ' Zombie chain: the two states alternate without end, ZOMBIEONE to ZOMBIETWO and back,
            ' swapping green between pbIPCS1 and pbIPCS2, and nothing here reaches DONE. Each step
            ' calls DoDuello and Pause(1, "") and then enables and shows btnEdge and btnFace. As
            ' in the rapid-fire match chain, any other state leaves MyState unchanged.
            If MyState = ZOMBIEONE Then
                DoDuello(ZOMBIEONE)
                Pause(1, "")
                pbIPCS1.Image = My.Resources.GreyBall1
                pbIPCS2.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = ""
                MyState = ZOMBIETWO
                btnEdge.Enabled = True
                btnFace.Enabled = True
                btnEdge.Visible = True
                btnFace.Visible = True
            ElseIf MyState = ZOMBIETWO Then
                DoDuello(ZOMBIETWO)
                Pause(1, "")
                pbIPCS2.Image = My.Resources.GreyBall1
                pbIPCS1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = ""
                MyState = ZOMBIEONE
                btnEdge.Enabled = True
                btnFace.Enabled = True
                btnEdge.Visible = True
                btnFace.Visible = True
            End If
        Else
        ' Default course. Here the label is set before DoIt(SLOW1), so the first slow-fire time shows
        ' while that string runs. It reads 5:00 when mnu5MinSlowFire or mnu5Minx2 is checked,
        ' otherwise 10:00.
        If MyState = SLOW1 Then
            If mnu5MinSlowFire.Checked = True Or mnu5Minx2.Checked Then
                lblRemainingTime.Text = "5:00"
            Else
                lblRemainingTime.Text = "10:00"
            End If
            DoIt(SLOW1)
            Pause(1, "")
            ' AudioPlayMode.WaitToComplete makes Play return only after raw_MakeSafe has finished
            ' playing. The indicator and label changes below therefore appear after the sound, and
            ' the handler does not return until then.
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            pbSF1.Image = My.Resources.GreyBall1
            ' With mnu5Minx2 the slow-fire states run SLOW1, SLOW1B, SLOW2, SLOW2B, SLOW3, SLOW3B,
            ' which is six strings. Otherwise they run SLOW1, SLOW2, SLOW3, which is three strings.
            ' Timed fire then starts at NMTF1.
            If mnu5Minx2.Checked Then
                pbSF1b.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "5:00"
                MyState = SLOW1B
            Else
                pbSF2.Image = My.Resources.GreenBall1
                If mnu5MinSlowFire.Checked Then
                    lblRemainingTime.Text = "5:00"
                Else
                    lblRemainingTime.Text = "10:00"
                End If
                MyState = SLOW2
            End If
        ElseIf MyState = SLOW1B Then
            DoIt(SLOW1B)
            Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            pbSF1b.Image = My.Resources.GreyBall1
            pbSF2.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "5:00"
            MyState = SLOW2
        ElseIf MyState = SLOW2 Then
            DoIt(SLOW2)
            Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            ' With mnuP100, the third slow string is shown on pbP100Slow2 instead of pbNMCSF. It
            ' is still fired as state SLOW3, and the else branch there greys pbP100Slow2.
            If mnuP100.Checked Then
                ' mnuP100 is tested before mnu5Minx2. With both checked, SLOW2 goes straight to
                ' SLOW3, which then sends mnu5Minx2 on to SLOW3B. The run is SLOW1, SLOW1B, SLOW2,
                ' SLOW3, SLOW3B, five strings, and SLOW2B is skipped.
                pbNMCSF.Image = My.Resources.GreyBall1
                pbP100Slow2.Image = My.Resources.GreenBall1
                MyState = SLOW3
            ElseIf mnu5Minx2.Checked Then
                pbSF2.Image = My.Resources.GreyBall1
                pbSF2b.Image = My.Resources.GreenBall1
                MyState = SLOW2B
            Else
                pbSF2.Image = My.Resources.GreyBall1
                pbNMCSF.Image = My.Resources.GreenBall1
                MyState = SLOW3
            End If
            ' The label is set once after the three-way branch, so the same slow-fire time is
            ' shown whether SLOW2B or SLOW3 comes next.
            If mnu5MinSlowFire.Checked = True Or mnu5Minx2.Checked Then
                lblRemainingTime.Text = "5:00"
            Else
                lblRemainingTime.Text = "10:00"
            End If
        ElseIf MyState = SLOW2B Then
            DoIt(SLOW2B)
            Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            pbSF2b.Image = My.Resources.GreyBall1
            pbNMCSF.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "5:00"
            MyState = SLOW3
        ElseIf MyState = SLOW3 Then
            DoIt(SLOW3)
            Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            pbNMCSF.Image = My.Resources.GreyBall1
            ' With mnu5Minx2 the extra string SLOW3B is shown on pbP100Slow2, the same box mnuP100
            ' uses for its third slow string. Without it, timed fire starts at NMTF1 with 0:20
            ' shown.
            If mnu5Minx2.Checked Then
                pbP100Slow2.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "5:00"
                MyState = SLOW3B
            Else
                pbP100Slow2.Image = My.Resources.GreyBall1
                pbNMCT1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:20"
                MyState = NMTF1

            End If
        ElseIf MyState = SLOW3B Then
            ' SLOW3B is the last slow string on the mnu5Minx2 path. It ends with the make-safe
            ' sound like the other slow strings and hands over to NMTF1.
            DoIt(SLOW3B)
            Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            pbP100Slow2.Image = My.Resources.GreyBall1
            pbNMCT1.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "0:20"
            MyState = NMTF1
        ElseIf MyState = NMTF1 Then
            ' Timed strings NMTF1 and NMTF2 run back to back with no make-safe between them. The
            ' announcement comes only after the pair, or after its alibi.
            DoIt(NMTF1)
            ' Here pbNMCT2 turns green before Alibi(NMTF1) is called, whereas the later pairs call
            ' Alibi first and move the indicator after it returns.
            pbNMCT1.Image = My.Resources.GreyBall1
            pbNMCT2.Image = My.Resources.GreenBall1
            Alibi(NMTF1)
            lblRemainingTime.Text = "0:20"
            MyState = NMTF2
        ElseIf MyState = NMTF2 Then
            DoIt(NMTF2)
            Alibi(NMTF2)
            pbNMCT2.Image = My.Resources.GreyBall1
            ' cbNMCTimedAlibi is read when NMTF2 finishes. Unchecked, the make-safe sound plays
            ' now and rapid fire starts at NMRF1 with 0:10. Checked, NMTFA runs first and the
            ' sound plays after its string.
            If cbNMCTimedAlibi.Checked Then
                pbNMCTA.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:20"
                MyState = NMTFA
            Else
                Pause(1, "")
                My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
                pbNMCR1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:10"
                MyState = NMRF1
            End If
        ElseIf MyState = NMTFA Then
            ' NMTFA calls no Alibi and always continues to NMRF1, so the timed alibi can run at
            ' most once per pass through the chain.
            DoIt(NMTFA)
            Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            pbNMCTA.Image = My.Resources.GreyBall1
            pbNMCR1.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "0:10"
            MyState = NMRF1
        ElseIf MyState = NMRF1 Then
            ' NMRF1 and NMRF2 repeat the timed pair's layout with 0:10 shown. The make-safe sound
            ' comes only after NMRF2 or after the NMRFA alibi string.
            DoIt(NMRF1)
            Alibi(NMRF1)
            pbNMCR1.Image = My.Resources.GreyBall1
            pbNMCR2.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "0:10"
            MyState = NMRF2
        ElseIf MyState = NMRF2 Then
            DoIt(NMRF2)
            Alibi(NMRF2)
            pbNMCR2.Image = My.Resources.GreyBall1
            ' When the rapid alibi is wanted, MyState becomes NMRFA without pbDone. That is the
            ' state that fires the rapid alibi string, in the MyState = NMRFA branch below.
            If cbNMCRapidAlibi.Checked Then
                pbNMCRA.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:10"
                MyState = NMRFA
            Else
                ' With mnu900 the match continues with timed strings TF1 to TF4, then rapid strings
                ' RF1 to RF4. Each pair has an optional alibi. Without mnu900 the course ends here.
                If mnu900.Checked Then
                    Pause(1, "")
                    My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
                    pbTFS1.Image = My.Resources.GreenBall1
                    lblRemainingTime.Text = "0:20"
                    MyState = TF1
                Else
                    Pause(1, "")
                    My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
                    ' Every DONE in this default chain shows 3:00, including the fallback at the
                    ' end.
                    lblRemainingTime.Text = "3:00"
                    MyState = DONE
                    pbDone.Visible = True
                End If
            End If
        ElseIf MyState = NMRFA Then
            ' Fires the NMC rapid alibi string, then either moves on to the mnu900 strings or
            ' finishes.
            DoIt(NMRFA)
            pbNMCRA.Image = My.Resources.GreyBall1
            If mnu900.Checked Then
                Pause(1, "")
                My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
                pbTFS1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:20"
                MyState = TF1
            Else
                Pause(1, "")
                My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
                lblRemainingTime.Text = "3:00"
                MyState = DONE
                pbDone.Visible = True
            End If
        ElseIf MyState = TF1 Then
            ' The mnu900 strings TF1 and TF3 open a pair: each calls Alibi right after DoIt, with
            ' no pause or make-safe sound before the next string.
            DoIt(TF1)
            Alibi(TF1)
            pbTFS1.Image = My.Resources.GreyBall1
            pbTFS2.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "0:20"
            MyState = TF2
        ElseIf MyState = TF2 Then
            DoIt(TF2)
            Alibi(TF2)
            pbTFS2.Image = My.Resources.GreyBall1
            ' Each mnu900 pair follows the NMTF2 pattern. Its alibi checkbox (cbTimed1Alibi,
            ' cbTimed2Alibi, cbRapid1Alibi or cbRapid2Alibi) is read when the second string ends,
            ' and the make-safe sound plays once, either now or after the alibi string.
            If cbTimed1Alibi.Checked Then
                pbTFT1A.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:20"
                MyState = TF1A
            Else
                Pause(1, "")
                My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
                pbTFS3.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:20"
                MyState = TF3
            End If
        ElseIf MyState = TF1A Then
            ' TF1A runs the first timed alibi without an Alibi call, plays the make-safe sound and
            ' rejoins the main order at TF3.
            DoIt(TF1A)
            Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            pbTFT1A.Image = My.Resources.GreyBall1
            pbTFS3.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "0:20"
            MyState = TF3
        ElseIf MyState = TF3 Then
            DoIt(TF3)
            Alibi(TF3)
            pbTFS3.Image = My.Resources.GreyBall1
            pbTFS4.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "0:20"
            MyState = TF4
        ElseIf MyState = TF4 Then
            DoIt(TF4)
            Alibi(TF4)
            pbTFS4.Image = My.Resources.GreyBall1
            If cbTimed2Alibi.Checked Then
                pbTFT2A.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:20"
                MyState = TF2A
            Else
                Pause(1, "")
                My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
                pbRFS1.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:10"
                MyState = RF1
            End If
        ElseIf MyState = TF2A Then
            DoIt(TF2A)
            Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            pbTFT2A.Image = My.Resources.GreyBall1
            pbRFS1.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "0:10"
            MyState = RF1
        ElseIf MyState = RF1 Then
            ' The rapid pairs RF1/RF2 and RF3/RF4 follow the timed pairs' layout, with 0:10 shown
            ' for each string and for the alibis RF1A and RF2A.
            DoIt(RF1)
            Alibi(RF1)
            pbRFS1.Image = My.Resources.GreyBall1
            pbRFS2.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "0:10"
            MyState = RF2
        ElseIf MyState = RF2 Then
            DoIt(RF2)
            Alibi(RF2)
            pbRFS2.Image = My.Resources.GreyBall1
            If cbRapid1Alibi.Checked Then
                pbRFT1A.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:10"
                MyState = RF1A
            Else
                Pause(1, "")
                My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
                pbRFS3.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:10"
                MyState = RF3
            End If
        ElseIf MyState = RF1A Then
            DoIt(RF1A)
            Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            pbRFT1A.Image = My.Resources.GreyBall1
            pbRFS3.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "0:10"
            MyState = RF3
        ElseIf MyState = RF3 Then
            DoIt(RF3)
            Alibi(RF3)
            pbRFS3.Image = My.Resources.GreyBall1
            pbRFS4.Image = My.Resources.GreenBall1
            lblRemainingTime.Text = "0:10"
            MyState = RF4
        ElseIf MyState = RF4 Then
            ' RF4 is the last regular string of the mnu900 course. Without cbRapid2Alibi it
            ' finishes straight away; with it, RF2A runs and then finishes the same way.
            DoIt(RF4)
            Alibi(RF4)
            pbRFS4.Image = My.Resources.GreyBall1
            If cbRapid2Alibi.Checked Then
                pbRFT2A.Image = My.Resources.GreenBall1
                lblRemainingTime.Text = "0:10"
                MyState = RF2A
            Else
                Pause(1, "")
                My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
                lblRemainingTime.Text = "3:00"
                MyState = DONE
                pbDone.Visible = True
            End If
        ElseIf MyState = RF2A Then
            DoIt(RF2A)
            Pause(1, "")
            My.Computer.Audio.Play(My.Resources.raw_MakeSafe, AudioPlayMode.WaitToComplete)
            pbRFT2A.Image = My.Resources.GreyBall1
            lblRemainingTime.Text = "3:00"
            MyState = DONE
            pbDone.Visible = True
        Else
            ' A state this chain does not list goes to DONE with 3:00 shown and no DoIt call.
            lblRemainingTime.Text = "3:00"
            MyState = DONE
            pbDone.Visible = True
        End If
        End If
        ' Runs after every course branch, whichever state was reached, including the paths that
        ' set DONE and the chains that left MyState unchanged. btnGo is not re-enabled here; it is
        ' handled just below.
        btnMasterReset.Enabled = True
        btnGoTo.Enabled = True
        mnu900.Enabled = True
        mnuNMC.Enabled = True

        mnuIntCFPistolMatch.Enabled = True
        mnuIntStdPistolMatch.Enabled = True
        mnuIntRapidFireMatch.Enabled = True
        mnuManual.Enabled = True
        rbICFPrecision.Enabled = True
        rbICFRapidFire.Enabled = True

        ' When the new state is ICFRFSight, btnGo stays disabled as the ICFPC6 branch left it, and
        ' focus moves to btnPrep, which that branch made visible. In every other case btnGo is
        ' re-enabled and focused, so the next step can be started from the keyboard.
        If Not MyState = ICFRFSight Then
            btnGo.Enabled = True
            btnGo.Focus()
        Else
            btnPrep.Focus()
        End If
        End Sub


End Class
