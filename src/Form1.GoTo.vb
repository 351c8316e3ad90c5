' Moves the match display straight to a stage chosen through the Go To button's text, so a match
' can carry on from partway through. The click handler takes the chosen label from btnGoTo, calls
' Initialze, puts back the precision or rapid-fire choice, hides the two prep buttons and enables
' btnGo. It then walks the stages of whichever match menu is checked, in firing order. Each stage
' before the target gets the grey ball, the target gets the green ball and its starting time in
' lblRemainingTime, and MyState gets that stage's state value. Alibi targets also tick their alibi
' check box, and the literal "Go To..." means nothing was chosen and ends the handler at once.
Option Explicit On
Option Strict On
Imports System.IO.Ports
Imports System.Drawing.Drawing2D
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything here is driven by the text on btnGoTo, so whatever code fills that text must use
    ''' the label strings compared below character for character. The labels are matched with the =
    ''' operator on whole strings, so no partial or prefix match is made. A label that differs from
    ''' all of them still goes through the reset steps, because those run before any label is
    ''' tested.
    ''' </summary>
    Private Sub btnGoTo_Click(sender As Object, e As EventArgs) Handles btnGoTo.Click
        Dim Target As String

        ' Target keeps the button text before it is put back to "Go To..." further down. Every
        ' branch below compares against Target, not against the button.
        Target = btnGoTo.Text
        ' When no target has been chosen the handler returns before Initialze runs, so a click on
        ' the unset button changes nothing on the form and leaves MyState alone.
        If Target = "Go To..." Then Exit Sub

        ' WasPrecision holds the ICF precision choice as it stood before the click. It is used
        ' twice: to put the rapid-fire radio button back after Initialze, and in the International
        ' Centre Fire branch to choose between the precision and rapid-fire state for each string.
        Dim WasPrecision As Boolean
        ' This read must come before Initialze. Read after it, the flag would show whatever
        ' Initialze leaves in rbICFPrecision rather than the user's earlier choice.
        WasPrecision = rbICFPrecision.Checked

        ' Initialze runs before any ball, time or state is set below. Whatever it assigns to those
        ' is therefore replaced by the chosen stage, rather than the chosen stage being wiped out
        ' by it.
        Initialze()
        ' Restores the mode from the saved flag. For example, if precision was checked before the
        ' click, WasPrecision is True and rbICFRapidFire ends up unchecked. If it was not,
        ' rbICFRapidFire ends up checked.
        rbICFRapidFire.Checked = Not WasPrecision
        ' Hiding both prep buttons and enabling btnGo leaves btnGo as the only one of these three
        ' controls the user can press next, so the match goes on from the chosen stage.
        btnPrep.Visible = False
        btnSkipPrep.Visible = False
        btnGo.Enabled = True
        ' The text is reset only after Target was taken, so the comparisons below still see the
        ' chosen target.
        btnGoTo.Text = "Go To..."

        ' The match menus are tested in an If/ElseIf chain, so if more than one is checked the
        ' first in this order wins: the 900, NMC and P100 group, then International Centre Fire,
        ' then International Standard Pistol, then International Rapid Fire. If none of them is
        ' checked, only the reset steps above run and MyState is not assigned. The three menus in
        ' this first test share one branch, so every NMC label and every P100 label is accepted
        ' whichever of the three is checked.
        If mnu900.Checked Or mnuNMC.Checked Or mnuP100.Checked Then
            ' Each level greys one stage and then tests whether the next stage is the target.
            ' Every stage passed on the way down is marked done before the target is found. The
            ' nesting order must follow the firing order of the match, because moving a test also
            ' moves which stages end up grey. A Target that matches no label here greys every stage
            ' in the branch, shows no green ball, and leaves lblRemainingTime and MyState as they
            ' were before this If.
            pbSF1.Image = My.Resources.Resources.GreyBall1
            ' Slow Fire 1 part 2 always shows "5:00". The later slow fire targets read the
            ' five-minute menus instead.
            If Target = "Go To Slow Fire 1 part 2" Then
                pbSF1b.Image = My.Resources.Resources.GreenBall1
                lblRemainingTime.Text = "5:00"
                ' Like every MyState assignment below, this is the last step of its branch, after
                ' the ball and time are set. Nothing after the If chain reads MyState in this
                ' handler.
                MyState = SLOW1B
            Else
                ' Choosing any later target greys this ball, so passing Slow Fire 1 part 2 on the
                ' way down marks it done together with Slow Fire 1.
                pbSF1b.Image = My.Resources.Resources.GreyBall1
                If Target = "Go To Slow Fire 2" Then
                    pbSF2.Image = My.Resources.Resources.GreenBall1
                    ' Either five-minute menu alone is enough to give "5:00". For example, with
                    ' only mnu5Minx2 checked the label shows "5:00", and with neither menu checked
                    ' it shows "10:00". Or evaluates both sides, which is harmless here because
                    ' both are plain menu Checked reads.
                    If mnu5MinSlowFire.Checked Or mnu5Minx2.Checked Then
                        lblRemainingTime.Text = "5:00"
                    Else
                        lblRemainingTime.Text = "10:00"
                    End If
                    MyState = SLOW2
                Else
                    pbSF2.Image = My.Resources.Resources.GreyBall1
                    ' Slow Fire 2 part 2 has a fixed "5:00", the same as Slow Fire 1 part 2, and
                    ' does not look at the five-minute menus.
                    If Target = "Go To Slow Fire 2 part 2" Then
                        pbSF2b.Image = My.Resources.Resources.GreenBall1
                        lblRemainingTime.Text = "5:00"
                        MyState = SLOW2B
                    Else
                        pbSF2b.Image = My.Resources.Resources.GreyBall1
                        ' The P100 slow fire target lights pbNMCSF, the picture box the NMC slow
                        ' fire target below also lights. It uses the same five or ten minute rule
                        ' as Slow Fire 2.
                        If Target = "Go To P100 Slow Fire" Then
                            pbNMCSF.Image = My.Resources.Resources.GreenBall1
                            If mnu5MinSlowFire.Checked Or mnu5Minx2.Checked Then
                                lblRemainingTime.Text = "5:00"
                            Else
                                lblRemainingTime.Text = "10:00"
                            End If
                            ' This is the same state value as "Go To Slow Fire 2". Code keyed on
                            ' MyState = SLOW2 runs the same way for both targets, and only the ball
                            ' shown differs.
                            MyState = SLOW2
                        Else
                            pbSF2.Image = My.Resources.Resources.GreyBall1
                            If Target = "Go To NMC Slow Fire" Then
                                pbNMCSF.Image = My.Resources.Resources.GreenBall1
                                If mnu5MinSlowFire.Checked Or mnu5Minx2.Checked Then
                                    lblRemainingTime.Text = "5:00"
                                Else
                                    lblRemainingTime.Text = "10:00"
                                End If
                                ' The NMC slow fire target uses the same ball as the P100 slow
                                ' fire target above but a different state, SLOW3. The ball alone
                                ' does not tell the two apart.
                                MyState = SLOW3
                            Else
                                pbNMCSF.Image = My.Resources.Resources.GreyBall1
                                ' P100 Slow Fire 2 follows the same five or ten minute rule as the
                                ' other slow fire targets but sets SLOW3B. Its ball, pbP100Slow2,
                                ' is separate from pbNMCSF.
                                If Target = "Go To P100 Slow Fire 2" Then
                                    pbP100Slow2.Image = My.Resources.Resources.GreenBall1
                                    If mnu5MinSlowFire.Checked Or mnu5Minx2.Checked Then
                                        lblRemainingTime.Text = "5:00"
                                    Else
                                        lblRemainingTime.Text = "10:00"
                                    End If
                                    MyState = SLOW3B
                                Else
                                    pbP100Slow2.Image = My.Resources.Resources.GreyBall1
                                    ' The NMC and P100 labels for the same string lead to one
                                    ' ball, one time and one state value. After this handler,
                                    ' MyState alone does not show which of the two labels was
                                    ' picked. Timed fire strings in this group start at "0:20".
                                    If Target = "Go To NMC TF String 1" Or Target = "Go To P100 TF String 1" Then
                                        pbNMCT1.Image = My.Resources.Resources.GreenBall1
                                        lblRemainingTime.Text = "0:20"
                                        MyState = NMTF1
                                    Else
                                        pbNMCT1.Image = My.Resources.Resources.GreyBall1
                                        ' Worked trace for "Go To NMC TF String 2": the slow fire
                                        ' balls, pbNMCSF, pbP100Slow2 and pbNMCT1 are greyed on
                                        ' the way down. Then pbNMCT2 turns green, the label shows
                                        ' "0:20" and MyState becomes NMTF2.
                                        If Target = "Go To NMC TF String 2" Or Target = "Go To P100 TF String 2" Then
                                            pbNMCT2.Image = My.Resources.Resources.GreenBall1
                                            lblRemainingTime.Text = "0:20"
                                            MyState = NMTF2
                                        Else
                                            pbNMCT2.Image = My.Resources.Resources.GreyBall1
                                            ' An alibi target is the only kind that also ticks a
                                            ' check box. The box is set before the ball, time and
                                            ' state, so any CheckedChanged handler on it runs
                                            ' while MyState still holds the value it had before
                                            ' this assignment. Setting Checked to True when it is
                                            ' already True raises no change.
                                            If Target = "Go To NMC TF Alibi String" Or Target = "Go To P100 TF Alibi String" Then
                                                cbNMCTimedAlibi.Checked = True
                                                pbNMCTA.Image = My.Resources.Resources.GreenBall1
                                                lblRemainingTime.Text = "0:20"
                                                MyState = NMTFA
                                            Else
                                                pbNMCTA.Image = My.Resources.Resources.GreyBall1
                                                ' Rapid fire strings in this group start at "0:10",
                                                ' half the "0:20" of the timed fire strings above.
                                                ' The NMC and P100 labels share a state here too.
                                                If Target = "Go To NMC RF String 1" Or Target = "Go To P100 RF String 1" Then
                                                    pbNMCR1.Image = My.Resources.Resources.GreenBall1
                                                    lblRemainingTime.Text = "0:10"
                                                    MyState = NMRF1
                                                Else
                                                    pbNMCR1.Image = My.Resources.Resources.GreyBall1
                                                    If Target = "Go To NMC RF String 2" Or Target = "Go To P100 RF String 2" Then
                                                        pbNMCR2.Image = My.Resources.Resources.GreenBall1
                                                        lblRemainingTime.Text = "0:10"
                                                        MyState = NMRF2
                                                    Else
                                                        pbNMCR2.Image = My.Resources.Resources.GreyBall1
                                                        ' The rapid fire alibi follows the same pattern as
                                                        ' the timed fire alibi: tick cbNMCRapidAlibi first,
                                                        ' then set the ball, "0:10" and NMRFA.
                                                        If Target = "Go To NMC RF Alibi String" Or Target = "Go To P100 RF Alibi String" Then
                                                            cbNMCRapidAlibi.Checked = True
                                                            pbNMCRA.Image = My.Resources.Resources.GreenBall1
                                                            lblRemainingTime.Text = "0:10"
                                                            MyState = NMRFA
                                                        Else
                                                            pbNMCRA.Image = My.Resources.Resources.GreyBall1
                                                            ' "Go To Timed Fire String 1" is also tested in the
                                                            ' International Standard Pistol branch. Which state
                                                            ' it gives depends on the checked menu: TF1 here,
                                                            ' ISPT1 there.
                                                            If Target = "Go To Timed Fire String 1" Then
                                                                pbTFS1.Image = My.Resources.Resources.GreenBall1
                                                                lblRemainingTime.Text = "0:20"
                                                                MyState = TF1
                                                            Else
                                                                pbTFS1.Image = My.Resources.Resources.GreyBall1
                                                                If Target = "Go To Timed Fire String 2" Then
                                                                    pbTFS2.Image = My.Resources.Resources.GreenBall1
                                                                    lblRemainingTime.Text = "0:20"
                                                                    MyState = TF2
                                                                Else
                                                                    pbTFS2.Image = My.Resources.Resources.GreyBall1
                                                                    ' In the nesting, the first timed fire alibi sits
                                                                    ' after string 2 and before string 3. Choosing "Go
                                                                    ' To Timed Fire String 3" therefore greys pbTFS1,
                                                                    ' pbTFS2 and pbTFT1A before pbTFS3 turns green.
                                                                    If Target = "Go To Timed Fire Alibi String 1" Then
                                                                        cbTimed1Alibi.Checked = True
                                                                        pbTFT1A.Image = My.Resources.Resources.GreenBall1
                                                                        lblRemainingTime.Text = "0:20"
                                                                        MyState = TF1A
                                                                    Else
                                                                        pbTFT1A.Image = My.Resources.Resources.GreyBall1
                                                                        If Target = "Go To Timed Fire String 3" Then
                                                                            pbTFS3.Image = My.Resources.Resources.GreenBall1
                                                                            lblRemainingTime.Text = "0:20"
                                                                            MyState = TF3
                                                                        Else
                                                                            pbTFS3.Image = My.Resources.Resources.GreyBall1
                                                                            If Target = "Go To Timed Fire String 4" Then
                                                                                pbTFS4.Image = My.Resources.Resources.GreenBall1
                                                                                lblRemainingTime.Text = "0:20"
                                                                                MyState = TF4
                                                                            Else
                                                                                pbTFS4.Image = My.Resources.Resources.GreyBall1
                                                                                ' The second timed fire alibi comes after string 4.
                                                                                ' Ticking cbTimed2Alibi here does not touch
                                                                                ' cbTimed1Alibi, so the two alibi boxes stay
                                                                                ' independent.
                                                                                If Target = "Go To Timed Fire Alibi String 2" Then
                                                                                    cbTimed2Alibi.Checked = True
                                                                                    pbTFT2A.Image = My.Resources.Resources.GreenBall1
                                                                                    lblRemainingTime.Text = "0:20"
                                                                                    MyState = TF2A
                                                                                Else
                                                                                    pbTFT2A.Image = My.Resources.Resources.GreyBall1
                                                                                    ' Rapid fire strings follow the timed fire block
                                                                                    ' with the same layout of two strings, an alibi, two
                                                                                    ' more strings and a second alibi, each starting at
                                                                                    ' "0:10".
                                                                                    If Target = "Go To Rapid Fire String 1" Then
                                                                                        pbRFS1.Image = My.Resources.Resources.GreenBall1
                                                                                        lblRemainingTime.Text = "0:10"
                                                                                        MyState = RF1
                                                                                    Else
                                                                                        pbRFS1.Image = My.Resources.Resources.GreyBall1
                                                                                        If Target = "Go To Rapid Fire String 2" Then
                                                                                            pbRFS2.Image = My.Resources.Resources.GreenBall1
                                                                                            lblRemainingTime.Text = "0:10"
                                                                                            MyState = RF2
                                                                                        Else
                                                                                            pbRFS2.Image = My.Resources.Resources.GreyBall1
                                                                                            ' Like the timed fire alibi above, the first rapid
                                                                                            ' fire alibi sits between strings 2 and 3. Every
                                                                                            ' rapid fire target from string 3 on greys pbRFT1A.
                                                                                            If Target = "Go To Rapid Fire Alibi String 1" Then
                                                                                                cbRapid1Alibi.Checked = True
                                                                                                pbRFT1A.Image = My.Resources.Resources.GreenBall1
                                                                                                lblRemainingTime.Text = "0:10"
                                                                                                MyState = RF1A
                                                                                            Else
                                                                                                pbRFT1A.Image = My.Resources.Resources.GreyBall1
                                                                                                If Target = "Go To Rapid Fire String 3" Then
                                                                                                    pbRFS3.Image = My.Resources.Resources.GreenBall1
                                                                                                    lblRemainingTime.Text = "0:10"
                                                                                                    MyState = RF3
                                                                                                Else
                                                                                                    pbRFS3.Image = My.Resources.Resources.GreyBall1
                                                                                                    If Target = "Go To Rapid Fire String 4" Then
                                                                                                        pbRFS4.Image = My.Resources.Resources.GreenBall1
                                                                                                        lblRemainingTime.Text = "0:10"
                                                                                                        MyState = RF4
                                                                                                    Else
                                                                                                        pbRFS4.Image = My.Resources.Resources.GreyBall1
                                                                                                        ' The second rapid fire alibi is the deepest test in
                                                                                                        ' this branch. Reaching it means every earlier stage
                                                                                                        ' of the 900, NMC and P100 layout has already been
                                                                                                        ' greyed.
                                                                                                        If Target = "Go To Rapid Fire Alibi String 2" Then
                                                                                                            cbRapid2Alibi.Checked = True
                                                                                                            pbRFT2A.Image = My.Resources.Resources.GreenBall1
                                                                                                            lblRemainingTime.Text = "0:10"
                                                                                                            MyState = RF2A
                                                                                                        Else

                                                                                                        End If
                                                                                                    End If
                                                                                                End If
                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        ElseIf mnuIntCFPistolMatch.Checked Then
            ' Every target in the International Centre Fire branch comes after the sighters, so
            ' the sighters ball is greyed before any label is tested.
            pbIPCSighters.Image = My.Resources.Resources.GreyBall1
            If Target = "Go To String 1" Then
                pbIPCS1.Image = My.Resources.Resources.GreenBall1
                ' WasPrecision chooses the state family for each string: ICFPC states with "5:00"
                ' for precision, or ICFRF states with an empty label for rapid fire. For example,
                ' "Go To String 3" gives ICFPC3 and "5:00" with precision, and ICFRF3 and an empty
                ' label otherwise.
                If WasPrecision Then
                    lblRemainingTime.Text = "5:00"
                    MyState = ICFPC1
                Else
                    ' In rapid-fire mode the time label is cleared rather than given a starting
                    ' time. No countdown value is shown for these strings when they are reached
                    ' this way.
                    lblRemainingTime.Text = ""
                    MyState = ICFRF1
                End If
            Else
                pbIPCS1.Image = My.Resources.Resources.GreyBall1
                ' Each string from 2 to 6 repeats the same precision or rapid split with its own
                ' numbered state, so the numbers in the labels, picture boxes and state names line
                ' up.
                If Target = "Go To String 2" Then
                    pbIPCS2.Image = My.Resources.Resources.GreenBall1
                    If WasPrecision Then
                        lblRemainingTime.Text = "5:00"
                        MyState = ICFPC2
                    Else
                        lblRemainingTime.Text = ""
                        MyState = ICFRF2
                    End If
                Else
                    pbIPCS2.Image = My.Resources.Resources.GreyBall1
                    If Target = "Go To String 3" Then
                        pbIPCS3.Image = My.Resources.Resources.GreenBall1
                        If WasPrecision Then
                            lblRemainingTime.Text = "5:00"
                            MyState = ICFPC3
                        Else
                            lblRemainingTime.Text = ""
                            MyState = ICFRF3
                        End If
                    Else
                        pbIPCS3.Image = My.Resources.Resources.GreyBall1
                        If Target = "Go To String 4" Then
                            pbIPCS4.Image = My.Resources.Resources.GreenBall1
                            If WasPrecision Then
                                lblRemainingTime.Text = "5:00"
                                MyState = ICFPC4
                            Else
                                lblRemainingTime.Text = ""
                                MyState = ICFRF4
                            End If
                        Else
                            pbIPCS4.Image = My.Resources.Resources.GreyBall1
                            If Target = "Go To String 5" Then
                                pbIPCS5.Image = My.Resources.Resources.GreenBall1
                                If WasPrecision Then
                                    lblRemainingTime.Text = "5:00"
                                    MyState = ICFPC5
                                Else
                                    lblRemainingTime.Text = ""
                                    MyState = ICFRF5
                                End If
                            Else
                                pbIPCS5.Image = My.Resources.Resources.GreyBall1
                                If Target = "Go To String 6" Then
                                    pbIPCS6.Image = My.Resources.Resources.GreenBall1
                                    If WasPrecision Then
                                        lblRemainingTime.Text = "5:00"
                                        MyState = ICFPC6
                                    Else
                                        lblRemainingTime.Text = ""
                                        MyState = ICFRF6
                                    End If
                                Else
                                    pbIPCS6.Image = My.Resources.Resources.GreyBall1
                                    ' The duello alibi ignores WasPrecision. It always sets ICFRPA
                                    ' with an empty time label, after ticking cbDuelloAlibi. This
                                    ' branch has no final Else, so a label that matches nothing
                                    ' here leaves the sighters and strings 1 to 6 grey.
                                    If Target = "Go To Duello Alibi String" Then
                                        cbDuelloAlibi.Checked = True
                                        pbDuelloAlibi.Image = My.Resources.Resources.GreenBall1
                                        lblRemainingTime.Text = ""
                                        MyState = ICFRPA
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        ElseIf mnuIntStdPistolMatch.Checked Then
            ' In the International Standard Pistol branch the sighter ball is greyed first,
            ' because every target here comes after the sighters.
            pbISP_Sighter.Image = My.Resources.Resources.GreyBall1
            ' The 150s strings start at "2:30", which is 150 seconds written as minutes and
            ' seconds: 2 × 60 + 30 = 150.
            If Target = "Go To 150s String 1" Then
                pbISP_S1.Image = My.Resources.Resources.GreenBall1
                lblRemainingTime.Text = "2:30"
                MyState = ISPS1
            Else
                pbISP_S1.Image = My.Resources.Resources.GreyBall1
                If Target = "Go To 150s String 2" Then
                    pbISP_S2.Image = My.Resources.Resources.GreenBall1
                    lblRemainingTime.Text = "2:30"
                    MyState = ISPS2
                Else
                    pbISP_S2.Image = My.Resources.Resources.GreyBall1
                    If Target = "Go To 150s String 3" Then
                        pbISP_S3.Image = My.Resources.Resources.GreenBall1
                        lblRemainingTime.Text = "2:30"
                        MyState = ISPS3
                    Else
                        pbISP_S3.Image = My.Resources.Resources.GreyBall1
                        If Target = "Go To 150s String 4" Then
                            pbISP_S4.Image = My.Resources.Resources.GreenBall1
                            lblRemainingTime.Text = "2:30"
                            MyState = ISPS4
                        Else
                            pbISP_S4.Image = My.Resources.Resources.GreyBall1
                            ' The 150s alibi sits after all four 150s strings. Ticking cbISP_SA
                            ' leaves the timed and rapid alibi boxes of this branch unchanged.
                            If Target = "Go To 150s Alibi String" Then
                                cbISP_SA.Checked = True
                                pbISP_SA.Image = My.Resources.Resources.GreenBall1
                                lblRemainingTime.Text = "2:30"
                                MyState = ISPSA
                            Else
                                pbISP_SA.Image = My.Resources.Resources.GreyBall1
                                ' Worked trace for "Go To Timed Fire String 1" under this menu:
                                ' pbISP_Sighter, pbISP_S1 to pbISP_S4 and pbISP_SA are greyed.
                                ' Then pbISP_T1 turns green, the label shows "0:20" and MyState
                                ' becomes ISPT1, not the TF1 that the same label gives in the
                                ' first branch.
                                If Target = "Go To Timed Fire String 1" Then
                                    pbISP_T1.Image = My.Resources.Resources.GreenBall1
                                    lblRemainingTime.Text = "0:20"
                                    MyState = ISPT1
                                Else
                                    pbISP_T1.Image = My.Resources.Resources.GreyBall1
                                    If Target = "Go To Timed Fire String 2" Then
                                        pbISP_T2.Image = My.Resources.Resources.GreenBall1
                                        lblRemainingTime.Text = "0:20"
                                        MyState = ISPT2
                                    Else
                                        pbISP_T2.Image = My.Resources.Resources.GreyBall1
                                        If Target = "Go To Timed Fire String 3" Then
                                            pbISP_T3.Image = My.Resources.Resources.GreenBall1
                                            lblRemainingTime.Text = "0:20"
                                            MyState = ISPT3
                                        Else
                                            pbISP_T3.Image = My.Resources.Resources.GreyBall1
                                            If Target = "Go To Timed Fire String 4" Then
                                                pbISP_T4.Image = My.Resources.Resources.GreenBall1
                                                lblRemainingTime.Text = "0:20"
                                                MyState = ISPT4
                                            Else
                                                pbISP_T4.Image = My.Resources.Resources.GreyBall1
                                                ' This label has no number, unlike "Go To Timed Fire
                                                ' Alibi String 1" and "2" in the first branch. It
                                                ' therefore matches only here, and those numbered
                                                ' labels match nothing in this branch.
                                                If Target = "Go To Timed Fire Alibi String" Then
                                                    cbISP_TA.Checked = True
                                                    pbISP_TA.Image = My.Resources.Resources.GreenBall1
                                                    lblRemainingTime.Text = "0:20"
                                                    MyState = ISPTA
                                                Else
                                                    pbISP_TA.Image = My.Resources.Resources.GreyBall1
                                                    ' The rapid fire block follows the timed fire block
                                                    ' with four strings and then one alibi, each
                                                    ' starting at "0:10".
                                                    If Target = "Go To Rapid Fire String 1" Then
                                                        pbISP_R1.Image = My.Resources.Resources.GreenBall1
                                                        lblRemainingTime.Text = "0:10"
                                                        MyState = ISPR1
                                                    Else
                                                        pbISP_R1.Image = My.Resources.Resources.GreyBall1
                                                        If Target = "Go To Rapid Fire String 2" Then
                                                            pbISP_R2.Image = My.Resources.Resources.GreenBall1
                                                            lblRemainingTime.Text = "0:10"
                                                            MyState = ISPR2
                                                        Else
                                                            pbISP_R2.Image = My.Resources.Resources.GreyBall1
                                                            If Target = "Go To Rapid Fire String 3" Then
                                                                pbISP_R3.Image = My.Resources.Resources.GreenBall1
                                                                lblRemainingTime.Text = "0:10"
                                                                MyState = ISPR3
                                                            Else
                                                                pbISP_R3.Image = My.Resources.Resources.GreyBall1
                                                                If Target = "Go To Rapid Fire String 4" Then
                                                                    pbISP_R4.Image = My.Resources.Resources.GreenBall1
                                                                    lblRemainingTime.Text = "0:10"
                                                                    MyState = ISPR4
                                                                Else
                                                                    pbISP_R4.Image = My.Resources.Resources.GreyBall1
                                                                    ' The rapid fire alibi is the last test in this
                                                                    ' branch. Like the other alibi targets, it ticks its
                                                                    ' check box before setting the ball, time and state.
                                                                    If Target = "Go To Rapid Fire Alibi String" Then
                                                                        cbISP_RA.Checked = True
                                                                        pbISP_RA.Image = My.Resources.Resources.GreenBall1
                                                                        lblRemainingTime.Text = "0:10"
                                                                        MyState = ISPRA
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        ElseIf mnuIntRapidFireMatch.Checked Then
            ' The International Rapid Fire branch works in 8, 6 and 4 second series, each made of
            ' two strings and an alibi, and the time label for each shows that series length. The
            ' 8 second sighter series ball is greyed before any test, because every target here
            ' comes after it.
            pbIRFM_8SS.Image = My.Resources.Resources.GreyBall1
            If Target = "Go To First 8 Second String" Then
                pbIRFM_8S1.Image = My.Resources.Resources.GreenBall1
                lblRemainingTime.Text = "0:08"
                MyState = IRFM8S1
            Else
                pbIRFM_8S1.Image = My.Resources.Resources.GreyBall1
                If Target = "Go To Second 8 Second String" Then
                    pbIRFM_8S2.Image = My.Resources.Resources.GreenBall1
                    lblRemainingTime.Text = "0:08"
                    MyState = IRFM8S2
                Else
                    pbIRFM_8S2.Image = My.Resources.Resources.GreyBall1
                    If Target = "Go To 8 Second Alibi String" Then
                        cbIRFM_8sAlibi.Checked = True
                        pbIRFM_8SA.Image = My.Resources.Resources.GreenBall1
                        lblRemainingTime.Text = "0:08"
                        MyState = IRFM8SA
                    Else
                        pbIRFM_8SA.Image = My.Resources.Resources.GreyBall1
                        ' Worked trace for "Go To First 6 Second String": pbIRFM_8SS, pbIRFM_8S1,
                        ' pbIRFM_8S2 and pbIRFM_8SA are greyed. Then pbIRFM_6S1 turns green, the
                        ' label shows "0:06" and MyState becomes IRFM6S1.
                        If Target = "Go To First 6 Second String" Then
                            pbIRFM_6S1.Image = My.Resources.Resources.GreenBall1
                            lblRemainingTime.Text = "0:06"
                            MyState = IRFM6S1
                        Else
                            pbIRFM_6S1.Image = My.Resources.Resources.GreyBall1
                            If Target = "Go To Second 6 Second String" Then
                                pbIRFM_6S2.Image = My.Resources.Resources.GreenBall1
                                lblRemainingTime.Text = "0:06"
                                MyState = IRFM6S2
                            Else
                                pbIRFM_6S2.Image = My.Resources.Resources.GreyBall1
                                If Target = "Go To 6 Second Alibi String" Then
                                    cbIRFM_6sAlibi.Checked = True
                                    pbIRFM_6SA.Image = My.Resources.Resources.GreenBall1
                                    lblRemainingTime.Text = "0:06"
                                    MyState = IRFM6SA
                                Else
                                    pbIRFM_6SA.Image = My.Resources.Resources.GreyBall1
                                    ' The 4 second series is the last in this branch and starts at
                                    ' "0:04". Choosing either 4 second string or its alibi greys
                                    ' every 8 and 6 second ball first.
                                    If Target = "Go To First 4 Second String" Then
                                        pbIRFM_4S1.Image = My.Resources.Resources.GreenBall1
                                        lblRemainingTime.Text = "0:04"
                                        MyState = IRFM4S1
                                    Else
                                        pbIRFM_4S1.Image = My.Resources.Resources.GreyBall1
                                        If Target = "Go To Second 4 Second String" Then
                                            pbIRFM_4S2.Image = My.Resources.Resources.GreenBall1
                                            lblRemainingTime.Text = "0:04"
                                            MyState = IRFM4S2
                                        Else
                                            pbIRFM_4S2.Image = My.Resources.Resources.GreyBall1
                                            ' The 4 second alibi is the final test of the whole
                                            ' handler. Its empty Else means a label that reaches
                                            ' this point unmatched leaves every International
                                            ' Rapid Fire ball before it grey and MyState as it
                                            ' was.
                                            If Target = "Go To 4 Second Alibi String" Then
                                                cbIRFM_4sAlibi.Checked = True
                                                pbIRFM_4SA.Image = My.Resources.Resources.GreenBall1
                                                lblRemainingTime.Text = "0:04"
                                                MyState = IRFM4SA
                                            Else

                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

End Class
