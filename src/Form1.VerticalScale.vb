' Fits the form's vertical layout to the screen's working area by moving and resizing controls
' along the Y axis only; every X coordinate and width is kept. VerticalScale compares the working
' area with a design size of 973 by 1055 pixels. From that it gets a height ratio for tops,
' heights and fonts, a centring offset for taller screens, and a separate ratio for the 57-pixel
' picture boxes that also takes the width into account. It then sets the form height and lays out
' the buttons and time panel that every match uses. The checked menu items decide which one of
' four match-specific control groups is laid out, and the controls of the other groups are left as
' they were.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every new value comes from fixed design numbers, not from the controls' current sizes, so
    ''' calling this again gives the same result for the same screen instead of shrinking things
    ''' further. A control's new top is Int(Scale * designTop), with ScaleOffset added for some
    ''' controls. Its new height is Int(Scale * designHeight), except the 57-pixel picture boxes,
    ''' which use VScale. The working area is read each time it is needed, not cached.
    ''' </summary>
    Private Sub VerticalScale()
        ' Height ratio used for all scaled tops, fonts and most heights. It stays 1.0 when the
        ' working area is at least 973 pixels tall, so the layout is shrunk on small screens but
        ' never enlarged on big ones.
        Dim Scale As Double = 1.0
        ' Pixels added to the tops of selected controls so the 973-pixel design is centred on a
        ' taller working area. It stays zero whenever Scale is below 1.
        Dim ScaleOffset As Double = 0
        ' Width ratio. It is only used to decide whether VScale should be smaller than Scale.
        Dim HScale As Double = 1.0
        ' Height ratio for the picture boxes that are 57 pixels tall in the design. It ends up as
        ' the smaller of Scale and HScale, or 1.0 when the screen is at least as large as the
        ' design in both directions.
        Dim VScale As Double = 1.0

        'Get workspace height
        If My.Computer.Screen.WorkingArea.Size.Height < 973 Then
            ' Example: an 800-pixel working area gives Scale = 800 / 973 ≈ 0.8222. VScale starts
            ' from the same value and may be lowered further by the width test below.
            Scale = My.Computer.Screen.WorkingArea.Size.Height / 973.0
            VScale = Scale
        Else
            ' Half of the surplus height is truncated. For a 1080-pixel working area, Int(107 / 2)
            ' = Int(53.5) = 53, and the odd pixel is dropped. Scale stays 1.0 in this case.
            ScaleOffset = Int((My.Computer.Screen.WorkingArea.Size.Height - 973) / 2)
        End If

        'Get workspace width
        If My.Computer.Screen.WorkingArea.Size.Width < 1055 Then
            ' Example: with Scale ≈ 0.8222, an 800-pixel width gives HScale ≈ 0.7583. That is
            ' smaller, so VScale becomes 0.7583 and a 57-pixel box becomes Int(43.22) = 43 tall. A
            ' 900-pixel width gives 0.8531, which is not smaller, so VScale stays 0.8222. On a
            ' tall screen, Scale is 1.0, so any width below 1055 lowers VScale.
            HScale = My.Computer.Screen.WorkingArea.Size.Width / 1055.0
            ' Only VScale takes the width ratio. Scale is never reduced by width, so tops, fonts
            ' and all other heights follow the height ratio alone.
            If HScale < Scale Then VScale = HScale
        End If

        'Set window height
        Me.Height = My.Computer.Screen.WorkingArea.Size.Height

        'Set various control sizes and positions
        Dim RemainingTimeFontSize As Single = Int(14.25 * Scale * 4 + 0.25) / 4
        ' Each font size is the design size times Scale, rounded to a quarter point. Int(size *
        ' Scale * 4 + 0.25) / 4 moves up to the next quarter only when the scaled size is within
        ' 0.0625 point of it, and otherwise drops down to the quarter below. At Scale 1.0 the
        ' sizes stay 14.25, 15.75 and 72. At Scale 0.8222, 14.25 becomes 11.716, then 47.115
        ' before Int, so 11.75; 15.75 becomes 12.95 and rounds to 13.0.
        Dim BoardFontSize As Single = Int(15.75 * Scale * 4 + 0.25) / 4
        ' The large size for the manual time display. At Scale 0.8222, 72 becomes 59.198, which is
        ' within 0.0625 of 59.25, so the result is 59.25.
        Dim ManualTimeFontSize As Single = Int(72.0 * Scale * 4 + 0.25) / 4
        ' btnDoneEarly, btnPrep and btnSkipPrep get the same font, top 126 and height 42, so they
        ' fill one shared slot. At Scale 0.8222 the top is Int(103.6) = 103 and the height
        ' Int(34.53) = 34.
        btnDoneEarly.Font = New Font("Microsoft Sans Serif", RemainingTimeFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ' ScaleOffset is added after truncation. On a 1080-pixel screen, where Scale is 1.0, this
        ' top becomes 126 + 53 = 179.
        btnDoneEarly.Location = New Point(btnDoneEarly.Location.X, Int(Scale * 126.0) + ScaleOffset)
        btnDoneEarly.Size = New Size(btnDoneEarly.Width, Int(Scale * 42.0))
        btnPrep.Font = New Font("Microsoft Sans Serif", RemainingTimeFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        btnPrep.Location = New Point(btnPrep.Location.X, Int(Scale * 126.0) + ScaleOffset)
        btnPrep.Size = New Size(btnPrep.Width, Int(Scale * 42.0))
        btnSkipPrep.Font = New Font("Microsoft Sans Serif", RemainingTimeFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        btnSkipPrep.Location = New Point(btnSkipPrep.Location.X, Int(Scale * 126.0) + ScaleOffset)
        btnSkipPrep.Size = New Size(btnSkipPrep.Width, Int(Scale * 42.0))
        ' btnFace (30), btnEdge (78) and the shared slot (126) are 48 design pixels apart. Each
        ' top is scaled and truncated on its own, so the scaled gaps can differ by a pixel.
        btnEdge.Font = New Font("Microsoft Sans Serif", RemainingTimeFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        btnEdge.Location = New Point(btnEdge.Location.X, Int(Scale * 78.0) + ScaleOffset)
        btnEdge.Size = New Size(btnEdge.Width, Int(Scale * 42.0))
        btnFace.Font = New Font("Microsoft Sans Serif", RemainingTimeFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        btnFace.Location = New Point(btnFace.Location.X, Int(Scale * 30.0) + ScaleOffset)
        btnFace.Size = New Size(btnFace.Width, Int(Scale * 42.0))
        ' btnGo takes the larger board font and is 57 design pixels tall. Unlike the picture
        ' boxes, its height uses Scale, not VScale.
        btnGo.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        btnGo.Location = New Point(btnGo.Location.X, Int(Scale * 61.0) + ScaleOffset)
        btnGo.Size = New Size(btnGo.Width, Int(Scale * 57.0))
        ' btnGoTo gets no new font and keeps the one it already has. The bottom row sits at
        ' 872–873. At Scale 1.0 its lower edge is 912, inside 973. At 0.8222, Int(716.96) = 716
        ' plus Int(32.89) = 32 gives 748, inside 800.
        btnGoTo.Location = New Point(btnGoTo.Location.X, Int(Scale * 873.0) + ScaleOffset)
        btnGoTo.Size = New Size(btnGoTo.Width, Int(Scale * 39.0))
        ' btnMasterReset uses the regular style, while the other buttons here are bold.
        btnMasterReset.Font = New Font("Microsoft Sans Serif", RemainingTimeFontSize, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        btnMasterReset.Location = New Point(btnMasterReset.Location.X, Int(Scale * 872.0) + ScaleOffset)
        btnMasterReset.Size = New Size(btnMasterReset.Width, Int(Scale * 40.0))
        btnPause.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        btnPause.Location = New Point(btnPause.Location.X, Int(Scale * 872.0) + ScaleOffset)
        btnPause.Size = New Size(btnPause.Width, Int(Scale * 40.0))
        ' pbDone's top uses Scale and ScaleOffset, but its height uses VScale. On a narrow screen
        ' it keeps its top and loses height at the bottom.
        pbDone.Location = New Point(pbDone.Location.X, Int(Scale * 116.0) + ScaleOffset)
        pbDone.Size = New Size(pbDone.Width, Int(VScale * 57.0))
        ' In manual mode the time label gets the 72-point-based font, and pnlTime is placed at 200
        ' with a height of 123. Otherwise it uses the 14.25-point-based font and sits at 61 with a
        ' height of 42, the same height as the buttons.
        If mnuManual.Checked Then 'manual match
            lblRemainingTime.Font = New Font("Microsoft Sans Serif", ManualTimeFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            pnlTime.Location = New Point(pnlTime.Location.X, Int(Scale * 200.0) + ScaleOffset)
            pnlTime.Size = New Size(pnlTime.Width, Int(Scale * 123.0))
        Else '2700 or other matches
            ' This path runs whenever mnuManual is unchecked, whichever other match item is
            ' checked.
            lblRemainingTime.Font = New Font("Microsoft Sans Serif", RemainingTimeFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            pnlTime.Location = New Point(pnlTime.Location.X, Int(Scale * 61.0) + ScaleOffset)
            pnlTime.Size = New Size(pnlTime.Width, Int(Scale * 42.0))
        End If

        ' Only one branch runs. The tests go in order: international centerfire or zombie, then
        ' standard pistol, then rapid fire, and otherwise the final group. If more than one item
        ' were checked, the earliest test would win. Or evaluates both flags before testing.
        If mnuIntCFPistolMatch.Checked Or mnuZombie.Checked Then 'International Centerfire Pistol Match or Zombie
            gbIntCFMatch.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            ' The group box is the only control in this branch that gets ScaleOffset. In design
            ' pixels it spans 250 to 567.
            gbIntCFMatch.Location = New Point(gbIntCFMatch.Location.X, Int(Scale * 250.0) + ScaleOffset)
            gbIntCFMatch.Size = New Size(gbIntCFMatch.Width, Int(Scale * 317.0))

            ' The labels, buttons and picture boxes in this branch get no ScaleOffset, so their
            ' tops are just the scaled design values.
            lblSighters.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            ' lblSighters sits at 138 and lblIPCForRecord at 237. Both are 25 design pixels tall,
            ' like every label in these branches.
            lblSighters.Location = New Point(lblSighters.Location.X, Int(Scale * 138.0))
            lblSighters.Size = New Size(lblSighters.Width, Int(Scale * 25.0))
            lblIPCForRecord.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIPCForRecord.Location = New Point(lblIPCForRecord.Location.X, Int(Scale * 237.0))
            lblIPCForRecord.Size = New Size(lblIPCForRecord.Width, Int(Scale * 25.0))

            ' The six lblIPCS labels share one row at 188, and their picture boxes share a row at
            ' 216.
            lblIPCS1.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIPCS1.Location = New Point(lblIPCS1.Location.X, Int(Scale * 188.0))
            lblIPCS1.Size = New Size(lblIPCS1.Width, Int(Scale * 25.0))
            lblIPCS2.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIPCS2.Location = New Point(lblIPCS2.Location.X, Int(Scale * 188.0))
            lblIPCS2.Size = New Size(lblIPCS2.Width, Int(Scale * 25.0))
            lblIPCS3.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIPCS3.Location = New Point(lblIPCS3.Location.X, Int(Scale * 188.0))
            lblIPCS3.Size = New Size(lblIPCS3.Width, Int(Scale * 25.0))
            lblIPCS4.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIPCS4.Location = New Point(lblIPCS4.Location.X, Int(Scale * 188.0))
            lblIPCS4.Size = New Size(lblIPCS4.Width, Int(Scale * 25.0))
            lblIPCS5.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIPCS5.Location = New Point(lblIPCS5.Location.X, Int(Scale * 188.0))
            lblIPCS5.Size = New Size(lblIPCS5.Width, Int(Scale * 25.0))
            lblIPCS6.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIPCS6.Location = New Point(lblIPCS6.Location.X, Int(Scale * 188.0))
            lblIPCS6.Size = New Size(lblIPCS6.Width, Int(Scale * 25.0))

            ' The two radio buttons are stacked at 44 and 80.
            rbICFPrecision.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            rbICFPrecision.Location = New Point(rbICFPrecision.Location.X, Int(Scale * 44.0))
            rbICFPrecision.Size = New Size(rbICFPrecision.Width, Int(Scale * 25.0))
            rbICFRapidFire.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            rbICFRapidFire.Location = New Point(rbICFRapidFire.Location.X, Int(Scale * 80.0))
            rbICFRapidFire.Size = New Size(rbICFRapidFire.Width, Int(Scale * 25.0))
            ' Check boxes are 29 design pixels tall, four more than the labels.
            cbDuelloAlibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbDuelloAlibi.Location = New Point(cbDuelloAlibi.Location.X, Int(Scale * 137.0))
            cbDuelloAlibi.Size = New Size(cbDuelloAlibi.Width, Int(Scale * 29.0))

            ' Each picture box in this branch takes its height from VScale. pbIPCSighters and
            ' pbDuelloAlibi share the top 122.
            pbIPCSighters.Location = New Point(pbIPCSighters.Location.X, Int(Scale * 122.0))
            pbIPCSighters.Size = New Size(pbIPCSighters.Width, Int(VScale * 57.0))
            pbIPCS1.Location = New Point(pbIPCS1.Location.X, Int(Scale * 216.0))
            pbIPCS1.Size = New Size(pbIPCS1.Width, Int(VScale * 57.0))
            pbIPCS2.Location = New Point(pbIPCS2.Location.X, Int(Scale * 216.0))
            pbIPCS2.Size = New Size(pbIPCS2.Width, Int(VScale * 57.0))
            pbIPCS3.Location = New Point(pbIPCS3.Location.X, Int(Scale * 216.0))
            pbIPCS3.Size = New Size(pbIPCS3.Width, Int(VScale * 57.0))
            pbIPCS4.Location = New Point(pbIPCS4.Location.X, Int(Scale * 216.0))
            pbIPCS4.Size = New Size(pbIPCS4.Width, Int(VScale * 57.0))
            pbIPCS5.Location = New Point(pbIPCS5.Location.X, Int(Scale * 216.0))
            pbIPCS5.Size = New Size(pbIPCS5.Width, Int(VScale * 57.0))
            pbIPCS6.Location = New Point(pbIPCS6.Location.X, Int(Scale * 216.0))
            pbIPCS6.Size = New Size(pbIPCS6.Width, Int(VScale * 57.0))

            pbDuelloAlibi.Location = New Point(pbDuelloAlibi.Location.X, Int(Scale * 122.0))
            pbDuelloAlibi.Size = New Size(pbDuelloAlibi.Width, Int(VScale * 57.0))

            ' pbB37 is scaled with Scale for both its top and its 132-pixel height, so on a narrow
            ' screen it does not shrink with the VScale boxes. At 0.8222 its height is Int(108.53)
            ' = 108.
            pbB37.Location = New Point(pbB37.Location.X, Int(Scale * 19.0))
            pbB37.Size = New Size(pbB37.Width, Int(Scale * 132.0))

        ElseIf mnuIntStdPistolMatch.Checked Then  'International Standard Pistol Match
            ' This group box has the same frame as the centerfire one: top 250 plus ScaleOffset,
            ' height 317. Its child controls get no offset.
            gbIntlStdPistol.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            gbIntlStdPistol.Location = New Point(gbIntlStdPistol.Location.X, Int(Scale * 250.0) + ScaleOffset)
            gbIntlStdPistol.Size = New Size(gbIntlStdPistol.Width, Int(Scale * 317.0))
            ' The three check boxes sit at 243, 169 and 88, close to the row labels at 249, 170
            ' and 91.
            cbISP_RA.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbISP_RA.Location = New Point(cbISP_RA.Location.X, Int(Scale * 243.0))
            cbISP_RA.Size = New Size(cbISP_RA.Width, Int(Scale * 29.0))
            cbISP_TA.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbISP_TA.Location = New Point(cbISP_TA.Location.X, Int(Scale * 169.0))
            cbISP_TA.Size = New Size(cbISP_TA.Width, Int(Scale * 29.0))
            cbISP_SA.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbISP_SA.Location = New Point(cbISP_SA.Location.X, Int(Scale * 88.0))
            cbISP_SA.Size = New Size(cbISP_SA.Width, Int(Scale * 29.0))
            ' lblISP_Alibi, lblISP_Sighter and lblISP_S1 to S4 share one header row at 45.
            lblISP_Alibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblISP_Alibi.Location = New Point(lblISP_Alibi.Location.X, Int(Scale * 45.0))
            lblISP_Alibi.Size = New Size(lblISP_Alibi.Width, Int(Scale * 25.0))
            lblISP_Sighter.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblISP_Sighter.Location = New Point(lblISP_Sighter.Location.X, Int(Scale * 45.0))
            lblISP_Sighter.Size = New Size(lblISP_Sighter.Width, Int(Scale * 25.0))
            lblISP_S4.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblISP_S4.Location = New Point(lblISP_S4.Location.X, Int(Scale * 45.0))
            lblISP_S4.Size = New Size(lblISP_S4.Width, Int(Scale * 25.0))
            lblISP_S3.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblISP_S3.Location = New Point(lblISP_S3.Location.X, Int(Scale * 45.0))
            lblISP_S3.Size = New Size(lblISP_S3.Width, Int(Scale * 25.0))
            lblISP_S2.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblISP_S2.Location = New Point(lblISP_S2.Location.X, Int(Scale * 45.0))
            lblISP_S2.Size = New Size(lblISP_S2.Width, Int(Scale * 25.0))
            lblISP_S1.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblISP_S1.Location = New Point(lblISP_S1.Location.X, Int(Scale * 45.0))
            lblISP_S1.Size = New Size(lblISP_S1.Width, Int(Scale * 25.0))
            lblISPRapid.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblISPRapid.Location = New Point(lblISPRapid.Location.X, Int(Scale * 249.0))
            lblISPRapid.Size = New Size(lblISPRapid.Width, Int(Scale * 25.0))
            lblISPTimed.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblISPTimed.Location = New Point(lblISPTimed.Location.X, Int(Scale * 170.0))
            lblISPTimed.Size = New Size(lblISPTimed.Width, Int(Scale * 25.0))
            lblISPSlow.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblISPSlow.Location = New Point(lblISPSlow.Location.X, Int(Scale * 91.0))
            lblISPSlow.Size = New Size(lblISPSlow.Width, Int(Scale * 25.0))

            ' The picture boxes fall into three rows: the _RA and _R1–R4 boxes at 233, the _TA and
            ' _T1–T4 boxes at 153, and the _SA, _Sighter and _S1–S4 boxes at 70. All of them have
            ' VScale heights.
            pbISP_RA.Location = New Point(pbISP_RA.Location.X, Int(Scale * 233.0))
            pbISP_RA.Size = New Size(pbISP_RA.Width, Int(VScale * 57.0))
            pbISP_TA.Location = New Point(pbISP_TA.Location.X, Int(Scale * 153.0))
            pbISP_TA.Size = New Size(pbISP_TA.Width, Int(VScale * 57.0))
            pbISP_SA.Location = New Point(pbISP_SA.Location.X, Int(Scale * 70.0))
            pbISP_SA.Size = New Size(pbISP_SA.Width, Int(VScale * 57.0))
            pbISP_Sighter.Location = New Point(pbISP_Sighter.Location.X, Int(Scale * 70.0))
            pbISP_Sighter.Size = New Size(pbISP_Sighter.Width, Int(VScale * 57.0))
            pbISP_R4.Location = New Point(pbISP_R4.Location.X, Int(Scale * 233.0))
            pbISP_R4.Size = New Size(pbISP_R4.Width, Int(VScale * 57.0))
            pbISP_R3.Location = New Point(pbISP_R3.Location.X, Int(Scale * 233.0))
            pbISP_R3.Size = New Size(pbISP_R3.Width, Int(VScale * 57.0))
            pbISP_R2.Location = New Point(pbISP_R2.Location.X, Int(Scale * 233.0))
            pbISP_R2.Size = New Size(pbISP_R2.Width, Int(VScale * 57.0))
            pbISP_R1.Location = New Point(pbISP_R1.Location.X, Int(Scale * 233.0))
            pbISP_R1.Size = New Size(pbISP_R1.Width, Int(VScale * 57.0))
            pbISP_T4.Location = New Point(pbISP_T4.Location.X, Int(Scale * 153.0))
            pbISP_T4.Size = New Size(pbISP_T4.Width, Int(VScale * 57.0))
            pbISP_T3.Location = New Point(pbISP_T3.Location.X, Int(Scale * 153.0))
            pbISP_T3.Size = New Size(pbISP_T3.Width, Int(VScale * 57.0))
            pbISP_T2.Location = New Point(pbISP_T2.Location.X, Int(Scale * 153.0))
            pbISP_T2.Size = New Size(pbISP_T2.Width, Int(VScale * 57.0))
            pbISP_T1.Location = New Point(pbISP_T1.Location.X, Int(Scale * 153.0))
            pbISP_T1.Size = New Size(pbISP_T1.Width, Int(VScale * 57.0))
            pbISP_S4.Location = New Point(pbISP_S4.Location.X, Int(Scale * 70.0))
            pbISP_S4.Size = New Size(pbISP_S4.Width, Int(VScale * 57.0))
            pbISP_S3.Location = New Point(pbISP_S3.Location.X, Int(Scale * 70.0))
            pbISP_S3.Size = New Size(pbISP_S3.Width, Int(VScale * 57.0))
            pbISP_S2.Location = New Point(pbISP_S2.Location.X, Int(Scale * 70.0))
            pbISP_S2.Size = New Size(pbISP_S2.Width, Int(VScale * 57.0))
            pbISP_S1.Location = New Point(pbISP_S1.Location.X, Int(Scale * 70.0))
            pbISP_S1.Size = New Size(pbISP_S1.Width, Int(VScale * 57.0))

        ElseIf mnuIntRapidFireMatch.Checked Then 'International Rapid Fire Match
            ' The same 250 / 317 frame as the other two international groups, with the offset on
            ' the group box only.
            gbIntRapidFire.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            gbIntRapidFire.Location = New Point(gbIntRapidFire.Location.X, Int(Scale * 250.0) + ScaleOffset)
            gbIntRapidFire.Size = New Size(gbIntRapidFire.Width, Int(Scale * 317.0))
            ' The three check boxes are at 248, 187 and 117. The picture-box rows are at 240, 170
            ' and 100, 70 design pixels apart, and the rows are topped by pbIRFM_8SS at 30.
            cbIRFM_4sAlibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbIRFM_4sAlibi.Location = New Point(cbIRFM_4sAlibi.Location.X, Int(Scale * 248.0))
            cbIRFM_4sAlibi.Size = New Size(cbIRFM_4sAlibi.Width, Int(Scale * 29.0))
            cbIRFM_6sAlibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbIRFM_6sAlibi.Location = New Point(cbIRFM_6sAlibi.Location.X, Int(Scale * 187.0))
            cbIRFM_6sAlibi.Size = New Size(cbIRFM_6sAlibi.Width, Int(Scale * 29.0))
            cbIRFM_8sAlibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbIRFM_8sAlibi.Location = New Point(cbIRFM_8sAlibi.Location.X, Int(Scale * 117.0))
            cbIRFM_8sAlibi.Size = New Size(cbIRFM_8sAlibi.Width, Int(Scale * 29.0))

            pbIRFM_4SA.Location = New Point(pbIRFM_4SA.Location.X, Int(Scale * 240.0))
            pbIRFM_4SA.Size = New Size(pbIRFM_4SA.Width, Int(VScale * 57.0))
            pbIRFM_6SA.Location = New Point(pbIRFM_6SA.Location.X, Int(Scale * 170.0))
            pbIRFM_6SA.Size = New Size(pbIRFM_6SA.Width, Int(VScale * 57.0))
            pbIRFM_8SA.Location = New Point(pbIRFM_8SA.Location.X, Int(Scale * 100.0))
            pbIRFM_8SA.Size = New Size(pbIRFM_8SA.Width, Int(VScale * 57.0))
            pbIRFM_4S2.Location = New Point(pbIRFM_4S2.Location.X, Int(Scale * 240.0))
            pbIRFM_4S2.Size = New Size(pbIRFM_4S2.Width, Int(VScale * 57.0))
            pbIRFM_4S1.Location = New Point(pbIRFM_4S1.Location.X, Int(Scale * 240.0))
            pbIRFM_4S1.Size = New Size(pbIRFM_4S1.Width, Int(VScale * 57.0))
            pbIRFM_6S2.Location = New Point(pbIRFM_6S2.Location.X, Int(Scale * 170.0))
            pbIRFM_6S2.Size = New Size(pbIRFM_6S2.Width, Int(VScale * 57.0))
            pbIRFM_6S1.Location = New Point(pbIRFM_6S1.Location.X, Int(Scale * 170.0))
            pbIRFM_6S1.Size = New Size(pbIRFM_6S1.Width, Int(VScale * 57.0))
            pbIRFM_8S2.Location = New Point(pbIRFM_8S2.Location.X, Int(Scale * 100.0))
            pbIRFM_8S2.Size = New Size(pbIRFM_8S2.Width, Int(VScale * 57.0))
            pbIRFM_8S1.Location = New Point(pbIRFM_8S1.Location.X, Int(Scale * 100.0))
            pbIRFM_8S1.Size = New Size(pbIRFM_8S1.Width, Int(VScale * 57.0))
            pbIRFM_8SS.Location = New Point(pbIRFM_8SS.Location.X, Int(Scale * 30.0))
            pbIRFM_8SS.Size = New Size(pbIRFM_8SS.Width, Int(VScale * 57.0))
            ' The labels line up with those rows: lblIRFM_Sighters at 48 next to the top box, then
            ' 258, 188 and 118 for the three timed rows.
            lblIRFM_Sighters.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIRFM_Sighters.Location = New Point(lblIRFM_Sighters.Location.X, Int(Scale * 48.0))
            lblIRFM_Sighters.Size = New Size(lblIRFM_Sighters.Width, Int(Scale * 25.0))
            lblIRFM_4seconds.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIRFM_4seconds.Location = New Point(lblIRFM_4seconds.Location.X, Int(Scale * 258.0))
            lblIRFM_4seconds.Size = New Size(lblIRFM_4seconds.Width, Int(Scale * 25.0))
            lblIRFM_6seconds.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIRFM_6seconds.Location = New Point(lblIRFM_6seconds.Location.X, Int(Scale * 188.0))
            lblIRFM_6seconds.Size = New Size(lblIRFM_6seconds.Width, Int(Scale * 25.0))
            lblIRFM_8seconds.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblIRFM_8seconds.Location = New Point(lblIRFM_8seconds.Location.X, Int(Scale * 118.0))
            lblIRFM_8seconds.Size = New Size(lblIRFM_8seconds.Width, Int(Scale * 25.0))

        Else 'NMC match
            ' This branch runs when none of the three international items, nor the zombie item, is
            ' checked. cbRapid1Alibi and cbTimed1Alibi share the top 40, cbRapid2Alibi and
            ' cbTimed2Alibi share 120, and cbNMCTimedAlibi and cbNMCRapidAlibi sit at 143 and 223.
            cbNMCRapidAlibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbNMCRapidAlibi.Location = New Point(cbNMCRapidAlibi.Location.X, Int(Scale * 223.0))
            cbNMCRapidAlibi.Size = New Size(cbNMCRapidAlibi.Width, Int(Scale * 29.0))
            cbNMCTimedAlibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbNMCTimedAlibi.Location = New Point(cbNMCTimedAlibi.Location.X, Int(Scale * 143.0))
            cbNMCTimedAlibi.Size = New Size(cbNMCTimedAlibi.Width, Int(Scale * 29.0))
            cbRapid1Alibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbRapid1Alibi.Location = New Point(cbRapid1Alibi.Location.X, Int(Scale * 40.0))
            cbRapid1Alibi.Size = New Size(cbRapid1Alibi.Width, Int(Scale * 29.0))
            cbRapid2Alibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbRapid2Alibi.Location = New Point(cbRapid2Alibi.Location.X, Int(Scale * 120.0))
            cbRapid2Alibi.Size = New Size(cbRapid2Alibi.Width, Int(Scale * 29.0))
            cbTimed1Alibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbTimed1Alibi.Location = New Point(cbTimed1Alibi.Location.X, Int(Scale * 40.0))
            cbTimed1Alibi.Size = New Size(cbTimed1Alibi.Width, Int(Scale * 29.0))
            cbTimed2Alibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            cbTimed2Alibi.Location = New Point(cbTimed2Alibi.Location.X, Int(Scale * 120.0))
            cbTimed2Alibi.Size = New Size(cbTimed2Alibi.Width, Int(Scale * 29.0))

            ' Three group boxes are stacked here instead of one frame. In design pixels gbNMC
            ' spans 189–462, gbTimedFire 468–656 and gbRapidFire 662–851, with 6-pixel gaps. Each
            ' top and height is truncated separately, so at 0.8222 gbNMC spans 155–379,
            ' gbTimedFire starts at 384 (a 5-pixel gap) and ends at 538, and gbRapidFire starts at
            ' 544.
            gbNMC.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            gbNMC.Location = New Point(gbNMC.Location.X, Int(Scale * 189.0) + ScaleOffset)
            gbNMC.Size = New Size(gbNMC.Width, Int(Scale * 273.0))
            gbRapidFire.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            gbRapidFire.Location = New Point(gbRapidFire.Location.X, Int(Scale * 662.0) + ScaleOffset)
            gbRapidFire.Size = New Size(gbRapidFire.Width, Int(Scale * 189.0))
            gbTimedFire.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            gbTimedFire.Location = New Point(gbTimedFire.Location.X, Int(Scale * 468.0) + ScaleOffset)
            gbTimedFire.Size = New Size(gbTimedFire.Width, Int(Scale * 188.0))

            ' The labels use the same 25-pixel height. lblNMCSlowFire and lblP100Slow2 share the
            ' top 48, while lblNMCAlibi, lblNMCString1 and lblNMCString2 share 100.
            lblNMCAlibi.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblNMCAlibi.Location = New Point(lblNMCAlibi.Location.X, Int(Scale * 100.0))
            lblNMCAlibi.Size = New Size(lblNMCAlibi.Width, Int(Scale * 25.0))
            lblNMCRapidFire.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblNMCRapidFire.Location = New Point(lblNMCRapidFire.Location.X, Int(Scale * 224.0))
            lblNMCRapidFire.Size = New Size(lblNMCRapidFire.Width, Int(Scale * 25.0))
            lblNMCSlowFire.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblNMCSlowFire.Location = New Point(lblNMCSlowFire.Location.X, Int(Scale * 48.0))
            lblNMCSlowFire.Size = New Size(lblNMCSlowFire.Width, Int(Scale * 25.0))
            lblP100Slow2.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblP100Slow2.Location = New Point(lblP100Slow2.Location.X, Int(Scale * 48.0))
            lblP100Slow2.Size = New Size(lblP100Slow2.Width, Int(Scale * 25.0))
            lblNMCString1.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblNMCString1.Location = New Point(lblNMCString1.Location.X, Int(Scale * 100.0))
            lblNMCString1.Size = New Size(lblNMCString1.Width, Int(Scale * 25.0))
            lblNMCString2.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblNMCString2.Location = New Point(lblNMCString2.Location.X, Int(Scale * 100.0))
            lblNMCString2.Size = New Size(lblNMCString2.Width, Int(Scale * 25.0))
            lblNMCTimedFire.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblNMCTimedFire.Location = New Point(lblNMCTimedFire.Location.X, Int(Scale * 144.0))
            lblNMCTimedFire.Size = New Size(lblNMCTimedFire.Width, Int(Scale * 25.0))
            ' lblRFT1 and lblTFT1 sit at 41, and lblRFT2 and lblTFT2 at 121, matching the rows of
            ' the alibi check boxes at 40 and 120.
            lblRFT1.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblRFT1.Location = New Point(lblRFT1.Location.X, Int(Scale * 41.0))
            lblRFT1.Size = New Size(lblRFT1.Width, Int(Scale * 25.0))
            lblRFT2.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblRFT2.Location = New Point(lblRFT2.Location.X, Int(Scale * 121.0))
            lblRFT2.Size = New Size(lblRFT2.Width, Int(Scale * 25.0))
            ' Unlike the other labels in this branch, lblSlow1 and lblSlowFire2 add ScaleOffset to
            ' their scaled tops of 38 and 116.
            lblSlow1.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblSlow1.Location = New Point(lblSlow1.Location.X, Int(Scale * 38.0) + ScaleOffset)
            lblSlow1.Size = New Size(lblSlow1.Width, Int(Scale * 25.0))
            lblSlowFire2.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblSlowFire2.Location = New Point(lblSlowFire2.Location.X, Int(Scale * 116.0) + ScaleOffset)
            lblSlowFire2.Size = New Size(lblSlowFire2.Width, Int(Scale * 25.0))
            lblTFT1.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblTFT1.Location = New Point(lblTFT1.Location.X, Int(Scale * 41.0))
            lblTFT1.Size = New Size(lblTFT1.Width, Int(Scale * 25.0))
            lblTFT2.Font = New Font("Microsoft Sans Serif", BoardFontSize, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            lblTFT2.Location = New Point(lblTFT2.Location.X, Int(Scale * 121.0))
            lblTFT2.Size = New Size(lblTFT2.Width, Int(Scale * 25.0))

            ' The pbNMCR boxes sit at about 210, the pbNMCT boxes at about 128, and pbNMCSF and
            ' pbP100Slow2 at 30. All of them take VScale heights.
            pbNMCR1.Location = New Point(pbNMCR1.Location.X, Int(Scale * 210.0))
            pbNMCR1.Size = New Size(pbNMCR1.Width, Int(VScale * 57.0))
            pbNMCR2.Location = New Point(pbNMCR2.Location.X, Int(Scale * 209.0))
            pbNMCR2.Size = New Size(pbNMCR2.Width, Int(VScale * 57.0))
            pbNMCRA.Location = New Point(pbNMCRA.Location.X, Int(Scale * 210.0))
            pbNMCRA.Size = New Size(pbNMCRA.Width, Int(VScale * 57.0))
            pbNMCSF.Location = New Point(pbNMCSF.Location.X, Int(Scale * 30.0))
            pbNMCSF.Size = New Size(pbNMCSF.Width, Int(VScale * 57.0))
            pbP100Slow2.Location = New Point(pbP100Slow2.Location.X, Int(Scale * 30.0))
            pbP100Slow2.Size = New Size(pbP100Slow2.Width, Int(VScale * 57.0))
            pbNMCT1.Location = New Point(pbNMCT1.Location.X, Int(Scale * 128.0))
            pbNMCT1.Size = New Size(pbNMCT1.Width, Int(VScale * 57.0))
            pbNMCT2.Location = New Point(pbNMCT2.Location.X, Int(Scale * 127.0))
            pbNMCT2.Size = New Size(pbNMCT2.Width, Int(VScale * 57.0))
            pbNMCTA.Location = New Point(pbNMCTA.Location.X, Int(Scale * 128.0))
            pbNMCTA.Size = New Size(pbNMCTA.Width, Int(VScale * 57.0))

            ' The pbRFS and pbRFT boxes form two rows, at 30 and 117, 87 design pixels apart.
            pbRFS1.Location = New Point(pbRFS1.Location.X, Int(Scale * 30.0))
            pbRFS1.Size = New Size(pbRFS1.Width, Int(VScale * 57.0))
            pbRFS2.Location = New Point(pbRFS2.Location.X, Int(Scale * 30.0))
            pbRFS2.Size = New Size(pbRFS2.Width, Int(VScale * 57.0))
            pbRFS3.Location = New Point(pbRFS3.Location.X, Int(Scale * 117.0))
            pbRFS3.Size = New Size(pbRFS3.Width, Int(VScale * 57.0))
            pbRFS4.Location = New Point(pbRFS4.Location.X, Int(Scale * 117.0))
            pbRFS4.Size = New Size(pbRFS4.Width, Int(VScale * 57.0))
            pbRFT1A.Location = New Point(pbRFT1A.Location.X, Int(Scale * 30.0))
            pbRFT1A.Size = New Size(pbRFT1A.Width, Int(VScale * 57.0))
            pbRFT2A.Location = New Point(pbRFT2A.Location.X, Int(Scale * 117.0))
            pbRFT2A.Size = New Size(pbRFT2A.Width, Int(VScale * 57.0))

            ' The pbSF boxes are the only picture boxes in this method, apart from pbDone, that
            ' add ScaleOffset. They sit at 24 and 99.
            pbSF1.Location = New Point(pbSF1.Location.X, Int(Scale * 24.0) + ScaleOffset)
            pbSF1.Size = New Size(pbSF1.Width, Int(VScale * 57.0))
            pbSF1b.Location = New Point(pbSF1b.Location.X, Int(Scale * 24.0) + ScaleOffset)
            pbSF1b.Size = New Size(pbSF1b.Width, Int(VScale * 57.0))
            pbSF2.Location = New Point(pbSF2.Location.X, Int(Scale * 99.0) + ScaleOffset)
            pbSF2.Size = New Size(pbSF2.Width, Int(VScale * 57.0))
            pbSF2b.Location = New Point(pbSF2b.Location.X, Int(Scale * 99.0) + ScaleOffset)
            pbSF2b.Size = New Size(pbSF2b.Width, Int(VScale * 57.0))

            ' The pbTFS and pbTFT boxes repeat the 30 / 117 row pattern used by the pbRFS and
            ' pbRFT boxes above.
            pbTFS1.Location = New Point(pbTFS1.Location.X, Int(Scale * 30.0))
            pbTFS1.Size = New Size(pbTFS1.Width, Int(VScale * 57.0))
            pbTFS2.Location = New Point(pbTFS2.Location.X, Int(Scale * 30.0))
            pbTFS2.Size = New Size(pbTFS2.Width, Int(VScale * 57.0))
            pbTFS3.Location = New Point(pbTFS3.Location.X, Int(Scale * 117.0))
            pbTFS3.Size = New Size(pbTFS3.Width, Int(VScale * 57.0))
            pbTFS4.Location = New Point(pbTFS4.Location.X, Int(Scale * 117.0))
            pbTFS4.Size = New Size(pbTFS4.Width, Int(VScale * 57.0))
            pbTFT1A.Location = New Point(pbTFT1A.Location.X, Int(Scale * 30.0))
            pbTFT1A.Size = New Size(pbTFT1A.Width, Int(VScale * 57.0))
            pbTFT2A.Location = New Point(pbTFT2A.Location.X, Int(Scale * 117.0))
            pbTFT2A.Size = New Size(pbTFT2A.Width, Int(VScale * 57.0))

        End If
    End Sub

End Class
