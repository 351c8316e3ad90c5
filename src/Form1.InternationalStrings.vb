' Runs single strings of several shooting courses as scripted timelines on the form. Each Do
' method plays the announcement picked by its state argument, then steps through load, attention,
' face, edge and stop/unload phases using Pause, Edge, Face and audio cues. Every sound uses
' WaitToComplete, so each clip blocks until it ends and its length adds to the time set by the
' Pause calls. All four methods hide the pause button and hide and disable the edge and face
' buttons at the start, then show and enable the edge and face buttons again at the end. Firing
' times are fixed numbers plus the form's AddFaceTime, and only the two long-string methods use
' blnDoneEarly with btnDoneEarly.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plays the announcement for CurrentState, waits through a 60-second load period, then shows
    ''' the target face for an 8, 6 or 4 second string before the stop and unload commands.
    ''' </summary>
    Private Sub DoIRFM(ByVal CurrentState As Integer)
        tsStatus.Text = "This will be your next string"

        ' The pause button is hidden and its caption reset, so it starts from the same state
        ' whatever the previous string left behind.
        btnPause.Visible = False
        btnPause.Text = "Pause"

        ' Manual edge and face buttons are disabled and hidden for the whole sequence, so the
        ' target can't be turned by hand mid-string; the last lines of the method restore them.
        btnEdge.Enabled = False
        btnFace.Enabled = False

        btnEdge.Visible = False
        btnFace.Visible = False

        Pause(0.1)

        ' At most one announcement plays; a state matching none of the branches plays nothing but
        ' still runs the full load, fire and unload sequence.
        If CurrentState = IRFMSight Then
            My.Computer.Audio.Play(My.Resources.raw_IRF8Ssighter, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = IRFM8S1 Then
            My.Computer.Audio.Play(My.Resources.raw_IRF8String1, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = IRFM8S2 Then
            My.Computer.Audio.Play(My.Resources.raw_IRF8String2, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = IRFM8SA Then
            My.Computer.Audio.Play(My.Resources.raw_IRF8Alibi, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = IRFM6S1 Then
            My.Computer.Audio.Play(My.Resources.raw_IRF6String1, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = IRFM6S2 Then
            My.Computer.Audio.Play(My.Resources.raw_IRF6String2, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = IRFM6SA Then
            My.Computer.Audio.Play(My.Resources.raw_IRF6Alibi, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = IRFM4S1 Then
            My.Computer.Audio.Play(My.Resources.raw_IRF4String1, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = IRFM4S2 Then
            My.Computer.Audio.Play(My.Resources.raw_IRF4String2, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = IRFM4SA Then
            My.Computer.Audio.Play(My.Resources.raw_IRF4Alibi, AudioPlayMode.WaitToComplete)
        End If

        ' Pause(3) plus the Pause(0.1) below gives about 3.1 seconds between the end of the
        ' announcement clip and the load command.
        Pause(3)
        tsStatus.Text = "Load..."
        Pause(0.1)

        My.Computer.Audio.Play(My.Resources.raw_Intl_load, AudioPlayMode.WaitToComplete)
        ' The load period is a fixed 60 seconds here, with no shortened option like the one in
        ' DoDuello.
        Pause(60, "Load...")

        tsStatus.Text = "Attention..."
        Pause(0.1)

        Edge()

        My.Computer.Audio.Play(My.Resources.raw_Intl_attention, AudioPlayMode.WaitToComplete)
        ' Seven seconds pass between the end of the attention clip and the face turn.
        Pause(7)

        Face(My.Resources.B37TargetFace)

        ' The horn sounds only when its menu item is checked, and because it blocks, its clip
        ' length falls before the firing pause starts.
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)

        tsStatus.Text = "Firing..."

        ' The firing time comes from MyState, not the CurrentState argument, and relies on the
        ' constant order: 8-second states at or below IRFM8SA, then 6-second states up to IRFM6SA,
        ' then the rest at 4 seconds. For example, a 6-second state with AddFaceTime 1 gives
        ' Pause(7).
        If MyState <= IRFM8SA Then
            Pause(8 + AddFaceTime, "8 Second String")
        ElseIf MyState <= IRFM6SA Then
            Pause(6 + AddFaceTime, "6 Second String")
        Else
            Pause(4 + AddFaceTime, "4 Second String")
        End If
        ' Edge and the closing horn come only after the full firing pause has elapsed.
        Edge()
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)

        tsStatus.Text = "Stop, Unload"

        My.Computer.Audio.Play(My.Resources.raw_Intl_stop, AudioPlayMode.WaitToComplete)
        Pause(2)
        My.Computer.Audio.Play(My.Resources.raw_Intl_unload, AudioPlayMode.WaitToComplete)

        ' Manual target buttons are restored only after the unload clip has finished playing.
        btnEdge.Enabled = True
        btnFace.Enabled = True

        btnEdge.Visible = True
        btnFace.Visible = True

    End Sub

    ''' <summary>
    ''' Follows the same load, attention, face and unload timeline as DoIRFM for slow, timed and
    ''' rapid strings chosen by CurrentState; only the slow group offers the Done Early button.
    ''' </summary>
    Private Sub DoISP(ByVal CurrentState As Integer)

        tsStatus.Text = "This will be your next string"

        btnPause.Visible = False
        btnPause.Text = "Pause"

        btnEdge.Enabled = False
        btnFace.Enabled = False

        btnEdge.Visible = False
        btnFace.Visible = False

        Pause(0.1)

        ' The ISPSA branch plays nothing, so that state goes straight to the load phase.
        If CurrentState = ISPSight Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_150SlowSighter, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPS1 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_150SlowFirst, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPS2 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_150SlowSecond, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPS3 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_150SlowThird, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPS4 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_150SlowFourth, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPSA Then
        ElseIf CurrentState = ISPT1 Then
            My.Computer.Audio.Play(My.Resources.raw_FirstStringTimedFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPT2 Then
            My.Computer.Audio.Play(My.Resources.raw_SecondStringTimedFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPT3 Then
            My.Computer.Audio.Play(My.Resources.raw_ThirdStringTimedFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPT4 Then
            My.Computer.Audio.Play(My.Resources.raw_FourthStringTimedFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPTA Then
            My.Computer.Audio.Play(My.Resources.raw_TimedFireAlibi, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPR1 Then
            My.Computer.Audio.Play(My.Resources.raw_FirstStringRapidFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPR2 Then
            My.Computer.Audio.Play(My.Resources.raw_SecondStringRapidFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPR3 Then
            My.Computer.Audio.Play(My.Resources.raw_ThirdStringRapidFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPR4 Then
            My.Computer.Audio.Play(My.Resources.raw_FourthStringRapidFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ISPRA Then
            My.Computer.Audio.Play(My.Resources.raw_RapidAlibi, AudioPlayMode.WaitToComplete)

        End If

        Pause(3)
        tsStatus.Text = "Load..."
        Pause(0.1)

        My.Computer.Audio.Play(My.Resources.raw_Intl_load, AudioPlayMode.WaitToComplete)
        Pause(60, "Load...")

        tsStatus.Text = "Attention..."
        Pause(0.1)

        Edge()

        My.Computer.Audio.Play(My.Resources.raw_Intl_attention, AudioPlayMode.WaitToComplete)
        Pause(7)

        Face(My.Resources.B37TargetFace)

        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)

        tsStatus.Text = "Firing..."

        ' As in DoIRFM, the group is picked from MyState by constant order: states up to ISPSA get
        ' 150 seconds, up to ISPTA 20, all others 10, each plus AddFaceTime. With AddFaceTime 2 a
        ' timed string waits 22 seconds.
        If MyState <= ISPSA Then
            ' The flag is cleared before the button appears, so a press left over from an earlier
            ' string can't end this one at once.
            blnDoneEarly = False
            btnDoneEarly.Visible = True
            Pause(150 + AddFaceTime, "150 Second String")
            btnDoneEarly.Visible = False
            ' Cleared again, as DoIt and DoInternational do, so a Done Early press does not cut the
            ' next strings' waits short.
            blnDoneEarly = False
        ElseIf MyState <= ISPTA Then
            Pause(20 + AddFaceTime, "Timed Fire String")
        Else
            Pause(10 + AddFaceTime, "Rapid Fire String")
        End If
        Edge()
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)

        tsStatus.Text = "Stop, Unload"

        My.Computer.Audio.Play(My.Resources.raw_Intl_stop, AudioPlayMode.WaitToComplete)
        Pause(2)
        My.Computer.Audio.Play(My.Resources.raw_Intl_unload, AudioPlayMode.WaitToComplete)

        btnEdge.Enabled = True
        btnFace.Enabled = True

        btnEdge.Visible = True
        btnFace.Visible = True

    End Sub
    ''' <summary>
    ''' Runs one precision string: announcement, 60-second load, attention, then a 300-second face
    ''' during which the Done Early button is shown.
    ''' </summary>
    Private Sub DoInternational(ByVal CurrentState As Integer)

        tsStatus.Text = "This will be your next string"

        btnPause.Visible = False
        btnPause.Text = "Pause"

        btnEdge.Enabled = False
        btnFace.Enabled = False

        btnEdge.Visible = False
        btnFace.Visible = False


        Pause(0.1)

        If CurrentState = ICFPCSight Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_PrecisionSighter, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFPC1 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_PrecisionFirst, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFPC2 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_PrecisionSecond, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFPC3 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_PrecisionThird, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFPC4 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_PrecisionFourth, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFPC5 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_PrecisionFifth, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFPC6 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_PrecisionSixth, AudioPlayMode.WaitToComplete)
        End If
        ' Pause(1.9) plus the Pause(0.1) below makes 2 seconds, shorter than the 3.1 used after
        ' the announcement in DoIRFM and DoISP.
        Pause(1.9)
        tsStatus.Text = "Load..."
        Pause(0.1)

        My.Computer.Audio.Play(My.Resources.raw_Intl_load, AudioPlayMode.WaitToComplete)
        Pause(60, "Load...")

        tsStatus.Text = "Attention..."
        Pause(0.1)

        Edge()

        My.Computer.Audio.Play(My.Resources.raw_Intl_attention, AudioPlayMode.WaitToComplete)
        Pause(7)

        ' Clearing the flag before showing the button keeps a stale press from cutting this string
        ' short.
        blnDoneEarly = False

        btnDoneEarly.Visible = True
        Face(My.Resources.B37TargetFace)

        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)

        tsStatus.Text = "Firing..."
        ' A fixed 300 seconds with no AddFaceTime, unlike the firing pauses in the other three
        ' methods.
        Pause(300, "Precision Course")
        Edge()
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)


        ' Reset and hidden after the edge, so the next string starts with the flag clear and the
        ' button gone.
        blnDoneEarly = False
        btnDoneEarly.Visible = False


        ' One second separates the closing horn from the stop command.
        Pause(1)

        tsStatus.Text = "Stop, Unload"

        My.Computer.Audio.Play(My.Resources.raw_Intl_stop, AudioPlayMode.WaitToComplete)
        Pause(2)
        My.Computer.Audio.Play(My.Resources.raw_Intl_unload, AudioPlayMode.WaitToComplete)

        btnEdge.Enabled = True
        btnFace.Enabled = True

        btnEdge.Visible = True
        btnFace.Visible = True

    End Sub

    ''' <summary>
    ''' Runs a five-shot sequence: after the announcement and load, the face turns five times, each
    ''' for 3.1 seconds plus AddFaceTime, showing a different numbered face image each time.
    ''' </summary>
    Private Sub DoDuello(ByVal CurrentState As Integer)

        tsStatus.Text = "This will be your next string"

        btnPause.Visible = False
        btnPause.Text = "Pause"

        btnEdge.Enabled = False
        btnFace.Enabled = False

        btnEdge.Visible = False
        btnFace.Visible = False


        Pause(0.1)

        If CurrentState = ICFRFSight Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_RapidSighter, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFRF1 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_RapidFirst, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFRF2 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_RapidSecond, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFRF3 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_RapidThird, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFRF4 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_RapidFourth, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFRF5 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_RapidFifth, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFRF6 Then
            My.Computer.Audio.Play(My.Resources.raw_Intl_RapidSixth, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ICFRPA Then
            My.Computer.Audio.Play(My.Resources.raw_IntRapidFire, AudioPlayMode.WaitToComplete)
        ElseIf CurrentState = ZOMBIEONE Or CurrentState = ZOMBIETWO Then
            If cbScream.Checked = True Then
                My.Computer.Audio.Play(My.Resources.Scream, AudioPlayMode.WaitToComplete)
            Else
                My.Computer.Audio.Play(My.Resources.raw_ZombieReady, AudioPlayMode.WaitToComplete)
            End If
        End If
        Pause(1.9)
        tsStatus.Text = "Load..."
        Pause(0.1)

        My.Computer.Audio.Play(My.Resources.raw_Intl_load, AudioPlayMode.WaitToComplete)
        ' Either fast prep or the zombie menu item cuts the load wait from 60 to 5 seconds.
        If mnuFastPrep.Checked = True Or mnuZombie.Checked = True Then
            Pause(5, "Load...")
        Else
            Pause(60, "Load...")
        End If

        tsStatus.Text = "Attention..."
        Pause(0.1)

        Edge()

        My.Computer.Audio.Play(My.Resources.raw_Intl_attention, AudioPlayMode.WaitToComplete)
        ' The status shows the coming shot number during the edge wait, before the face turns.
        tsStatus.Text = "Duello Shot 1"


        Pause(7)

        Face(My.Resources.B37TargetFace1)

        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)

        ' Face time per shot is 3.1 seconds plus AddFaceTime; with AddFaceTime 1 each shot lasts
        ' 4.1 seconds.
        Pause(3.1 + AddFaceTime)
        Edge()
        ' A double horn clip marks each edge, distinct from the single horn played at each face.
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources.raw_DoubleHorn2, AudioPlayMode.WaitToComplete)
        tsStatus.Text = "Duello Shot 2"


        ' Later shots wait 6.9 seconds on edge instead of 7, not counting the length of the
        ' blocking horn clips played around them.
        Pause(6.9)
        Face(My.Resources.B37TargetFace2)
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)
        Pause(3.1 + AddFaceTime)
        Edge()
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources.raw_DoubleHorn2, AudioPlayMode.WaitToComplete)
        tsStatus.Text = "Duello Shot 3"

        Pause(6.9)
        Face(My.Resources.B37TargetFace3)
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)
        Pause(3.1 + AddFaceTime)
        Edge()
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources.raw_DoubleHorn2, AudioPlayMode.WaitToComplete)
        tsStatus.Text = "Duello Shot 4"

        Pause(6.9)
        Face(My.Resources.B37TargetFace4)
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)
        Pause(3.1 + AddFaceTime)
        Edge()
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources.raw_DoubleHorn2, AudioPlayMode.WaitToComplete)
        tsStatus.Text = "Duello Shot 5"


        Pause(6.9)
        Face(My.Resources.B37TargetFace5)
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources._11_horn, AudioPlayMode.WaitToComplete)
        Pause(3.1 + AddFaceTime)
        Edge()
        If mnuHornOn.Checked = True Then My.Computer.Audio.Play(My.Resources.raw_DoubleHorn2, AudioPlayMode.WaitToComplete)


        ' One second passes after the fifth shot's edge before the stop command.
        Pause(1)

        tsStatus.Text = "Stop, Unload"

        My.Computer.Audio.Play(My.Resources.raw_Intl_stop, AudioPlayMode.WaitToComplete)
        Pause(2)
        My.Computer.Audio.Play(My.Resources.raw_Intl_unload, AudioPlayMode.WaitToComplete)

        ' The edge and face buttons are restored only after the unload clip has finished playing.
        btnEdge.Enabled = True
        btnFace.Enabled = True

        btnEdge.Visible = True
        btnFace.Visible = True

    End Sub


End Class
