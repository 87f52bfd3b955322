Partial Class Form15
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form15))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7, Me.MenuItem5, Me.MenuItem4, Me.MenuItem3, Me.MenuItem2, Me.MenuItem1, Me.MenuItem8})
        '
        'MenuItem6
        '
        Me.MenuItem6.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItem6.Text = "menu 3"
        '
        'MenuItem7
        '
        Me.MenuItem7.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItem7.Text = "menu 4"
        '
        'MenuItem5
        '
        Me.MenuItem5.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItem5.Text = "menu 2"
        '
        'MenuItem4
        '
        Me.MenuItem4.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItem4.Text = "menu 1"
        '
        'MenuItem3
        '
        Me.MenuItem3.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItem3.Text = "menu 8"
        '
        'MenuItem2
        '
        Me.MenuItem2.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItem2.Text = "menu 7"
        '
        'MenuItem1
        '
        Me.MenuItem1.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItem1.Text = "Home"
        '
        'MenuItem8
        '
        Me.MenuItem8.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.MenuItem8.Text = "Menu 5"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(120, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Menu 1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(120, 288)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Menu 2"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(304, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Menu 6"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(624, 248)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Menu 7"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(640, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Menu 8"
        '
        'Form15
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(944, 427)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "Form15"
        Me.Text = "ZENLEBEX'S PROGRAMS"
        Me.ResumeLayout(False)

    End Sub

End Class
