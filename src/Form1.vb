<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the current step of the running course. Only the constants below are meant to be
    ''' stored here, and the code compares against them by value.
    ''' </summary>
    Dim MyState As Integer
    ''' <summary>
    ''' The numbers only identify a step. The numbers carry no order or timing of their own. Within
    ''' this block, 0 to 23 run in sequence through slow, timed and rapid fire, so any new step here
    ''' needs a value no other constant uses.
    ''' </summary>
    Private Const SLOW1 As Integer = 0          'Slow Fire First String Starts
    Private Const SLOW1B As Integer = 1         'Slow Fire First String Beep/Clock/Show Remaining
    Private Const SLOW2 As Integer = 2          'Slow Fire Second String Starts
    Private Const SLOW2B As Integer = 3         'Slow Fire Second String Beep/Clock/Show Remaining
    Private Const SLOW3 As Integer = 4          'Slow Fire Extended String Start
    Private Const SLOW3B As Integer = 5
    Private Const NMTF1 As Integer = 6          'NMC Timed Fire First String Starts
    Private Const NMTF2 As Integer = 7          'NMC Timed Fire Second String Starts
    Private Const TF1 As Integer = 8            'Duello Timed Fire First String Starts
    Private Const TF2 As Integer = 9            'Duello Timed Fire Second String Starts
    Private Const TF3 As Integer = 10           'Duello Timed Fire Extension First String Started
    Private Const TF4 As Integer = 11           'Duello Timed Fire Extension Second String Started
    Private Const NMTFA As Integer = 12         'NMC Timed Fire Awaiting Results
    Private Const TF1A As Integer = 13          'Duello Timed Fire First String Awaiting Results
    Private Const TF2A As Integer = 14          'Duello Timed Fire Second String Awaiting Results
    Private Const NMRF1 As Integer = 15         'NMC Rapid Fire First at the Target
    Private Const NMRF2 As Integer = 16         'NMC Rapid Fire Second at the Target
    Private Const RF1 As Integer = 17           'Duello Rapid Fire First String Starts
    Private Const RF2 As Integer = 18           'Duello Rapid Fire Second String Starts
    Private Const RF3 As Integer = 19           'Duello Rapid Fire Extension First String Started
    Private Const RF4 As Integer = 20           'Duello Rapid Fire Extension Second String Started
    Private Const NMRFA As Integer = 21         'NMC Rapid Fire Awaiting Results
    Private Const RF1A As Integer = 22          'Duello Rapid Fire First String Awaiting Results
    Private Const RF2A As Integer = 23          'Duello Rapid Fire Second String Awaiting Results
    ''' <summary>
    ''' The international centerfire steps sit in the 100 block. Keeping each course in its own
    ''' hundred stops its codes from colliding with another course's steps.
    ''' </summary>
    Private Const ICFPCSight As Integer = 100
    Private Const ICFPC1 As Integer = 101
    Private Const ICFPC2 As Integer = 102
    Private Const ICFPC3 As Integer = 103
    Private Const ICFPC4 As Integer = 104
    Private Const ICFPC5 As Integer = 105
    Private Const ICFPC6 As Integer = 106
    Private Const ICFRFSight As Integer = 107
    Private Const ICFRF1 As Integer = 108
    Private Const ICFRF2 As Integer = 109
    Private Const ICFRF3 As Integer = 110
    Private Const ICFRF4 As Integer = 111
    Private Const ICFRF5 As Integer = 112
    Private Const ICFRF6 As Integer = 113
    Private Const ICFRPA As Integer = 114
    ''' <summary>
    ''' The international standard pistol steps sit in the 200 block, running 200 to 215 with no
    ''' gaps.
    ''' </summary>
    Private Const ISPSight As Integer = 200
    Private Const ISPS1 As Integer = 201
    Private Const ISPS2 As Integer = 202
    Private Const ISPS3 As Integer = 203
    Private Const ISPS4 As Integer = 204
    Private Const ISPSA As Integer = 205
    Private Const ISPT1 As Integer = 206
    Private Const ISPT2 As Integer = 207
    Private Const ISPT3 As Integer = 208
    Private Const ISPT4 As Integer = 209
    Private Const ISPTA As Integer = 210
    Private Const ISPR1 As Integer = 211
    Private Const ISPR2 As Integer = 212
    Private Const ISPR3 As Integer = 213
    Private Const ISPR4 As Integer = 214
    Private Const ISPRA As Integer = 215
    ''' <summary>
    ''' The international rapid fire steps sit in the 300 block. They are grouped in threes, one
    ''' three for each of the 8, 6 and 4 entries.
    ''' </summary>
    Private Const IRFMSight As Integer = 300
    Private Const IRFM8S1 As Integer = 301
    Private Const IRFM8S2 As Integer = 302
    Private Const IRFM8SA As Integer = 303
    Private Const IRFM6S1 As Integer = 304
    Private Const IRFM6S2 As Integer = 305
    Private Const IRFM6SA As Integer = 306
    Private Const IRFM4S1 As Integer = 307
    Private Const IRFM4S2 As Integer = 308
    Private Const IRFM4SA As Integer = 309
    ''' <summary>
    ''' The 400 block holds eight consecutive steps, 400 to 407.
    ''' </summary>
    Private Const ZOMBIEONE As Integer = 400
    Private Const ZOMBIETWO As Integer = 401
    Private Const ZOMBIETHREE As Integer = 402
    Private Const ZOMBIEFOUR As Integer = 403
    Private Const ZOMBIEFIVE As Integer = 404
    Private Const ZOMBIESIX As Integer = 405
    Private Const ZOMBIESEVEN As Integer = 406
    Private Const ZOMBIEEIGHT As Integer = 407
    Private Const DONE As Integer = 999         'Match is Over, outside every course's block
    ''' <summary>
    ''' Kept as a Double so a fractional extension can be added to the face time.
    ''' </summary>
    Private AddFaceTime As Double
    Private blnDoneEarly As Boolean             'Supervisor has truncated the match
    Private blnInPrep As Boolean                'Shooters are doing prep
    Private blnExitPrep As Boolean              'Supervisor wants to exit prep
    Private blnStopTimer As Boolean             'Stop receiving the timer messages
    Private strNMC As String = "NMC"            '900 Alternating or 50 yard turn NMC
    ''' <summary>
    ''' False until a port is picked in the Setup menu. Anything that opens or writes to SerialPort1
    ''' depends on that choice having been made.
    ''' </summary>
    Private bolCOMSet As Boolean                'Comm Port Selected in Setup Menu
    ''' <summary>
    ''' Public, so code outside this form can read or set the port name.
    ''' </summary>
    Public MyComPort As String                  'Com Port for this Machine
    Private StartTime As Double                 'Timer value when the manual face count started
    Private NowTime As Double                   'Timer value when the running Pause started

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
