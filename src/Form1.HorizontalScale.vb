' Resizes and repositions the form's controls horizontally to fit the screen's working area, using
' a design layout 1055 pixels wide and 973 tall as the reference. Every X coordinate and width is
' a design constant multiplied by a horizontal ratio, while picture-box widths use the smaller of
' the horizontal and vertical ratios. Y coordinates and heights are read back from each control
' and left unchanged. On screens at least 1055 wide nothing shrinks; instead a centering offset is
' added to the buttons, the time panel and the score group boxes. Which score controls are laid
' out depends on the checked menu items at the moment of the call, so the result follows the menu
' state at that time.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each position is computed from constants rather than from a control's current X, so repeated
    ''' calls give the same layout. The exception is LHOffset, which is derived from the form width,
    ''' and this routine replaces that width with the screen width further down.
    ''' </summary>
    Private Sub HorizontalScale()
        'To resize width, look up control location. Set control width. Reset control location.
        Dim LHScale As Double = 1 'normal horizontal scale multiplier
        ' Added to the X of top-level items only when the screen is wide enough not to need
        ' scaling. It stays 0 whenever LHScale drops below 1, so shrinking and centering are never
        ' applied together.
        Dim LHOffset As Double = 0
        Dim LVScale As Double = 1 'normal vertical scale multiplier
        ' Scale for picture-box widths, set to the smaller of the two ratios so images shrink by
        ' whichever screen dimension is tighter. It stays 1 only when both dimensions meet the
        ' design size.
        Dim LCScale As Double = 1
        If My.Computer.Screen.WorkingArea.Size.Width < 1055 Then
            ' 1055 is the design width. On a 1024-wide working area LHScale is 1024/1055, about
            ' 0.9706, so a 176-wide button becomes Int(170.8) = 170. Int returns a whole-valued
            ' Double, so the later conversion to Integer for Point and Size drops nothing.
            LHScale = My.Computer.Screen.WorkingArea.Size.Width / 1055
            LCScale = LHScale
        Else
            ' Measured from the form's current width, before the assignment below widens it to the
            ' screen, so the order of these steps matters. For example, an initial 1200-wide form
            ' gives Int(373 / 2) = 186. The 827 matches the design width given to every score
            ' group box.
            LHOffset = Int((Me.Width - 827) / 2)
        End If

        ' 973 is the design height. Heights are never scaled anywhere in this routine; the
        ' vertical ratio only lowers LCScale.
        If My.Computer.Screen.WorkingArea.Size.Height < 973 Then
            LVScale = My.Computer.Screen.WorkingArea.Size.Height / 973
            ' With a 1024 by 768 working area, LHScale is about 0.9706 and LVScale is 768/973,
            ' about 0.7893. LCScale therefore becomes 0.7893, and a 57-wide picture box becomes
            ' Int(44.99) = 44. On a wide but short screen LHScale is 1, so any LVScale below 1
            ' wins here.
            If LVScale < LHScale Then
                LCScale = LVScale
            End If
        End If

        ' The form fills the working-area width and its height is untouched. A later call computes
        ' LHOffset from this new width, e.g. Int((1280 - 827) / 2) = Int(226.5) = 226 on a
        ' 1280-wide screen, which can differ from the offset used on the first call.
        Me.Width = My.Computer.Screen.WorkingArea.Size.Width

        'button panel
        If mnu5Minx2.Checked And Not mnuIntCFPistolMatch.Checked And Not mnuZombie.Checked And Not mnuIntStdPistolMatch.Checked And Not mnuIntRapidFireMatch.Checked Then
            ' With mnu5Minx2 checked and none of the four match menus checked, the whole button
            ' panel sits 82 design pixels further right than in the other layout (425 against 343,
            ' 671 against 589, 921 against 839). The buttons form two columns 246 apart, leaving a
            ' 70-pixel gap after each 176-wide button at scale 1.
            btnDoneEarly.Location = New Point(Int(425 * LHScale) + LHOffset, btnDoneEarly.Location.Y)
            btnPrep.Location = New Point(Int(425 * LHScale) + LHOffset, btnPrep.Location.Y)
            btnSkipPrep.Location = New Point(Int(671 * LHScale) + LHOffset, btnSkipPrep.Location.Y)
            btnEdge.Location = New Point(Int(425 * LHScale) + LHOffset, btnEdge.Location.Y)
            btnFace.Location = New Point(Int(425 * LHScale) + LHOffset, btnFace.Location.Y)
            btnGo.Location = New Point(Int(671 * LHScale) + LHOffset, btnGo.Location.Y)
            pbDone.Location = New Point(Int(921 * LHScale) + LHOffset, pbDone.Location.Y)
        Else
            ' Default columns. Several buttons share each X value, so they line up in the same
            ' column at their own unchanged Y positions.
            btnDoneEarly.Location = New Point(Int(343 * LHScale) + LHOffset, btnDoneEarly.Location.Y)
            btnPrep.Location = New Point(Int(343 * LHScale) + LHOffset, btnPrep.Location.Y)
            btnSkipPrep.Location = New Point(Int(589 * LHScale) + LHOffset, btnSkipPrep.Location.Y)
            btnEdge.Location = New Point(Int(343 * LHScale) + LHOffset, btnEdge.Location.Y)
            btnFace.Location = New Point(Int(343 * LHScale) + LHOffset, btnFace.Location.Y)
            btnGo.Location = New Point(Int(589 * LHScale) + LHOffset, btnGo.Location.Y)
            pbDone.Location = New Point(Int(839 * LHScale) + LHOffset, pbDone.Location.Y)
        End If
        ' Widths are set after both branches because they do not depend on the layout choice.
        ' Height is read back from the control so that only the width changes.
        btnDoneEarly.Size = New Size(Int(176 * LHScale), btnDoneEarly.Height)
        btnPrep.Size = New Size(Int(176 * LHScale), btnPrep.Height)
        btnSkipPrep.Size = New Size(Int(176 * LHScale), btnSkipPrep.Height)
        btnEdge.Size = New Size(Int(176 * LHScale), btnEdge.Height)
        btnFace.Size = New Size(Int(176 * LHScale), btnFace.Height)
        btnGo.Size = New Size(Int(175 * LHScale), btnGo.Height)
        ' This picture box takes its width from LCScale, so on a short screen it can shrink more
        ' than the buttons beside it, while its X still follows LHScale.
        pbDone.Size = New Size(Int(57 * LCScale), pbDone.Height)

        'middle panel
        btnGoTo.Location = New Point(Int(407 * LHScale) + LHOffset, btnGoTo.Location.Y)
        btnGoTo.Size = New Size(Int(176 * LHScale), btnGoTo.Height)
        ' These three buttons are placed the same way whatever menus are checked, each shifted by
        ' LHOffset like the button panel.
        btnMasterReset.Location = New Point(Int(94 * LHScale) + LHOffset, btnMasterReset.Location.Y)
        btnMasterReset.Size = New Size(Int(154 * LHScale), btnMasterReset.Height)
        btnPause.Location = New Point(Int(734 * LHScale) + LHOffset, btnPause.Location.Y)
        btnPause.Size = New Size(Int(174 * LHScale), btnPause.Height)

        'time box
        If mnuManual.Checked Then
            ' mnuManual is tested first, so it overrides the mnu5Minx2 case. In that state the
            ' time panel is more than three times wider (248 against 80) and sits further left.
            pnlTime.Location = New Point(Int(309 * LHScale) + LHOffset, pnlTime.Location.Y)
            pnlTime.Size = New Size(Int(248 * LHScale), pnlTime.Height)
        ElseIf mnu5Minx2.Checked And Not mnuIntCFPistolMatch.Checked And Not mnuZombie.Checked And Not mnuIntStdPistolMatch.Checked And Not mnuIntRapidFireMatch.Checked Then
            ' This is an 83-pixel shift right compared with the default placement below, close to
            ' the button panel's 82-pixel shift under the same condition.
            pnlTime.Location = New Point(Int(911 * LHScale) + LHOffset, pnlTime.Location.Y)
            pnlTime.Size = New Size(Int(80 * LHScale), pnlTime.Height)
        Else
            pnlTime.Location = New Point(Int(828 * LHScale) + LHOffset, pnlTime.Location.Y)
            pnlTime.Size = New Size(Int(80 * LHScale), pnlTime.Height)
        End If


        'int cf score group box   
        If mnuIntCFPistolMatch.Checked Or mnuZombie.Checked Then
            ' Only one score layout is applied per call. The CF/Zombie test comes first, so it
            ' wins if several match menus are checked at once. Controls of the branches not taken
            ' keep whatever size and position they already had. Every group box uses X 69 and
            ' width 827, so at scale 1 the box spans 69 to 896, plus LHOffset.
            gbIntCFMatch.Location = New Point(Int(69 * LHScale) + LHOffset, gbIntCFMatch.Location.Y)
            gbIntCFMatch.Size = New Size(Int(827 * LHScale), gbIntCFMatch.Height)
            'labels for shot scores
            lblSighters.Location = New Point(Int(59 * LHScale), lblSighters.Location.Y)
            ' The controls inside this group add no LHOffset, unlike the group box itself, so
            ' their X depends only on LHScale.
            lblSighters.Size = New Size(Int(156 * LHScale), lblSighters.Height)
            lblIPCForRecord.Location = New Point(Int(59 * LHScale), lblIPCForRecord.Location.Y)
            lblIPCForRecord.Size = New Size(Int(129 * LHScale), lblIPCForRecord.Height)
            lblIPCS1.Location = New Point(Int(230 * LHScale), lblIPCS1.Location.Y)
            lblIPCS1.Size = New Size(Int(40 * LHScale), lblIPCS1.Height)
            lblIPCS2.Location = New Point(Int(324 * LHScale), lblIPCS2.Location.Y)
            lblIPCS2.Size = New Size(Int(40 * LHScale), lblIPCS2.Height)
            lblIPCS3.Location = New Point(Int(415 * LHScale), lblIPCS3.Location.Y)
            lblIPCS3.Size = New Size(Int(40 * LHScale), lblIPCS3.Height)
            lblIPCS4.Location = New Point(Int(509 * LHScale), lblIPCS4.Location.Y)
            lblIPCS4.Size = New Size(Int(40 * LHScale), lblIPCS4.Height)
            lblIPCS5.Location = New Point(Int(605 * LHScale), lblIPCS5.Location.Y)
            lblIPCS5.Size = New Size(Int(40 * LHScale), lblIPCS5.Height)
            lblIPCS6.Location = New Point(Int(702 * LHScale), lblIPCS6.Location.Y)
            lblIPCS6.Size = New Size(Int(40 * LHScale), lblIPCS6.Height)

            ' Both radio buttons share X 255, so they stay left-aligned with each other whatever
            ' the scale; only their widths differ.
            rbICFPrecision.Location = New Point(Int(255 * LHScale), rbICFPrecision.Location.Y)
            rbICFPrecision.Size = New Size(Int(210 * LHScale), rbICFPrecision.Height)
            rbICFRapidFire.Location = New Point(Int(255 * LHScale), rbICFRapidFire.Location.Y)
            rbICFRapidFire.Size = New Size(Int(311 * LHScale), rbICFRapidFire.Height)
            ' Each shot picture box sits 7 or 8 design pixels left of its matching label (224 vs
            ' 230, 316 vs 324, 702 vs 694). Its width uses LCScale while its X uses LHScale, so on
            ' short screens the gaps between images grow relative to their width.
            pbIPCSighters.Location = New Point(Int(224 * LHScale), pbIPCSighters.Location.Y)
            pbIPCSighters.Size = New Size(Int(57 * LCScale), pbIPCSighters.Height)
            pbIPCS6.Location = New Point(Int(694 * LHScale), pbIPCS6.Location.Y)
            pbIPCS6.Size = New Size(Int(57 * LCScale), pbIPCS6.Height)
            pbIPCS5.Location = New Point(Int(598 * LHScale), pbIPCS5.Location.Y)
            pbIPCS5.Size = New Size(Int(57 * LCScale), pbIPCS5.Height)
            pbIPCS4.Location = New Point(Int(501 * LHScale), pbIPCS4.Location.Y)
            pbIPCS4.Size = New Size(Int(57 * LCScale), pbIPCS4.Height)
            pbIPCS3.Location = New Point(Int(408 * LHScale), pbIPCS3.Location.Y)
            pbIPCS3.Size = New Size(Int(57 * LCScale), pbIPCS3.Height)
            pbIPCS2.Location = New Point(Int(316 * LHScale), pbIPCS2.Location.Y)
            pbIPCS2.Size = New Size(Int(57 * LCScale), pbIPCS2.Height)
            pbIPCS1.Location = New Point(Int(224 * LHScale), pbIPCS1.Location.Y)
            pbIPCS1.Size = New Size(Int(57 * LCScale), pbIPCS1.Height)

            ' This is the one wider image in this group (132 design pixels); it still scales by
            ' LCScale like the 57-wide boxes.
            pbB37.Location = New Point(Int(689 * LHScale), pbB37.Location.Y)
            pbB37.Size = New Size(Int(132 * LCScale), pbB37.Height)
            pbDuelloAlibi.Location = New Point(Int(550 * LHScale), pbDuelloAlibi.Location.Y)
            pbDuelloAlibi.Size = New Size(Int(57 * LCScale), pbDuelloAlibi.Height)
            ' A check box takes its width from LHScale, not LCScale, unlike the picture box beside
            ' it.
            cbDuelloAlibi.Location = New Point(Int(458 * LHScale), cbDuelloAlibi.Location.Y)
            cbDuelloAlibi.Size = New Size(Int(77 * LHScale), cbDuelloAlibi.Height)


            'international standard pistol match
        ElseIf mnuIntStdPistolMatch.Checked Then
            ' Uses the same 69/827 group geometry as the other match groups, including the
            ' LHOffset shift.
            gbIntlStdPistol.Location = New Point(Int(69 * LHScale) + LHOffset, gbIntlStdPistol.Location.Y)
            gbIntlStdPistol.Size = New Size(Int(827 * LHScale), gbIntlStdPistol.Height)
            ' The three alibi check boxes share X 725, so they form one column at their unchanged
            ' Y values.
            cbISP_RA.Location = New Point(Int(725 * LHScale), cbISP_RA.Location.Y)
            cbISP_RA.Size = New Size(Int(77 * LHScale), cbISP_RA.Height)
            cbISP_TA.Location = New Point(Int(725 * LHScale), cbISP_TA.Location.Y)
            cbISP_TA.Size = New Size(Int(77 * LHScale), cbISP_TA.Height)
            cbISP_SA.Location = New Point(Int(725 * LHScale), cbISP_SA.Location.Y)
            cbISP_SA.Size = New Size(Int(77 * LHScale), cbISP_SA.Height)

            lblISP_Alibi.Location = New Point(Int(645 * LHScale), lblISP_Alibi.Location.Y)
            lblISP_Alibi.Size = New Size(Int(40 * LHScale), lblISP_Alibi.Height)
            lblISP_Sighter.Location = New Point(Int(136 * LHScale), lblISP_Sighter.Location.Y)
            lblISP_Sighter.Size = New Size(Int(40 * LHScale), lblISP_Sighter.Height)
            lblISP_S4.Location = New Point(Int(554 * LHScale), lblISP_S4.Location.Y)
            lblISP_S4.Size = New Size(Int(40 * LHScale), lblISP_S4.Height)
            lblISP_S3.Location = New Point(Int(455 * LHScale), lblISP_S3.Location.Y)
            lblISP_S3.Size = New Size(Int(40 * LHScale), lblISP_S3.Height)
            lblISP_S2.Location = New Point(Int(356 * LHScale), lblISP_S2.Location.Y)
            lblISP_S2.Size = New Size(Int(40 * LHScale), lblISP_S2.Height)
            lblISP_S1.Location = New Point(Int(257 * LHScale), lblISP_S1.Location.Y)
            lblISP_S1.Size = New Size(Int(40 * LHScale), lblISP_S1.Height)
            ' The row labels share X 24 at the left edge.
            lblISPRapid.Location = New Point(Int(24 * LHScale), lblISPRapid.Location.Y)
            lblISPRapid.Size = New Size(Int(40 * LHScale), lblISPRapid.Height)
            lblISPTimed.Location = New Point(Int(24 * LHScale), lblISPTimed.Location.Y)
            lblISPTimed.Size = New Size(Int(40 * LHScale), lblISPTimed.Height)
            lblISPSlow.Location = New Point(Int(24 * LHScale), lblISPSlow.Location.Y)
            lblISPSlow.Size = New Size(Int(40 * LHScale), lblISPSlow.Height)

            ' The picture boxes form a grid. Columns sit at 246, 346, 446 and 546, a step of 100,
            ' for each of the R, T and S rows, with alibi images at 646 and the sighter at 146. At
            ' LHScale 0.9706, column 546 becomes Int(529.96) = 529.
            pbISP_RA.Location = New Point(Int(646 * LHScale), pbISP_RA.Location.Y)
            pbISP_RA.Size = New Size(Int(57 * LCScale), pbISP_RA.Height)
            pbISP_TA.Location = New Point(Int(646 * LHScale), pbISP_TA.Location.Y)
            pbISP_TA.Size = New Size(Int(57 * LCScale), pbISP_TA.Height)
            pbISP_SA.Location = New Point(Int(646 * LHScale), pbISP_SA.Location.Y)
            pbISP_SA.Size = New Size(Int(57 * LCScale), pbISP_SA.Height)
            pbISP_Sighter.Location = New Point(Int(146 * LHScale), pbISP_Sighter.Location.Y)
            pbISP_Sighter.Size = New Size(Int(57 * LCScale), pbISP_Sighter.Height)
            pbISP_R4.Location = New Point(Int(546 * LHScale), pbISP_R4.Location.Y)
            pbISP_R4.Size = New Size(Int(57 * LCScale), pbISP_R4.Height)
            pbISP_R3.Location = New Point(Int(446 * LHScale), pbISP_R3.Location.Y)
            pbISP_R3.Size = New Size(Int(57 * LCScale), pbISP_R3.Height)
            pbISP_R2.Location = New Point(Int(346 * LHScale), pbISP_R2.Location.Y)
            pbISP_R2.Size = New Size(Int(57 * LCScale), pbISP_R2.Height)
            pbISP_R1.Location = New Point(Int(246 * LHScale), pbISP_R1.Location.Y)
            pbISP_R1.Size = New Size(Int(57 * LCScale), pbISP_R1.Height)
            pbISP_T4.Location = New Point(Int(546 * LHScale), pbISP_T4.Location.Y)
            pbISP_T4.Size = New Size(Int(57 * LCScale), pbISP_T4.Height)
            pbISP_T3.Location = New Point(Int(446 * LHScale), pbISP_T3.Location.Y)
            pbISP_T3.Size = New Size(Int(57 * LCScale), pbISP_T3.Height)
            pbISP_T2.Location = New Point(Int(346 * LHScale), pbISP_T2.Location.Y)
            pbISP_T2.Size = New Size(Int(57 * LCScale), pbISP_T2.Height)
            pbISP_T1.Location = New Point(Int(246 * LHScale), pbISP_T1.Location.Y)
            pbISP_T1.Size = New Size(Int(57 * LCScale), pbISP_T1.Height)
            pbISP_S4.Location = New Point(Int(546 * LHScale), pbISP_S4.Location.Y)
            pbISP_S4.Size = New Size(Int(57 * LCScale), pbISP_S4.Height)
            pbISP_S3.Location = New Point(Int(446 * LHScale), pbISP_S3.Location.Y)
            pbISP_S3.Size = New Size(Int(57 * LCScale), pbISP_S3.Height)
            pbISP_S2.Location = New Point(Int(346 * LHScale), pbISP_S2.Location.Y)
            pbISP_S2.Size = New Size(Int(57 * LCScale), pbISP_S2.Height)
            pbISP_S1.Location = New Point(Int(246 * LHScale), pbISP_S1.Location.Y)
            pbISP_S1.Size = New Size(Int(57 * LCScale), pbISP_S1.Height)

            'international rapid fire match
        ElseIf mnuIntRapidFireMatch.Checked Then
            ' Same 69/827 group geometry and LHOffset shift as the other match groups.
            gbIntRapidFire.Location = New Point(Int(69 * LHScale) + LHOffset, gbIntRapidFire.Location.Y)
            gbIntRapidFire.Size = New Size(Int(827 * LHScale), gbIntRapidFire.Height)
            'alibi and timer boxes
            cbIRFM_4sAlibi.Location = New Point(Int(600 * LHScale), cbIRFM_4sAlibi.Location.Y)
            ' The three alibi check boxes share X 600 and width 183, so they stay aligned in one
            ' column.
            cbIRFM_4sAlibi.Size = New Size(Int(183 * LHScale), cbIRFM_4sAlibi.Height)
            cbIRFM_6sAlibi.Location = New Point(Int(600 * LHScale), cbIRFM_6sAlibi.Location.Y)
            cbIRFM_6sAlibi.Size = New Size(Int(183 * LHScale), cbIRFM_6sAlibi.Height)
            cbIRFM_8sAlibi.Location = New Point(Int(600 * LHScale), cbIRFM_8sAlibi.Location.Y)
            cbIRFM_8sAlibi.Size = New Size(Int(183 * LHScale), cbIRFM_8sAlibi.Height)

            ' There are three rows (4, 6 and 8 seconds), each with shots at 310 and 410 and an
            ' alibi image at 510. pbIRFM_8SS shares X 310 with pbIRFM_8S1, so as far as this
            ' routine goes they differ only by their Y positions.
            pbIRFM_4SA.Location = New Point(Int(510 * LHScale), pbIRFM_4SA.Location.Y)
            pbIRFM_4SA.Size = New Size(Int(57 * LCScale), pbIRFM_4SA.Height)
            pbIRFM_6SA.Location = New Point(Int(510 * LHScale), pbIRFM_6SA.Location.Y)
            pbIRFM_6SA.Size = New Size(Int(57 * LCScale), pbIRFM_6SA.Height)
            pbIRFM_8SA.Location = New Point(Int(510 * LHScale), pbIRFM_8SA.Location.Y)
            pbIRFM_8SA.Size = New Size(Int(57 * LCScale), pbIRFM_8SA.Height)
            pbIRFM_4S2.Location = New Point(Int(410 * LHScale), pbIRFM_4S2.Location.Y)
            pbIRFM_4S2.Size = New Size(Int(57 * LCScale), pbIRFM_4S2.Height)
            pbIRFM_4S1.Location = New Point(Int(310 * LHScale), pbIRFM_4S1.Location.Y)
            pbIRFM_4S1.Size = New Size(Int(57 * LCScale), pbIRFM_4S1.Height)
            pbIRFM_6S2.Location = New Point(Int(410 * LHScale), pbIRFM_6S2.Location.Y)
            pbIRFM_6S2.Size = New Size(Int(57 * LCScale), pbIRFM_6S2.Height)
            pbIRFM_6S1.Location = New Point(Int(310 * LHScale), pbIRFM_6S1.Location.Y)
            pbIRFM_6S1.Size = New Size(Int(57 * LCScale), pbIRFM_6S1.Height)
            pbIRFM_8S2.Location = New Point(Int(410 * LHScale), pbIRFM_8S2.Location.Y)
            pbIRFM_8S2.Size = New Size(Int(57 * LCScale), pbIRFM_8S2.Height)
            pbIRFM_8S1.Location = New Point(Int(310 * LHScale), pbIRFM_8S1.Location.Y)
            pbIRFM_8S1.Size = New Size(Int(57 * LCScale), pbIRFM_8S1.Height)
            pbIRFM_8SS.Location = New Point(Int(310 * LHScale), pbIRFM_8SS.Location.Y)
            pbIRFM_8SS.Size = New Size(Int(57 * LCScale), pbIRFM_8SS.Height)

            ' The sighters label starts further left (56) and is wider (205) than the timing
            ' labels at 138 with width 123. Both end at 261 design pixels, so their right edges
            ' stay aligned under scaling, give or take a pixel of truncation.
            lblIRFM_Sighters.Location = New Point(Int(56 * LHScale), lblIRFM_Sighters.Location.Y)
            lblIRFM_Sighters.Size = New Size(Int(205 * LHScale), lblIRFM_Sighters.Height)
            lblIRFM_4seconds.Location = New Point(Int(138 * LHScale), lblIRFM_4seconds.Location.Y)
            lblIRFM_4seconds.Size = New Size(Int(123 * LHScale), lblIRFM_4seconds.Height)
            lblIRFM_6seconds.Location = New Point(Int(138 * LHScale), lblIRFM_6seconds.Location.Y)
            lblIRFM_6seconds.Size = New Size(Int(123 * LHScale), lblIRFM_6seconds.Height)
            lblIRFM_8seconds.Location = New Point(Int(138 * LHScale), lblIRFM_8seconds.Location.Y)
            lblIRFM_8seconds.Size = New Size(Int(123 * LHScale), lblIRFM_8seconds.Height)
        Else
            ' This branch catches every other menu state, including no match menu checked. It lays
            ' out three group boxes instead of one. The six alibi check boxes share X 593 but have
            ' slightly different widths, from 191 to 198.
            cbNMCRapidAlibi.Location = New Point(Int(593 * LHScale), cbNMCRapidAlibi.Location.Y)
            cbNMCRapidAlibi.Size = New Size(Int(193 * LHScale), cbNMCRapidAlibi.Height)
            cbNMCTimedAlibi.Location = New Point(Int(593 * LHScale), cbNMCTimedAlibi.Location.Y)
            cbNMCTimedAlibi.Size = New Size(Int(196 * LHScale), cbNMCTimedAlibi.Height)
            cbRapid1Alibi.Location = New Point(Int(593 * LHScale), cbRapid1Alibi.Location.Y)
            cbRapid1Alibi.Size = New Size(Int(191 * LHScale), cbRapid1Alibi.Height)
            cbRapid2Alibi.Location = New Point(Int(593 * LHScale), cbRapid2Alibi.Location.Y)
            cbRapid2Alibi.Size = New Size(Int(198 * LHScale), cbRapid2Alibi.Height)
            cbTimed1Alibi.Location = New Point(Int(593 * LHScale), cbTimed1Alibi.Location.Y)
            cbTimed1Alibi.Size = New Size(Int(191 * LHScale), cbTimed1Alibi.Height)
            cbTimed2Alibi.Location = New Point(Int(593 * LHScale), cbTimed2Alibi.Location.Y)
            cbTimed2Alibi.Size = New Size(Int(198 * LHScale), cbTimed2Alibi.Height)
            'NMC Slow Fire section
            gbNMC.Location = New Point(Int(69 * LHScale) + LHOffset, gbNMC.Location.Y)
            gbNMC.Size = New Size(Int(827 * LHScale), gbNMC.Height)
            gbRapidFire.Location = New Point(Int(69 * LHScale) + LHOffset, gbRapidFire.Location.Y)
            gbRapidFire.Size = New Size(Int(827 * LHScale), gbRapidFire.Height)
            gbTimedFire.Location = New Point(Int(69 * LHScale) + LHOffset, gbTimedFire.Location.Y)
            gbTimedFire.Size = New Size(Int(827 * LHScale), gbTimedFire.Height)

            lblNMCAlibi.Location = New Point(Int(469 * LHScale), lblNMCAlibi.Location.Y)
            lblNMCAlibi.Size = New Size(Int(127 * LHScale), lblNMCAlibi.Height)
            lblNMCRapidFire.Location = New Point(Int(89 * LHScale), lblNMCRapidFire.Location.Y)
            lblNMCRapidFire.Size = New Size(Int(121 * LHScale), lblNMCRapidFire.Height)
            lblNMCSlowFire.Location = New Point(Int(15 * LHScale), lblNMCSlowFire.Location.Y)
            lblNMCSlowFire.Size = New Size(Int(110 * LHScale), lblNMCSlowFire.Height)
            ' The string labels start at 225 and 356, close to the picture-box columns 245 and 374
            ' set further down.
            lblP100Slow2.Location = New Point(Int(400 * LHScale), lblP100Slow2.Location.Y)
            lblP100Slow2.Size = New Size(Int(130 * LHScale), lblP100Slow2.Height)
            lblNMCString1.Location = New Point(Int(225 * LHScale), lblNMCString1.Location.Y)
            lblNMCString1.Size = New Size(Int(94 * LHScale), lblNMCString1.Height)
            lblNMCString2.Location = New Point(Int(356 * LHScale), lblNMCString2.Location.Y)
            lblNMCString2.Size = New Size(Int(94 * LHScale), lblNMCString2.Height)
            lblNMCTimedFire.Location = New Point(Int(89 * LHScale), lblNMCTimedFire.Location.Y)
            lblNMCTimedFire.Size = New Size(Int(124 * LHScale), lblNMCTimedFire.Height)
            ' The row labels share X 20 and width 100, giving them one left-aligned column.
            lblRFT1.Location = New Point(Int(20 * LHScale), lblRFT1.Location.Y)
            lblRFT1.Size = New Size(Int(100 * LHScale), lblRFT1.Height)
            lblRFT2.Location = New Point(Int(20 * LHScale), lblRFT2.Location.Y)
            lblRFT2.Size = New Size(Int(100 * LHScale), lblRFT2.Height)
            ' lblSlow1 and lblSlowFire2 add LHOffset, unlike the other labels in this branch, so
            ' on wide screens they shift while the other labels keep their unshifted X.
            lblSlow1.Location = New Point(Int(64 * LHScale) + LHOffset, lblSlow1.Location.Y)
            lblSlow1.Size = New Size(Int(130 * LHScale), lblSlow1.Height)
            lblSlowFire2.Location = New Point(Int(64 * LHScale) + LHOffset, lblSlowFire2.Location.Y)
            lblSlowFire2.Size = New Size(Int(130 * LHScale), lblSlowFire2.Height)
            lblTFT1.Location = New Point(Int(20 * LHScale), lblTFT1.Location.Y)
            lblTFT1.Size = New Size(Int(100 * LHScale), lblTFT1.Height)
            lblTFT2.Location = New Point(Int(20 * LHScale), lblTFT2.Location.Y)
            lblTFT2.Size = New Size(Int(100 * LHScale), lblTFT2.Height)

            ' The rapid, timed and string picture boxes share columns 245 and 374, a step of 129,
            ' with alibi images at 496. None of them adds LHOffset.
            pbNMCR1.Location = New Point(Int(245 * LHScale), pbNMCR1.Location.Y)
            pbNMCR1.Size = New Size(Int(57 * LCScale), pbNMCR1.Height)
            pbNMCR2.Location = New Point(Int(374 * LHScale), pbNMCR2.Location.Y)
            pbNMCR2.Size = New Size(Int(57 * LCScale), pbNMCR2.Height)
            pbNMCRA.Location = New Point(Int(496 * LHScale), pbNMCRA.Location.Y)
            pbNMCRA.Size = New Size(Int(57 * LCScale), pbNMCRA.Height)
            pbNMCSF.Location = New Point(Int(172 * LHScale), pbNMCSF.Location.Y)
            pbNMCSF.Size = New Size(Int(57 * LCScale), pbNMCSF.Height)
            ' This box sits at 558, right of the alibi column, next to lblP100Slow2 at 400 with
            ' width 130.
            pbP100Slow2.Location = New Point(Int(558 * LHScale), pbP100Slow2.Location.Y)
            pbP100Slow2.Size = New Size(Int(57 * LCScale), pbP100Slow2.Height)
            pbNMCT1.Location = New Point(Int(245 * LHScale), pbNMCT1.Location.Y)
            pbNMCT1.Size = New Size(Int(57 * LCScale), pbNMCT1.Height)
            pbNMCT2.Location = New Point(Int(374 * LHScale), pbNMCT2.Location.Y)
            pbNMCT2.Size = New Size(Int(57 * LCScale), pbNMCT2.Height)
            pbNMCTA.Location = New Point(Int(496 * LHScale), pbNMCTA.Location.Y)
            pbNMCTA.Size = New Size(Int(57 * LCScale), pbNMCTA.Height)
            pbRFS1.Location = New Point(Int(245 * LHScale), pbRFS1.Location.Y)
            pbRFS1.Size = New Size(Int(57 * LCScale), pbRFS1.Height)
            pbRFS2.Location = New Point(Int(374 * LHScale), pbRFS2.Location.Y)
            pbRFS2.Size = New Size(Int(57 * LCScale), pbRFS2.Height)
            pbRFS3.Location = New Point(Int(245 * LHScale), pbRFS3.Location.Y)
            pbRFS3.Size = New Size(Int(57 * LCScale), pbRFS3.Height)
            pbRFS4.Location = New Point(Int(374 * LHScale), pbRFS4.Location.Y)
            pbRFS4.Size = New Size(Int(57 * LCScale), pbRFS4.Height)

            ' Alibi images for both rapid and timed rows reuse the 496 column from above.
            pbRFT1A.Location = New Point(Int(496 * LHScale), pbRFT1A.Location.Y)
            pbRFT1A.Size = New Size(Int(57 * LCScale), pbRFT1A.Height)
            pbRFT2A.Location = New Point(Int(496 * LHScale), pbRFT2A.Location.Y)
            pbRFT2A.Size = New Size(Int(57 * LCScale), pbRFT2A.Height)
            ' The slow-fire picture boxes add LHOffset like lblSlow1. They use columns 241 and
            ' 323, only 82 apart, which is tighter than the 129 spacing of the other columns.
            pbSF1.Location = New Point(Int(241 * LHScale) + LHOffset, pbSF1.Location.Y)
            pbSF1.Size = New Size(Int(57 * LCScale), pbSF1.Height)
            pbSF1b.Location = New Point(Int(323 * LHScale) + LHOffset, pbSF1b.Location.Y)
            pbSF1b.Size = New Size(Int(57 * LCScale), pbSF1b.Height)
            pbSF2.Location = New Point(Int(241 * LHScale) + LHOffset, pbSF2.Location.Y)
            pbSF2.Size = New Size(Int(57 * LCScale), pbSF2.Height)
            pbSF2b.Location = New Point(Int(323 * LHScale) + LHOffset, pbSF2b.Location.Y)
            pbSF2b.Size = New Size(Int(57 * LCScale), pbSF2b.Height)
            ' The timed-string boxes repeat the 245/374 columns, two per row, matching the
            ' rapid-string boxes above.
            pbTFS1.Location = New Point(Int(245 * LHScale), pbTFS1.Location.Y)
            pbTFS1.Size = New Size(Int(57 * LCScale), pbTFS1.Height)
            pbTFS2.Location = New Point(Int(374 * LHScale), pbTFS2.Location.Y)
            pbTFS2.Size = New Size(Int(57 * LCScale), pbTFS2.Height)
            pbTFS3.Location = New Point(Int(245 * LHScale), pbTFS3.Location.Y)
            pbTFS3.Size = New Size(Int(57 * LCScale), pbTFS3.Height)
            pbTFS4.Location = New Point(Int(374 * LHScale), pbTFS4.Location.Y)
            pbTFS4.Size = New Size(Int(57 * LCScale), pbTFS4.Height)
            pbTFT1A.Location = New Point(Int(496 * LHScale), pbTFT1A.Location.Y)
            pbTFT1A.Size = New Size(Int(57 * LCScale), pbTFT1A.Height)
            ' This is the last control placed; only widths and X values have changed, and every
            ' control kept its height and Y.
            pbTFT2A.Location = New Point(Int(496 * LHScale), pbTFT2A.Location.Y)
            pbTFT2A.Size = New Size(Int(57 * LCScale), pbTFT2A.Height)

        End If

    End Sub


End Class
