' Lets the user pick a serial port from those the machine reports and passes the choice back to
' Form1. When the dialog is shown it lists the ports and preselects the one Form1 already holds.
' OK stores the selection in Form1 and reveals its Edge and Face buttons.
Partial Public Class GetComPort
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim ComPortName As String
        ComPortName = lbComPorts.SelectedItem.ToString

        Form1.MyComPort = ComPortName  'tells Form1 which Com port to open at startup
        ' Form1.MyComPort is set even when the name is empty, but the menu text and buttons change
        ' only for a non-empty name.
        If Len(ComPortName) > 0 Then
            Form1.mnuCOMPort.Text = "Using Com Port <" & ComPortName & ">"
            Form1.btnEdge.Visible = True
            Form1.btnFace.Visible = True

        End If
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub GetComPort_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim intItem As Integer


        For Each foundPort As String In My.Computer.Ports.SerialPortNames
            lbComPorts.Items.Add(foundPort)
        Next
        If lbComPorts.Items.Count > 0 Then
            'look for the com port defined in Form1
            Dim blSelect = False
            ' The loop does not stop at a match. If no listed port equals Form1's stored name, the
            ' first port is selected below.
            For intItem = 0 To lbComPorts.Items.Count - 1
                If lbComPorts.Items(intItem).ToString() = Form1.MyComPort Then
                    Me.lbComPorts.SetSelected(intItem, True)
                    blSelect = True
                End If
            Next
            If blSelect = False Then
                Me.lbComPorts.SetSelected(0, True)
            End If

        Else
            ' These are messages, not port names. Disabling OK keeps them from being stored in
            ' Form1.
            lbComPorts.Items.Add("No COM Ports found")
            lbComPorts.Items.Add("Install USB switch")
            btnOK.Enabled = False
        End If
    End Sub
End Class
