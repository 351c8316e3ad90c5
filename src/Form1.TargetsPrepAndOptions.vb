' Runs the preparation period, turns the target and keeps the course menus and status balls of a
' shooting-line timer form. Target turns go through Face and Edge, which set the pbB37 picture at
' once and send three-byte frames to MyComPort on a background thread. With tsmRZ checked that is
' one frame; otherwise it is two frames a second apart. Waiting is done by Pause, a loop on
' DateAndTime.Timer that pumps Application.DoEvents, so other buttons run nested inside it and end
' it early through blnExitPrep or blnDoneEarly. Course menus end in Initialze, whose time label
' btnPrep_Click then reads as its prep minutes.
Imports System.Threading
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Button Click Events"
    ''' <summary>
    ''' In manual mode this counts up the seconds since the face turn in lblRemainingTime. It keeps
    ''' going until btnEdge_Click sets the label to "0:00" or blnStopTimer is set.
    ''' </summary>
    Private Sub btnFace_Click(sender As Object, e As EventArgs) Handles btnFace.Click
        Face(My.Resources.B37TargetFace)
        If mnuManual.Checked = True Then
            Dim TotalSeconds As Double
            Dim TimeString As String
            ' StartTime is taken before the one-second Pause, so the first loop pass already shows
            ' at least "0:01".
            StartTime = DateAndTime.Timer
            Pause(1, "")
            lblRemainingTime.Text = "0:01"
            ' Focus moves to the edge button while the face time runs and returns to the face
            ' button once it ends.
            btnEdge.Focus()
            ' Both exits are reached only through handlers that run during the DoEvents call
            ' below; without DoEvents this loop would never see them.
            Do Until (lblRemainingTime.Text = "0:00" Or blnStopTimer = True)

                ' Elapsed whole seconds, e.g. 75.6 s gives 75, shown as 1:15 on the next line.
                TotalSeconds = Int(DateAndTime.Timer - StartTime)

                TimeString = Int(TotalSeconds / 60) & ":" & (TotalSeconds Mod 60).ToString("00")

                lblRemainingTime.Text = TimeString
                Application.DoEvents()
            Loop
            btnFace.Focus()
            ' The flag is cleared so the next manual face turn starts its count afresh.
            blnStopTimer = False
        End If

    End Sub

    ''' <summary>
    ''' Edge is called with no image, so pbB37 keeps whatever picture it already shows.
    ''' </summary>
    Private Sub btnEdge_Click(sender As Object, e As EventArgs) Handles btnEdge.Click
        Edge()
        If mnuManual.Checked = True Then
            ' Writing "0:00" is what ends the counting loop in btnFace_Click when that loop is
            ' running.
            lblRemainingTime.Text = "0:00"
            blnStopTimer = False
        End If
    End Sub

    ''' <summary>
    ''' Waits Seconds while keeping the form responsive; a non-empty InState also shows a countdown
    ''' in the status bar and time label. It returns early as soon as blnDoneEarly or blnExitPrep is
    ''' True after a DoEvents pass.
    ''' </summary>
    Public Sub Pause(Seconds As Double, Optional InState As String = "")
        Dim TimeString As String
        Dim TotalSeconds As Double

        ' NowTime is a form field, so a nested Pause started from inside DoEvents overwrites the
        ' start time of the outer one.
        NowTime = DateAndTime.Timer
        Do Until DateAndTime.Timer >= NowTime + Seconds
            If Len(InState) > 0 Then
                ' Remaining whole seconds, e.g. Seconds = 180 and 65.3 s gone gives Int(114.7) =
                ' 114, shown as "1:54".
                TotalSeconds = Int(Seconds - (DateAndTime.Timer - NowTime))

                ' On the last pass the remainder can dip below zero, and the label then keeps
                ' "0:00" rather than showing a negative time.
                If TotalSeconds >= 0 Then

                    TimeString = Int(TotalSeconds / 60) & ":" & (TotalSeconds Mod 60).ToString("00")
                    tsStatus.Text = InState & TimeString
                    lblRemainingTime.Text = TimeString

                End If

            End If
            ' Lets clicks, such as End Prep or Done Early, run while this loop waits; those
            ' handlers set the flags tested next.
            Application.DoEvents()
            If blnDoneEarly = True Then Exit Sub
            If blnExitPrep = True Then Exit Sub
        Loop

    End Sub

    ''' <summary>
    ''' The check mark is read by btnDoneEarly_Click to choose the horn over the cease-fire sound.
    ''' </summary>
    Private Sub mnuHornOn_Click(sender As Object, e As EventArgs) Handles mnuHornOn.Click
        mnuHornOn.Checked = Not mnuHornOn.Checked
    End Sub

    ''' <summary>
    ''' Only the caption flips between "Pause" and "Resume"; no timer is touched here.
    ''' </summary>
    Private Sub btnPause_Click(sender As Object, e As EventArgs) Handles btnPause.Click
        If btnPause.Text = "Pause" Then
            btnPause.Text = "Resume"
        Else
            btnPause.Text = "Pause"
        End If
    End Sub
#End Region
#Region "Target Control"

    ''' <summary>
    ''' Synchronous edge turn: it opens the port, writes one three-byte frame ending in 1, closes
    ''' the port and then shows the edge picture. It is skipped when no port is set.
    ''' </summary>
    Private Sub OldEdge()

        If MyComPort <> "" Then

            Dim MyRS232 As New SerialPort
            Dim MyBytes(2) As Byte

            'setup byte array
            MyBytes(0) = &HFF
            MyBytes(1) = 1

            'Open a port
            MyRS232 = My.Computer.Ports.OpenSerialPort(MyComPort, 9600, Parity.None, 8, StopBits.One)

            If MyRS232.IsOpen Then

                'set output to a 1
                MyBytes(2) = 1
                MyRS232.Write(MyBytes, 0, 3)

                MyRS232.Close()


            End If

        End If


        pbB37.Image = My.Resources.B37TargetEdge

    End Sub

    ''' <summary>
    ''' Synchronous face turn, the same as OldEdge except that the last frame byte is 0 and the
    ''' picture is the one passed in.
    ''' </summary>
    Private Sub OldFace(ByRef TargetImage As Image)

        If MyComPort <> "" Then

            Dim MyRS232 As New SerialPort
            Dim MyBytes(2) As Byte

            'setup byte array
            MyBytes(0) = &HFF
            MyBytes(1) = 1

            'Open a port
            MyRS232 = My.Computer.Ports.OpenSerialPort(MyComPort, 9600, Parity.None, 8, StopBits.One)

            If MyRS232.IsOpen Then

                'set output to a 0
                MyBytes(2) = 0
                MyRS232.Write(MyBytes, 0, 3)

                MyRS232.Close()


            End If

        End If


        pbB37.Image = TargetImage

    End Sub
    ''' <summary>
    ''' Starts the serial write on its own thread so the 1000 ms gap in the two-frame mode does not
    ''' block the form. The picture changes at once, without waiting for that thread.
    ''' </summary>
    Private Sub Edge(Optional ByRef TargetImage As Image = Nothing)
        Dim EdgeThread As New System.Threading.Thread(
    Sub()
        Dim MyRS232 As New SerialPort
        Dim Op1(2) As Byte
        Dim Op2(2) As Byte

        ' Any exception from opening or writing ends the thread quietly; Finally still closes
        ' whichever port object MyRS232 holds.
        Try
            'Open a port
            MyRS232 = My.Computer.Ports.OpenSerialPort(MyComPort, 9600, Parity.None, 8, StopBits.One)

            If MyRS232.IsOpen Then

                ' tsmRZ selects a single frame; the other mode sends a frame ending in 1 and, a
                ' second later, the same frame ending in 0.
                If tsmRZ.Checked = True Then
                    Op1(0) = &HFF
                    Op1(1) = 1
                    Op1(2) = 1
                    MyRS232.Write(Op1, 0, 3)
                Else
                    Op1(0) = &HFF
                    Op1(1) = 2
                    Op1(2) = 1
                    Op2(0) = &HFF
                    Op2(1) = 2
                    Op2(2) = 0

                    MyRS232.Write(Op1, 0, 3)
                    Thread.Sleep(1000)
                    MyRS232.Write(Op2, 0, 3)
                End If
            End If
        Catch
        Finally
            MyRS232.Close()
        End Try
    End Sub)
        ' With no port name the thread is never started, so only the picture changes.
        If MyComPort <> "" Then EdgeThread.Start()
        If Not TargetImage Is Nothing Then pbB37.Image = TargetImage
    End Sub

    ''' <summary>
    ''' Counterpart of Edge: it uses the same port, threading and RZ switch but different frame
    ''' bytes. Its image argument is required, though Nothing still leaves the picture unchanged.
    ''' </summary>
    Private Sub Face(ByRef TargetImage As Image)
        Dim FaceThread As New System.Threading.Thread(
    Sub()
        Dim MyRS232 As New SerialPort
        Dim Op1(2) As Byte
        Dim Op2(2) As Byte
        Dim Op3(2) As Byte
        Try
            'Open a port
            MyRS232 = My.Computer.Ports.OpenSerialPort(MyComPort, 9600, Parity.None, 8, StopBits.One)
            If MyRS232.IsOpen Then
                ' In RZ mode one frame ending in 0 is sent; otherwise the frames end in 1 and then
                ' 0, a second apart.
                If tsmRZ.Checked = True Then
                    Op1(0) = &HFF
                    Op1(1) = 1
                    Op1(2) = 0
                    MyRS232.Write(Op1, 0, 3)
                Else
                    Op2(0) = &HFF
                    Op2(1) = 1
                    Op2(2) = 1
                    Op3(0) = &HFF
                    Op3(1) = 1
                    Op3(2) = 0

                    MyRS232.Write(Op2, 0, 3)
                    Thread.Sleep(1000)
                    MyRS232.Write(Op3, 0, 3)
                End If
            End If
        Catch
        Finally
            MyRS232.Close()
        End Try

    End Sub)

        If MyComPort <> "" Then FaceThread.Start()
        If Not TargetImage Is Nothing Then pbB37.Image = TargetImage

    End Sub

    ''' <summary>
    ''' The two extend items are independent toggles, and both recompute AddFaceTime from the pair
    ''' of check marks.
    ''' </summary>
    Private Sub mnuExtendOneHalf_Click(sender As Object, e As EventArgs) Handles mnuExtendOneHalf.Click
        If mnuExtendOneHalf.Checked Then
            mnuExtendOneHalf.Checked = False
        Else
            mnuExtendOneHalf.Checked = True
        End If
        AddFaceTime = GetFaceTime()
    End Sub

    Private Sub mnuExtendOne_Click(sender As Object, e As EventArgs) Handles mnuExtendOne.Click
        If mnuExtendOne.Checked Then
            mnuExtendOne.Checked = False
        Else
            mnuExtendOne.Checked = True
        End If
        AddFaceTime = GetFaceTime()
    End Sub

    ''' <summary>
    ''' Sums the extension in the check marks' units: neither gives 0, one alone gives 1, one-half
    ''' alone gives 0.5, and both give 1.5.
    ''' </summary>
    Private Function GetFaceTime() As Double
        GetFaceTime = 0
        If mnuExtendOne.Checked Then GetFaceTime = 1
        If mnuExtendOneHalf.Checked Then GetFaceTime += 0.5
    End Function

#End Region
    Private Sub mnuAbout_Click(sender As Object, e As EventArgs) Handles mnuAbout.Click
        MsgBox("Bullseye Controller V2.10" & vbCrLf &
               "Build 01 March, 2025" & vbCrLf & Chr(169) & "2025 - Sam Carter" & vbCrLf & "samcarter@mail.example")
    End Sub

    ''' <summary>
    ''' The three slow-fire items act as one radio group, since each checks itself and clears the
    ''' other two before Initialze redoes the board.
    ''' </summary>
    Private Sub mnu5MinSlowFire_Click(sender As Object, e As EventArgs) Handles mnu5MinSlowFire.Click
        mnu5MinSlowFire.Checked = True
        mnu10MinSlowFire.Checked = False
        mnu5Minx2.Checked = False
        lblSlow1.Text = "Slow Fire 1"
        lblSlowFire2.Text = "Slow Fire 2"
        ' DONE always shows "3:00". States 2 and 4 show the slow-fire time. Any other state
        ' keeps the current label.
        If MyState = DONE Then
            lblRemainingTime.Text = "3:00"
        ElseIf MyState = SLOW2 Or MyState = SLOW3 Then
            lblRemainingTime.Text = "5:00"
        End If
        Initialze()
    End Sub

    ''' <summary>
    ''' The two-string labels pair with the extra pbSF1b and pbSF2b balls, which Initialze shows
    ''' only when 900 and this item are both checked.
    ''' </summary>
    Private Sub mnu5Minx2_Click(sender As Object, e As EventArgs) Handles mnu5Minx2.Click
        mnu5Minx2.Checked = True
        mnu5MinSlowFire.Checked = False
        mnu10MinSlowFire.Checked = False

        lblSlow1.Text = "Slow Fire 1:2"
        lblSlowFire2.Text = "Slow Fire 3:4"

        If MyState = DONE Then
            lblRemainingTime.Text = "3:00"
        ElseIf MyState = SLOW2 Or MyState = SLOW3 Then
            lblRemainingTime.Text = "5:00"
        End If
        Initialze()
    End Sub

    ''' <summary>
    ''' Only this item sets the slow-fire label to "10:00"; the other two use "5:00".
    ''' </summary>
    Private Sub mnu10MinSlowFire_Click(sender As Object, e As EventArgs) Handles mnu10MinSlowFire.Click
        mnu10MinSlowFire.Checked = True
        mnu5MinSlowFire.Checked = False
        mnu5Minx2.Checked = False

        lblSlowFire2.Text = "Slow Fire 2"
        lblSlow1.Text = "Slow Fire 1"

        If MyState = DONE Then
            lblRemainingTime.Text = "3:00"
        ElseIf MyState = SLOW2 Or MyState = SLOW3 Then
            lblRemainingTime.Text = "10:00"
        End If
        Initialze()
    End Sub

    ''' <summary>
    ''' Confirmation sets blnDoneEarly, which makes any Pause running underneath return on its next
    ''' pass.
    ''' </summary>
    Private Sub btnDoneEarly_Click(sender As Object, e As EventArgs) Handles btnDoneEarly.Click

        If MsgBox("Is the Line done early?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            blnDoneEarly = True

            ' The horn takes priority; with the horn off, a checked 50-yard turn leaves out the
            ' cease-fire call, and the done-early message always plays.
            If mnuHornOn.Checked = True Then
                My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)
            ElseIf mnu50yardTurn.Checked = False Then
                My.Computer.Audio.Play(My.Resources.raw_CeaseFire, AudioPlayMode.WaitToComplete)
            End If
            Pause(1, "")

            My.Computer.Audio.Play(My.Resources.raw_DoneEarly, AudioPlayMode.WaitToComplete)

        End If

    End Sub

    Private Function AreWeDone(CS As Integer) As Boolean
        ' Defaults to True, so every state that is not named in the test below counts as done.
        AreWeDone = True

        ' And binds tighter than Or, so each pair reads "A Or (B And alibi)". The first stage of a
        ' pair always gives False; the second gives False only when its alibi box is checked. For
        ' example, CS = NMTF2 with cbNMCTimedAlibi unchecked gives True.
        If CS = NMTF1 Or CS = NMTF2 And cbNMCTimedAlibi.Checked Or CS = NMRF1 Or CS = NMRF2 And cbNMCRapidAlibi.Checked Or
            CS = TF1 Or CS = TF2 And cbTimed1Alibi.Checked Or CS = TF3 Or CS = TF4 And cbTimed2Alibi.Checked Or
            CS = RF1 Or CS = RF2 And cbRapid1Alibi.Checked Or CS = RF3 Or CS = RF4 And cbRapid2Alibi.Checked Then AreWeDone = False

    End Function

    ''' <summary>
    ''' Go stays disabled after the reset until btnPrep_Click or btnSkipPrep_Click enables it.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Initialze()

        btnGo.Enabled = False
        btnGo.Focus()
    End Sub

    ''' <summary>
    ''' Puts the checked course back to its start: only its board shows, every string ball is
    ''' yellow and every alibi ball grey with its box cleared, MyState is its first string and the
    ''' time label shows its prep minutes, which btnPrep_Click reads. The layout is then redone
    ''' for the board now shown.
    ''' </summary>
    Private Sub Initialze()
        ' Each group box and slow-fire ball follows the course check marks; 900 shows the NMC
        ' group together with the timed and rapid groups.
        gbNMC.Visible = mnu900.Checked Or mnuNMC.Checked Or mnuP100.Checked
        gbTimedFire.Visible = mnu900.Checked
        gbRapidFire.Visible = mnu900.Checked
        lblSlow1.Visible = mnu900.Checked
        lblSlowFire2.Visible = mnu900.Checked
        pbSF1.Visible = mnu900.Checked
        pbSF2.Visible = mnu900.Checked
        pbSF1b.Visible = mnu900.Checked And mnu5Minx2.Checked
        pbSF2b.Visible = mnu900.Checked And mnu5Minx2.Checked
        ' P100 fires its second slow fire string here, and so does NMC's 5-in-5 x 2 (btnGo state 4).
        pbP100Slow2.Visible = mnuP100.Checked Or (mnu900.Checked Or mnuNMC.Checked) And mnu5Minx2.Checked
        lblP100Slow2.Visible = pbP100Slow2.Visible
        gbIntCFMatch.Visible = mnuIntCFPistolMatch.Checked Or mnuZombie.Checked
        gbIntlStdPistol.Visible = mnuIntStdPistolMatch.Checked
        gbIntRapidFire.Visible = mnuIntRapidFireMatch.Checked

        ' Each box cleared here fires its CheckedChanged handler when it was checked, and the
        ' explicit grey images below cover the rest.
        cbNMCTimedAlibi.Checked = False
        cbNMCRapidAlibi.Checked = False
        cbTimed1Alibi.Checked = False
        cbTimed2Alibi.Checked = False
        cbRapid1Alibi.Checked = False
        cbRapid2Alibi.Checked = False
        cbISP_SA.Checked = False
        cbISP_TA.Checked = False
        cbISP_RA.Checked = False
        cbIRFM_8sAlibi.Checked = False
        cbIRFM_6sAlibi.Checked = False
        cbIRFM_4sAlibi.Checked = False

        pbSF1.Image = My.Resources.YellowBall1
        pbSF1b.Image = My.Resources.YellowBall1
        pbSF2.Image = My.Resources.YellowBall1
        pbSF2b.Image = My.Resources.YellowBall1
        pbNMCSF.Image = My.Resources.YellowBall1
        pbP100Slow2.Image = My.Resources.YellowBall1
        pbNMCT1.Image = My.Resources.YellowBall1
        pbNMCT2.Image = My.Resources.YellowBall1
        pbNMCTA.Image = My.Resources.GreyBall1
        pbNMCR1.Image = My.Resources.YellowBall1
        pbNMCR2.Image = My.Resources.YellowBall1
        pbNMCRA.Image = My.Resources.GreyBall1
        pbTFS1.Image = My.Resources.YellowBall1
        pbTFS2.Image = My.Resources.YellowBall1
        pbTFT1A.Image = My.Resources.GreyBall1
        pbTFS3.Image = My.Resources.YellowBall1
        pbTFS4.Image = My.Resources.YellowBall1
        pbTFT2A.Image = My.Resources.GreyBall1
        pbRFS1.Image = My.Resources.YellowBall1
        pbRFS2.Image = My.Resources.YellowBall1
        pbRFT1A.Image = My.Resources.GreyBall1
        pbRFS3.Image = My.Resources.YellowBall1
        pbRFS4.Image = My.Resources.YellowBall1
        pbRFT2A.Image = My.Resources.GreyBall1
        pbISP_Sighter.Image = My.Resources.YellowBall1
        pbISP_S1.Image = My.Resources.YellowBall1
        pbISP_S2.Image = My.Resources.YellowBall1
        pbISP_S3.Image = My.Resources.YellowBall1
        pbISP_S4.Image = My.Resources.YellowBall1
        pbISP_SA.Image = My.Resources.GreyBall1
        pbISP_T1.Image = My.Resources.YellowBall1
        pbISP_T2.Image = My.Resources.YellowBall1
        pbISP_T3.Image = My.Resources.YellowBall1
        pbISP_T4.Image = My.Resources.YellowBall1
        pbISP_TA.Image = My.Resources.GreyBall1
        pbISP_R1.Image = My.Resources.YellowBall1
        pbISP_R2.Image = My.Resources.YellowBall1
        pbISP_R3.Image = My.Resources.YellowBall1
        pbISP_R4.Image = My.Resources.YellowBall1
        pbISP_RA.Image = My.Resources.GreyBall1
        pbIRFM_8SS.Image = My.Resources.YellowBall1
        pbIRFM_8S1.Image = My.Resources.YellowBall1
        pbIRFM_8S2.Image = My.Resources.YellowBall1
        pbIRFM_8SA.Image = My.Resources.GreyBall1
        pbIRFM_6S1.Image = My.Resources.YellowBall1
        pbIRFM_6S2.Image = My.Resources.YellowBall1
        pbIRFM_6SA.Image = My.Resources.GreyBall1
        pbIRFM_4S1.Image = My.Resources.YellowBall1
        pbIRFM_4S2.Image = My.Resources.YellowBall1
        pbIRFM_4SA.Image = My.Resources.GreyBall1
        pbDone.Visible = False

        ' The Center Fire reset, to its precision half, also puts back the Go To text and the
        ' buttons that every course shares; the other courses then take their own state and prep.
        rbICFPrecision.Checked = True
        ' Called directly because setting Checked to a value it already has raises no
        ' CheckedChanged, and the shared button reset inside the handler must run every time.
        rbICFPrecision_CheckedChanged(rbICFPrecision, EventArgs.Empty)
        ' Center Fire is absent from this chain and keeps the ICFPCSight state that the handler
        ' above gave it.
        If mnu900.Checked Then
            MyState = SLOW1
        ElseIf mnuP100.Checked Then
            MyState = SLOW2
        ElseIf mnuNMC.Checked Then
            MyState = SLOW3
        ElseIf mnuIntStdPistolMatch.Checked Then
            MyState = ISPSight
        ElseIf mnuIntRapidFireMatch.Checked Then
            MyState = IRFMSight
        ElseIf mnuZombie.Checked Then
            MyState = ZOMBIEONE
            ' Zombie shows the duello target pictures from the start.
            pbB37.Visible = True
        End If
        cbScream.Visible = mnuZombie.Checked
        ' Standard and Center Fire keep the "5:00" label and "5 Minute Prep" text set by
        ' rbICFPrecision_CheckedChanged; every other course gets a three-minute prep.
        If Not mnuIntStdPistolMatch.Checked And Not mnuIntCFPistolMatch.Checked Then
            lblRemainingTime.Text = "3:00"
            btnPrep.Text = "3 Minute Prep"
        End If
        btnSkipPrep.Text = "Skip Prep"
        btnGo.Visible = True
        btnMasterReset.Visible = True
        btnGoTo.Visible = True
        btnDoneEarly.Visible = False

        HorizontalScale()
        VerticalScale()
    End Sub

    ''' <summary>
    ''' A master reset is the same reset that course changes run.
    ''' </summary>
    Private Sub btnMasterReset_Click(sender As Object, e As EventArgs) Handles btnMasterReset.Click
        Initialze()
    End Sub

    ''' <summary>
    ''' The picker form is shown without waiting, so bolCOMSet records only that it was opened, not
    ''' that a port was chosen. The preset items below use it to open the picker only once.
    ''' </summary>
    Private Sub mnuCOMPort_Click(sender As Object, e As EventArgs) Handles mnuCOMPort.Click
        Dim frmGetPort As New GetComPort
        frmGetPort.Show()
        bolCOMSet = True

    End Sub

    ''' <summary>
    ''' Turns the target to face as the form closes, using the same serial path as a face button
    ''' press.
    ''' </summary>
    Private Sub Form1_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        Face(My.Resources.B37TargetFace)

    End Sub

    ''' <summary>
    ''' Runs the whole prep on the UI thread: the cough audio, then a timed Pause, then the setup
    ''' for the first string. Other buttons are reached only through Pause's DoEvents.
    ''' </summary>
    Private Sub btnPrep_Click(sender As Object, e As EventArgs) Handles btnPrep.Click
        ' The first character of the label, converted to a number, is the prep length in minutes,
        ' e.g. "3:00" gives 3 and Pause then waits 180 seconds.
        Dim PrepTime As Double = lblRemainingTime.Text.Substring(0, 1)

        Pause(1, "")

        'Prep period
        blnInPrep = True
        ' Everything that could start a string or reset the board is locked while prep runs, and
        ' each of these is re-enabled after Pause returns.
        btnGo.Enabled = False
        btnGoTo.Enabled = False
        btnPrep.Enabled = False
        btnMasterReset.Enabled = False
        ' End Prep stays disabled while the blocking cough audio plays and is enabled only once
        ' the timed part begins.
        btnSkipPrep.Enabled = False
        btnSkipPrep.Text = "End Prep"
        btnFace.Enabled = False
        btnEdge.Enabled = False
        blnExitPrep = False

        tsStatus.Text = "In preparation period"

        ' The target faces during prep so shooters can see it.
        Face(My.Resources.B37TargetFace)

        'play prep coughs first
        If mnuIntRapidFireMatch.Checked Then
            My.Computer.Audio.Play(My.Resources.raw_Intl3minPrep, AudioPlayMode.WaitToComplete)
        ElseIf mnuIntStdPistolMatch.Checked Then
            'Play std pistol prep cough
            My.Computer.Audio.Play(My.Resources.raw_Intl5minPrep, AudioPlayMode.WaitToComplete)
        ElseIf mnuIntCFPistolMatch.Checked Then
            If rbICFPrecision.Checked Then
                My.Computer.Audio.Play(My.Resources.raw_Intl5minPrep, AudioPlayMode.WaitToComplete)
            Else
                My.Computer.Audio.Play(My.Resources.raw_Intl3minPrep, AudioPlayMode.WaitToComplete)
            End If
        Else
            'Play "Start Prep" cough
            My.Computer.Audio.Play(My.Resources.raw_StartPrep, AudioPlayMode.WaitToComplete)
        End If

        'start prep timing
        btnSkipPrep.Enabled = True
        ' Returns when the time runs out or when End Prep (blnExitPrep) or Done Early
        ' (blnDoneEarly) is used.
        Pause(PrepTime * 60, "In Prep: ")

        ' On an early end, btnSkipPrep_Click has already played the prep-over call, so it is not
        ' played twice.
        If blnExitPrep = False Then
            My.Computer.Audio.Play(My.Resources.raw_PrepOver, AudioPlayMode.WaitToComplete)
        End If

        btnGo.Enabled = True
        btnGoTo.Enabled = True
        btnPrep.Visible = False
        btnSkipPrep.Visible = False
        ' Cleared here so the next Pause, for the first string, is not cut short by a leftover End
        ' Prep.
        blnExitPrep = False
        btnFace.Enabled = True
        btnEdge.Enabled = True
        btnMasterReset.Enabled = True

        ' A green ball marks the string that comes next. Standard and Rapid Fire are chosen by
        ' MyState, while every course not named here turns the NMC slow-fire ball green.
        If mnu900.Checked Then
            'if we have sighters on slow fire...
            pbSF1.Image = My.Resources.GreenBall1
            pbNMCSF.Image = My.Resources.YellowBall1
        ElseIf mnuIntCFPistolMatch.Checked Then
            pbIPCSighters.Image = My.Resources.GreenBall1
        ElseIf MyState = ISPSight Then
            pbISP_Sighter.Image = My.Resources.GreenBall1
        ElseIf MyState = IRFMSight Then
            pbIRFM_8SS.Image = My.Resources.GreenBall1

        Else
            pbSF1.Image = My.Resources.GreyBall1
            pbNMCSF.Image = My.Resources.GreenBall1
        End If
        'reset the button and time count

        tsStatus.Text = "Ready"

        ' The label is set to the first string's time: blank for Center Fire rapid, 8 s for Rapid
        ' Fire, 2:30 for Standard, and 5 or 10 minutes by the slow-fire menu otherwise.
        If MyState = ICFRFSight Then
            lblRemainingTime.Text = ""
        ElseIf MyState = IRFMSight Then
            lblRemainingTime.Text = "0:08"
        ElseIf MyState = ISPSight Then
            lblRemainingTime.Text = "2:30"
        ElseIf mnu5MinSlowFire.Checked Or mnu5Minx2.Checked Or MyState = ICFPCSight Then
            lblRemainingTime.Text = "5:00"
        Else
            lblRemainingTime.Text = "10:00"
        End If

        btnSkipPrep.Text = "Skip Prep"
        blnInPrep = False

    End Sub

    ''' <summary>
    ''' Before prep this skips it and enables Go. During prep the caption reads "End Prep", and this
    ''' handler runs nested inside btnPrep_Click's Pause, which returns once blnExitPrep is set.
    ''' </summary>
    Private Sub btnSkipPrep_Click(sender As Object, e As EventArgs) Handles btnSkipPrep.Click
        If Not blnInPrep Then
            btnGo.Enabled = True
            btnGoTo.Enabled = True
            btnPrep.Visible = False
            btnSkipPrep.Visible = False

        Else
            If MsgBox("Are you sure you want to abort the Preparation Period?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                blnExitPrep = True
                My.Computer.Audio.Play(My.Resources.raw_PrepOver, AudioPlayMode.WaitToComplete)
            End If

        End If
        ' This marks the next string green the way btnPrep_Click does, but it chooses by course
        ' menu, with NMC and P100 named on their own.
        If mnu900.Checked Then
            pbSF1.Image = My.Resources.GreenBall1
            pbNMCSF.Image = My.Resources.YellowBall1
        ElseIf mnuNMC.Checked Then
            pbSF1.Image = My.Resources.GreyBall1
            pbNMCSF.Image = My.Resources.GreenBall1
        ElseIf mnuP100.Checked Then
            pbSF1.Image = My.Resources.GreyBall1
            pbNMCSF.Image = My.Resources.GreenBall1
        ElseIf mnuIntCFPistolMatch.Checked Then
            pbIPCSighters.Image = My.Resources.GreenBall1
        ElseIf mnuIntStdPistolMatch.Checked Then
            pbISP_Sighter.Image = My.Resources.GreenBall1
        ElseIf mnuIntRapidFireMatch.Checked Then
            pbIRFM_8SS.Image = My.Resources.GreenBall1

        Else

        End If

        If MyState = ICFRFSight Then
            lblRemainingTime.Text = ""
        ElseIf MyState = IRFMSight Then
            lblRemainingTime.Text = "0:08"
        ElseIf mnuIntStdPistolMatch.Checked Then
            lblRemainingTime.Text = "2:30"
        ElseIf mnu5MinSlowFire.Checked Or mnu5Minx2.Checked Or MyState = ICFPCSight Then
            lblRemainingTime.Text = "5:00"
        Else
            lblRemainingTime.Text = "10:00"
        End If
    End Sub

    ''' <summary>
    ''' This handler is raised when the precision button becomes checked and also when it becomes
    ''' unchecked. Checked gives the five-minute precision stage; unchecked gives the three-minute
    ''' rapid stage with the duello pictures and alibi shown.
    ''' </summary>
    Private Sub rbICFPrecision_CheckedChanged(sender As Object, e As EventArgs) Handles rbICFPrecision.CheckedChanged
        If rbICFPrecision.Checked Then
            lblRemainingTime.Text = "5:00"
            btnPrep.Text = "5 Minute Prep"
            MyState = ICFPCSight
            pbB37.Visible = False
            pbDuelloAlibi.Visible = False
            cbDuelloAlibi.Visible = False
        Else
            lblRemainingTime.Text = "3:00"
            btnPrep.Text = "3 Minute Prep"
            MyState = ICFRFSight
            pbB37.Visible = True
            pbDuelloAlibi.Visible = True
            cbDuelloAlibi.Visible = True
        End If
        ' The Center Fire balls and the duello alibi are reset whichever half is chosen.
        pbIPCSighters.Image = My.Resources.YellowBall1
        pbIPCS1.Image = My.Resources.YellowBall1
        pbIPCS2.Image = My.Resources.YellowBall1
        pbIPCS3.Image = My.Resources.YellowBall1
        pbIPCS4.Image = My.Resources.YellowBall1
        pbIPCS5.Image = My.Resources.YellowBall1
        pbIPCS6.Image = My.Resources.YellowBall1
        cbDuelloAlibi.Checked = False
        pbDuelloAlibi.Image = My.Resources.GreyBall1

        ' These controls are shared by every course, which is why Initialze runs this handler on
        ' each reset.
        btnGoTo.Text = "Go To..."
        btnPause.Visible = False
        btnPause.Text = "Pause"
        btnEdge.Enabled = True
        btnFace.Enabled = True
        btnEdge.Visible = True
        btnFace.Visible = True
        btnGo.Enabled = False
        btnPrep.Visible = True
        btnPrep.Enabled = True
        btnSkipPrep.Visible = True
        btnSkipPrep.Enabled = True

    End Sub

    ''' <summary>
    ''' A checked alibi box turns its ball the same yellow that Initialze gives string balls;
    ''' clearing it turns the ball grey again. The alibi handlers below follow the same pattern.
    ''' </summary>
    Private Sub cbDuelloAlibi_CheckedChanged(sender As Object, e As EventArgs) Handles cbDuelloAlibi.CheckedChanged
        If cbDuelloAlibi.Checked Then
            pbDuelloAlibi.Image = My.Resources.YellowBall1
        Else
            pbDuelloAlibi.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbIRFM_4sAlibi_CheckedChanged(sender As Object, e As EventArgs) Handles cbIRFM_4sAlibi.CheckedChanged
        If cbIRFM_4sAlibi.Checked Then
            pbIRFM_4SA.Image = My.Resources.YellowBall1
        Else
            pbIRFM_4SA.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbIRFM_6sAlibi_CheckedChanged(sender As Object, e As EventArgs) Handles cbIRFM_6sAlibi.CheckedChanged
        If cbIRFM_6sAlibi.Checked Then
            pbIRFM_6SA.Image = My.Resources.YellowBall1
        Else
            pbIRFM_6SA.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbIRFM_8sAlibi_CheckedChanged(sender As Object, e As EventArgs) Handles cbIRFM_8sAlibi.CheckedChanged
        If cbIRFM_8sAlibi.Checked Then
            pbIRFM_8SA.Image = My.Resources.YellowBall1
        Else
            pbIRFM_8SA.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbNMCRapidAlibi_CheckedChanged(sender As Object, e As EventArgs) Handles cbNMCRapidAlibi.CheckedChanged
        If cbNMCRapidAlibi.Checked Then
            pbNMCRA.Image = My.Resources.YellowBall1
        Else
            pbNMCRA.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbNMCTimedAlibi_CheckedChanged(sender As Object, e As EventArgs) Handles cbNMCTimedAlibi.CheckedChanged
        If cbNMCTimedAlibi.Checked Then
            pbNMCTA.Image = My.Resources.YellowBall1
        Else
            pbNMCTA.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbRapid1Alibi_CheckedChanged(sender As Object, e As EventArgs) Handles cbRapid1Alibi.CheckedChanged
        If cbRapid1Alibi.Checked Then
            pbRFT1A.Image = My.Resources.YellowBall1
        Else
            pbRFT1A.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbRapid2Alibi_CheckedChanged(sender As Object, e As EventArgs) Handles cbRapid2Alibi.CheckedChanged
        If cbRapid2Alibi.Checked Then
            pbRFT2A.Image = My.Resources.YellowBall1
        Else
            pbRFT2A.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbTimed1Alibi_CheckedChanged(sender As Object, e As EventArgs) Handles cbTimed1Alibi.CheckedChanged
        If cbTimed1Alibi.Checked Then
            pbTFT1A.Image = My.Resources.YellowBall1
        Else
            pbTFT1A.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbTimed2Alibi_CheckedChanged(sender As Object, e As EventArgs) Handles cbTimed2Alibi.CheckedChanged
        If cbTimed2Alibi.Checked Then
            pbTFT2A.Image = My.Resources.YellowBall1
        Else
            pbTFT2A.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbISP_RA_CheckedChanged(sender As Object, e As EventArgs) Handles cbISP_RA.CheckedChanged
        If cbISP_RA.Checked Then
            pbISP_RA.Image = My.Resources.YellowBall1
        Else
            pbISP_RA.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbISP_SA_CheckedChanged(sender As Object, e As EventArgs) Handles cbISP_SA.CheckedChanged
        If cbISP_SA.Checked Then
            pbISP_SA.Image = My.Resources.YellowBall1
        Else
            pbISP_SA.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub cbISP_TA_CheckedChanged(sender As Object, e As EventArgs) Handles cbISP_TA.CheckedChanged
        If cbISP_TA.Checked Then
            pbISP_TA.Image = My.Resources.YellowBall1
        Else
            pbISP_TA.Image = My.Resources.GreyBall1
        End If

    End Sub

    Private Sub mnuFastPrep_Click(sender As Object, e As EventArgs) Handles mnuFastPrep.Click
        If mnuFastPrep.Checked Then mnuFastPrep.Checked = False Else mnuFastPrep.Checked = True
    End Sub

    ''' <summary>
    ''' The check mark is read by btnDoneEarly_Click, where it leaves out the cease-fire call.
    ''' </summary>
    Private Sub mnu50yardTurn_Click(sender As Object, e As EventArgs) Handles mnu50yardTurn.Click
        mnu50yardTurn.Checked = Not mnu50yardTurn.Checked
    End Sub

    ''' <summary>
    ''' RZ and NRZ are kept mutually exclusive; Edge and Face read only tsmRZ to pick one frame or
    ''' two.
    ''' </summary>
    Private Sub tsmRZ_Click(sender As Object, e As EventArgs) Handles tsmRZ.Click
        tsmRZ.Checked = True
        tsmNRZ.Checked = False
    End Sub

    Private Sub tsmNRZ_Click(sender As Object, e As EventArgs) Handles tsmNRZ.Click
        tsmRZ.Checked = False
        tsmNRZ.Checked = True
    End Sub

    ''' <summary>
    ''' Preset: opens the port picker if it was never opened, then selects NRZ turns, the 50-yard
    ''' turn, ten-minute slow fire and the 900 course. The slow-fire choice is made before the
    ''' course click.
    ''' </summary>
    Private Sub tsmERCRim_Click(sender As Object, e As EventArgs) Handles tsmERCRim.Click

        If Not bolCOMSet Then mnuCOMPort_Click(sender, e)
        tsmNRZ_Click(sender, e)
        mnu50yardTurn.Checked = True
        mnu10MinSlowFire_Click(sender, e)
        mnu900_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Same preset as tsmERCRim_Click except that slow fire is two five-minute strings.
    ''' </summary>
    Private Sub tsmERCCF_Click(sender As Object, e As EventArgs) Handles tsmERCCF.Click
        If Not bolCOMSet Then mnuCOMPort_Click(sender, e)
        tsmNRZ_Click(sender, e)
        mnu50yardTurn.Checked = True
        mnu5Minx2_Click(sender, e)
        mnu900_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same as tsmERCRim_Click but with RZ turns and the 50-yard turn cleared.
    ''' </summary>
    Private Sub tsmASC900_Click(sender As Object, e As EventArgs) Handles tsmASC900.Click
        If Not bolCOMSet Then mnuCOMPort_Click(sender, e)
        tsmRZ_Click(sender, e)
        mnu50yardTurn.Checked = False
        mnu10MinSlowFire_Click(sender, e)
        mnu900_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The Zombie preset selects RZ turns, clears the 50-yard turn and then picks the Zombie
    ''' course.
    ''' </summary>
    Private Sub tsmZombie_Click(sender As Object, e As EventArgs) Handles tsmZombie.Click
        If Not bolCOMSet Then mnuCOMPort_Click(sender, e)
        tsmRZ_Click(sender, e)
        mnu50yardTurn.Checked = False
        mnuZombie_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Disposes the designer's component container only on an explicit dispose, then always lets
    ''' the base form dispose itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
