''' <summary>
''' Acts as the program's main window and as a container for child windows. Main starts the message
''' loop on it, and each menu handler opens one other form inside it. Every handler follows the same
''' steps: it hides the five labels, then creates a fresh child form, attaches it through MdiParent
''' and shows it. Nothing shown here makes the labels visible again, so they stay hidden once any
''' child has been opened. Each click builds a new instance, so choosing the same item twice opens
''' two separate windows.
''' </summary>
Public Class Form15

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for its UI thread. Application.Run blocks
    ''' until this form closes, which ends the program.
    ''' </summary>
    <STAThread()> _
    Shared Sub Main()
        Application.Run(New Form15)


    End Sub

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cascade arranges only the child windows already attached at this point, so forms opened
        ' later from the menu keep their default placement.
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    

    Private Sub MenuItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False


        Dim f1 As New Form1()

        ' Assigning MdiParent works only when this form is an MDI container, and doing it before
        ' Show makes the child open inside this window.
        f1.MdiParent = Me
        f1.Show()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Dim f2 As New Form2()

        f2.MdiParent = Me
        f2.Show()

    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Dim f3 As New Form3()

        f3.MdiParent = Me
        f3.Show()

    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Dim f4 As New Form4()

        f4.MdiParent = Me
        f4.Show()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False

        Dim f5 As New Form5()

        f5.MdiParent = Me
        f5.Show()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Dim f20 As New form20
        f20.MdiParent = Me
        f20.Show()
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Dim f21 As New form21

        f21.MdiParent = Me
        f21.Show()

    End Sub
End Class
