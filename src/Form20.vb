Partial Public Class form20
    'when you run this, you get two targets
    'this is to include wav sounds
    Dim cursor1 As New Cursor(Application.StartupPath & "\Bullseye.cur")
    Dim label1Hit As Integer
    Dim label2Hit As Integer
    ''' <summary>
    ''' Counts clicks on the form itself; clicks on a target go to the label and are not counted.
    ''' </summary>
    Dim shots As Integer
    Dim level As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub hit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.DoubleClick, Label2.DoubleClick, Label1.Click, Label2.Click
        ' Flag 1 plays asynchronously, so input keeps flowing while the sound plays.
        sndPlaySound(Application.StartupPath & "\EXPLODE.wav", 1)
        'plays sound effect for every hit
    End Sub


    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        'if hit registered then the target being hit is painted black!
        Label2.BackColor = Color.Black
        label2Hit = 1
        Label2.BringToFront()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label1.BackColor = Color.Black
        label1Hit = 1
        Label1.BringToFront()
    End Sub

    Private Sub form20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, Label2.KeyPress, Label1.KeyPress
        ' Keys move the targets only while at least one is unhit; once both are hit, the next key
        ' press declares the shooter the winner.
        If label1Hit <> 1 Or label2Hit <> 1 Then
            Select Case Asc(e.KeyChar)
                Case 92
                    label1Hit = 1
                    label2Hit = 1
                    Label1.BackColor = Color.Black
                    Label2.BackColor = Color.Black
                ' Only lowercase letters match. The targets move in opposite directions by level
                ' pixels, and each case checks only one edge for a win.
                Case 97
                    'for the movement of the targets, the ascii for the specific characters are added   
                    Label1.Top = Label1.Top - level
                    Label2.Top = Label2.Top + level
                    If Label1.Top <= -32 Then
                        MessageBox.Show("Running player wins!", "Winner")
                        Me.Button1.Visible = True
                    End If
                Case 115
                    Label1.Top = Label1.Top + level
                    Label2.Top = Label2.Top - level
                    If Label2.Top <= -32 Then
                        MessageBox.Show("Running player wins!", "Winner")
                        Me.Button1.Visible = True
                    End If

                Case 122
                    Label1.Left = Label1.Left - level
                    Label2.Left = Label2.Left + level
                    If Label1.Left <= -42 Then
                        MessageBox.Show("Running player wins!", "Winner")
                        Me.Button1.Visible = True
                    End If
                Case 120
                    Label1.Left = Label1.Left + level
                    Label2.Left = Label2.Left - level
                    If Label2.Left <= -46 Then
                        MessageBox.Show("Running player wins!", "Winner")
                        Me.Button1.Visible = True

                    End If
            End Select
        Else
            'sets the winner as the shooter
            MessageBox.Show("Shooting player won!", "Winner")
            Me.Button1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Only the fifteenth shot announces a win; the count keeps rising past it until Button1 resets
    ''' it.
    ''' </summary>
    Private Sub form20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        'when you shoot your gun, a sound effect is played!
        shots += 1
        sndPlaySound(Application.StartupPath & "\LASER.wav", 1)
        'when the shots fired on the form by the shooting player area equals 15, game over...
        If shots = 15 Then
            MessageBox.Show("Running player wins!", "Winner")
            Me.Button1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' A double-click also raises Click first, so it counts as two shots.
    ''' </summary>
    Private Sub form20_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        shots += 1
        'The same rule applies by double clicking your mouse too
        If shots = 15 Then
            MessageBox.Show("Running player wins!", "Winner")
            Me.Button1.Visible = True
        End If
    End Sub

    Private Sub Label1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        'labels clicked and brought to the front
        Label1.BringToFront()
        Label1.BackColor = Color.Black
        label1Hit = 1
        'clicking on the target brings this effect
    End Sub

    ''' <summary>
    ''' The targets start side by side in the middle of the form: width 600 puts Label1 at 300 and
    ''' Label2 at 268; height 400 and a 32-pixel label give top 168.
    ''' </summary>
    Private Sub form20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'on start up form pops up to user
        'set value for level for starting up
        Label1.Left = 0.5 * Me.Width
        Label1.Top = Me.Height - 0.5 * Me.Height - Label1.Height
        Label2.Left = 0.5 * Me.Width - Label2.Width
        Label2.Top = Me.Height - 0.5 * Me.Height - Label1.Height
        Me.Cursor = cursor1
        ' Val reads the number that the answer starts with; a cancelled or non-numeric answer gives
        ' 0. It is the pixels moved per key press.
        level = Val(InputBox("To move the targets: use the a, s, x, and z keys! Enter level: ", "Level"))
    End Sub


    ''' <summary>
    ''' Restores the same start state as form20_Load, so the two must be changed together.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        shots = 0
        Me.Button1.Visible = False
        label1Hit = 0
        label2Hit = 0
        Label1.BackColor = Color.Red
        Label2.BackColor = Color.Blue
        Label1.Left = 0.5 * Me.Width
        Label1.Top = Me.Height - 0.5 * Me.Height - Label1.Height
        Label2.Left = 0.5 * Me.Width - Label2.Width
        Label2.Top = Me.Height - 0.5 * Me.Height - Label1.Height
        Me.Cursor = cursor1
        level = Val(InputBox("Enter level: ", "Level"))
        'levels inputed here
    End Sub
End Class
