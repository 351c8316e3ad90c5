Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each marker handler has one Handles clause and one fixed label. Handles needs the control
    ''' field to be declared WithEvents. Assigning a new control to that field rewires the handler
    ''' automatically.
    ''' </summary>
    Private Sub pbSF2b_Click(sender As Object, e As EventArgs) Handles pbSF2b.Click

        ' The text is overwritten rather than appended, so the marker clicked last decides the
        ' label: clicking pbSF2b and then pbIPCS1 leaves "Go To String 1".
        btnGoTo.Text = "Go To Slow Fire 2 part 2"

    End Sub

    ''' <summary>
    ''' This is the only handler here whose label depends on a field rather than a fixed literal:
    ''' with strNMC set to "X" the button reads "Go To X Slow Fire", and if strNMC is Nothing the
    ''' &amp; operator joins it as empty text instead of throwing.
    ''' </summary>
    Private Sub pbNMCSF_Click(sender As Object, e As EventArgs) Handles pbNMCSF.Click

        ' The label is rebuilt on each click. A later change to strNMC appears only after this
        ' marker is clicked again, not on a button that is already labelled.
        btnGoTo.Text = "Go To " & strNMC & " Slow Fire"

    End Sub

    ''' <summary>
    ''' pbIPCS1 through pbIPCS6 form a run whose labels differ only by the digit, and no handler
    ''' computes that digit, so another string needs its own marker, handler and literal.
    ''' </summary>
    Private Sub pbIPCS1_Click(sender As Object, e As EventArgs) Handles pbIPCS1.Click

        ' Apart from pbNMCSF, each handler's only effect is this assignment, so two markers given
        ' the same literal would be indistinguishable by the button text alone.
        btnGoTo.Text = "Go To String 1"

    End Sub

    Private Sub pbIPCS2_Click(sender As Object, e As EventArgs) Handles pbIPCS2.Click

        btnGoTo.Text = "Go To String 2"

    End Sub

    Private Sub pbIPCS3_Click(sender As Object, e As EventArgs) Handles pbIPCS3.Click

        btnGoTo.Text = "Go To String 3"

    End Sub

    Private Sub pbIPCS4_Click(sender As Object, e As EventArgs) Handles pbIPCS4.Click

        btnGoTo.Text = "Go To String 4"

    End Sub

    Private Sub pbIPCS5_Click(sender As Object, e As EventArgs) Handles pbIPCS5.Click

        btnGoTo.Text = "Go To String 5"

    End Sub

    Private Sub pbIPCS6_Click(sender As Object, e As EventArgs) Handles pbIPCS6.Click

        btnGoTo.Text = "Go To String 6"

    End Sub

    ''' <summary>
    ''' The pbISP handlers cover three series named S, T and R, each with strings 1 to 4 plus an
    ''' alibi marked by the A suffix; only the S series labels its strings as "150s", while T and R
    ''' use "Timed Fire" and "Rapid Fire".
    ''' </summary>
    Private Sub pbISP_S1_Click(sender As Object, e As EventArgs) Handles pbISP_S1.Click

        btnGoTo.Text = "Go To 150s String 1"

    End Sub

    Private Sub pbISP_S2_Click(sender As Object, e As EventArgs) Handles pbISP_S2.Click

        btnGoTo.Text = "Go To 150s String 2"

    End Sub

    Private Sub pbISP_S3_Click(sender As Object, e As EventArgs) Handles pbISP_S3.Click

        btnGoTo.Text = "Go To 150s String 3"

    End Sub

    Private Sub pbISP_S4_Click(sender As Object, e As EventArgs) Handles pbISP_S4.Click

        btnGoTo.Text = "Go To 150s String 4"

    End Sub

    ''' <summary>
    ''' Handlers whose names end in A produce "Alibi String" labels instead of a number, for example
    ''' pbISP_SA gives "Go To 150s Alibi String".
    ''' </summary>
    Private Sub pbISP_SA_Click(sender As Object, e As EventArgs) Handles pbISP_SA.Click

        btnGoTo.Text = "Go To 150s Alibi String"

    End Sub

    Private Sub pbISP_T1_Click(sender As Object, e As EventArgs) Handles pbISP_T1.Click

        btnGoTo.Text = "Go To Timed Fire String 1"

    End Sub

    Private Sub pbISP_T2_Click(sender As Object, e As EventArgs) Handles pbISP_T2.Click

        btnGoTo.Text = "Go To Timed Fire String 2"

    End Sub

    Private Sub pbISP_T3_Click(sender As Object, e As EventArgs) Handles pbISP_T3.Click

        btnGoTo.Text = "Go To Timed Fire String 3"

    End Sub

    Private Sub pbISP_T4_Click(sender As Object, e As EventArgs) Handles pbISP_T4.Click

        btnGoTo.Text = "Go To Timed Fire String 4"

    End Sub

    Private Sub pbISP_TA_Click(sender As Object, e As EventArgs) Handles pbISP_TA.Click

        btnGoTo.Text = "Go To Timed Fire Alibi String"

    End Sub

    Private Sub pbISP_R1_Click(sender As Object, e As EventArgs) Handles pbISP_R1.Click

        btnGoTo.Text = "Go To Rapid Fire String 1"

    End Sub

    Private Sub pbISP_R2_Click(sender As Object, e As EventArgs) Handles pbISP_R2.Click

        btnGoTo.Text = "Go To Rapid Fire String 2"

    End Sub

    Private Sub pbISP_R3_Click(sender As Object, e As EventArgs) Handles pbISP_R3.Click

        btnGoTo.Text = "Go To Rapid Fire String 3"

    End Sub

    Private Sub pbISP_R4_Click(sender As Object, e As EventArgs) Handles pbISP_R4.Click

        btnGoTo.Text = "Go To Rapid Fire String 4"

    End Sub

    Private Sub pbISP_RA_Click(sender As Object, e As EventArgs) Handles pbISP_RA.Click

        btnGoTo.Text = "Go To Rapid Fire Alibi String"

    End Sub

    ''' <summary>
    ''' In the pbIRFM names the seconds come first and the string marker last, so 4SA maps to "Go To
    ''' 4 Second Alibi String".
    ''' </summary>
    Private Sub pbIRFM_4SA_Click(sender As Object, e As EventArgs) Handles pbIRFM_4SA.Click

        btnGoTo.Text = "Go To 4 Second Alibi String"

    End Sub

    Private Sub pbIRFM_6SA_Click(sender As Object, e As EventArgs) Handles pbIRFM_6SA.Click

        btnGoTo.Text = "Go To 6 Second Alibi String"

    End Sub

    Private Sub pbIRFM_8SA_Click(sender As Object, e As EventArgs) Handles pbIRFM_8SA.Click

        btnGoTo.Text = "Go To 8 Second Alibi String"

    End Sub

    ''' <summary>
    ''' The 2 handlers appear before the 1 handlers, but the order in the file has no effect because
    ''' each Handles clause binds to its own control; 4S2 becomes "Go To Second 4 Second String",
    ''' with the ordinal leading the label.
    ''' </summary>
    Private Sub pbIRFM_4S2_Click(sender As Object, e As EventArgs) Handles pbIRFM_4S2.Click

        btnGoTo.Text = "Go To Second 4 Second String"

    End Sub

    Private Sub pbIRFM_4S1_Click(sender As Object, e As EventArgs) Handles pbIRFM_4S1.Click

        btnGoTo.Text = "Go To First 4 Second String"

    End Sub

    Private Sub pbIRFM_6S2_Click(sender As Object, e As EventArgs) Handles pbIRFM_6S2.Click

        btnGoTo.Text = "Go To Second 6 Second String"

    End Sub

    Private Sub pbIRFM_6S1_Click(sender As Object, e As EventArgs) Handles pbIRFM_6S1.Click

        btnGoTo.Text = "Go To First 6 Second String"

    End Sub

    Private Sub pbIRFM_8S2_Click(sender As Object, e As EventArgs) Handles pbIRFM_8S2.Click

        btnGoTo.Text = "Go To Second 8 Second String"

    End Sub

    Private Sub pbIRFM_8S1_Click(sender As Object, e As EventArgs) Handles pbIRFM_8S1.Click

        btnGoTo.Text = "Go To First 8 Second String"

    End Sub

    ''' <summary>
    ''' This handler produces the only Duello label in this file, and there is no numbered Duello
    ''' string handler alongside it.
    ''' </summary>
    Private Sub pbDuelloAlibi_Click(sender As Object, e As EventArgs) Handles pbDuelloAlibi.Click

        btnGoTo.Text = "Go To Duello Alibi String"

    End Sub

End Class
