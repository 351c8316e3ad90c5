Imports System.Diagnostics
Imports System.Drawing
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The range officer at the console: shows the program's main form as the program does (Form1's
''' default instance), answers its message boxes and clicks what a user would click while a string
''' runs. Message boxes are answered by the button named in Answer, in order, or else by Enter,
''' which presses the focused default button.
''' </summary>
Friend Class Range
    Implements IDisposable

    Public ReadOnly Form As Form1
    Public ReadOnly Asked As New List(Of String)
    Public AnsweredAt As Date
    Private ReadOnly Answers As New Queue(Of String)
    Private ReadOnly Answered As New HashSet(Of Form)
    Private ReadOnly Actions As New List(Of KeyValuePair(Of Func(Of Boolean), Action))
    Private WithEvents Clock As New Timer With {.Interval = 50}

    Public Sub New(Optional Shown As Form1 = Nothing)
        Form = If(Shown, Global.BullseyeController.My.MyProject.Forms.Form1)
        Clock.Start()
        If Shown Is Nothing Then Form.Show()
        Wait(0.3)
    End Sub

    Public Sub Answer(ParamArray Buttons As String())
        For Each Name As String In Buttons
            Answers.Enqueue(Name)
        Next
    End Sub

    ''' <summary>Does Act once, as soon as Ready is true (checked while the program waits).</summary>
    Public Sub WhenReady(Ready As Func(Of Boolean), Act As Action)
        Actions.Add(New KeyValuePair(Of Func(Of Boolean), Action)(Ready, Act))
    End Sub

    Public Sub Wait(Seconds As Double)
        Dim Until As Date = Date.Now.AddSeconds(Seconds)
        Do While Date.Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Box.GetType().Name = "MessageBoxForm" AndAlso Box.Visible AndAlso Answered.Add(Box) Then
                AnsweredAt = Date.Now
                Asked.Add(CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)))
                If Answers.Count > 0 Then
                    Dim Name As String = Answers.Dequeue()
                    Box.Controls.OfType(Of Button)().First(Function(b) b.Text = Name).PerformClick()
                Else
                    DirectCast(Box.ActiveControl, Button).PerformClick()
                End If
            End If
        Next
        For Each Pending In Actions.ToList()
            If Pending.Key.Invoke() Then
                Actions.Remove(Pending)
                Form.BeginInvoke(Pending.Value)
            End If
        Next
    End Sub

    ''' <summary>A user's click on a control that has no PerformClick, such as a stage ball.</summary>
    Public Shared Sub Click(Target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>Setup > COM PORT: the dialog, as the user sees it, with Port chosen and OK pressed.</summary>
    Public Function ChoosePort(Port As String) As GetComPort
        Form.mnuCOMPort.PerformClick()
        Wait(0.3)
        Dim Dialog As GetComPort = Application.OpenForms.OfType(Of GetComPort)().Single()
        Dialog.lbComPorts.SelectedItem = Port
        Dialog.btnOK.PerformClick()
        Return Dialog
    End Function

    ''' <summary>The colour of a stage ball, by the pixel at the centre of its picture.</summary>
    Public Shared Function Colour(Ball As PictureBox) As String
        Dim Picture As Bitmap = DirectCast(Ball.Image, Bitmap)
        Dim Pixel As Color = Picture.GetPixel(Picture.Width \ 2, Picture.Height \ 2)
        If Pixel.R > 200 AndAlso Pixel.G > 200 AndAlso Pixel.B < 50 Then Return "yellow"
        If Pixel.R < 50 AndAlso Pixel.G > 100 AndAlso Pixel.B < 50 Then Return "green"
        If Pixel.R > 200 AndAlso Pixel.G < 50 Then Return "red"
        If Math.Abs(CInt(Pixel.R) - Pixel.G) < 10 AndAlso Pixel.R > 100 AndAlso Pixel.R < 160 Then Return "grey"
        Return Pixel.ToString()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Stop()
        For Each Other As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Other.Close()
        Next
        Form.Dispose()
    End Sub
End Class

''' <summary>
''' The relay board stand-in of stubs/relay-board, started on its own port name; Lines holds what
''' it printed for each command, as it arrived.
''' </summary>
Friend Class RelayBoard
    Implements IDisposable

    Public ReadOnly Port As String
    Public ReadOnly Lines As New List(Of (At As Date, Text As String))
    Private ReadOnly Board As Process

    Public Sub New(Port As String)
        Me.Port = Port
        Board = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RelayBoard.exe") & """ " & Port) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler Board.OutputDataReceived, Sub(sender, e)
                                                 If e.Data IsNot Nothing Then SyncLock Lines : Lines.Add((Date.Now, e.Data)) : End SyncLock
                                             End Sub
        Board.BeginOutputReadLine()
        Do Until Lines.Count > 0
            Threading.Thread.Sleep(50)
        Loop
        Lines.Clear()
    End Sub

    ''' <summary>The commands received so far (their three bytes, as printed), taken out of Lines.</summary>
    Public Function Take() As String()
        Return TakeTimed().Select(Function(Line) Line.Text).ToArray()
    End Function

    Public Function TakeTimed() As (At As Date, Text As String)()
        SyncLock Lines
            Dim Commands = Lines.Select(Function(Line) (Line.At, Line.Text.Substring(0, 8))).ToArray()
            Lines.Clear()
            Return Commands
        End SyncLock
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Board.Kill()
        Board.WaitForExit()
        IO.File.Delete(Port)
    End Sub
End Class
