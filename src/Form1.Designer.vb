Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents txt1 As System.Windows.Forms.Label
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents txt2 As System.Windows.Forms.Label
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MainMenu2 = New System.Windows.Forms.MainMenu
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.txt1 = New System.Windows.Forms.Label
        Me.txt2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button10 = New System.Windows.Forms.Button
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Button1.Location = New System.Drawing.Point(5, 70)
        Me.Button1.Size = New System.Drawing.Size(112, 32)
        Me.Button1.Text = "A/B/C/D"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Button2.Location = New System.Drawing.Point(123, 70)
        Me.Button2.Size = New System.Drawing.Size(112, 32)
        Me.Button2.Text = "True/False"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Button3.Location = New System.Drawing.Point(5, 108)
        Me.Button3.Size = New System.Drawing.Size(112, 32)
        Me.Button3.Text = "Heads/Tail"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Button4.Location = New System.Drawing.Point(123, 108)
        Me.Button4.Size = New System.Drawing.Size(112, 32)
        Me.Button4.Text = "Yes/No"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Button5.Location = New System.Drawing.Point(5, 146)
        Me.Button5.Size = New System.Drawing.Size(112, 32)
        Me.Button5.Text = "Agree/Disagree"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Button6.Location = New System.Drawing.Point(123, 146)
        Me.Button6.Size = New System.Drawing.Size(112, 32)
        Me.Button6.Text = "Positive/Negative"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Button7.Location = New System.Drawing.Point(5, 184)
        Me.Button7.Size = New System.Drawing.Size(112, 32)
        Me.Button7.Text = "Left/Center/Right"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Button8.Location = New System.Drawing.Point(123, 184)
        Me.Button8.Size = New System.Drawing.Size(112, 32)
        Me.Button8.Text = "1-100"
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Button9.Location = New System.Drawing.Point(5, 222)
        Me.Button9.Size = New System.Drawing.Size(112, 32)
        Me.Button9.Text = "Lottery"
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem1.Text = "Menu"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "About"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Disclaimer"
        '
        'MainMenu2
        '
        Me.MainMenu2.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu2.MenuItems.Add(Me.MenuItem2)
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Exit"
        '
        'txt1
        '
        Me.txt1.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular)
        Me.txt1.Location = New System.Drawing.Point(16, 12)
        Me.txt1.Size = New System.Drawing.Size(208, 48)
        Me.txt1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txt2
        '
        Me.txt2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular)
        Me.txt2.Location = New System.Drawing.Point(16, 12)
        Me.txt2.Size = New System.Drawing.Size(208, 48)
        Me.txt2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.Size = New System.Drawing.Size(240, 320)
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Button10.Location = New System.Drawing.Point(123, 222)
        Me.Button10.Size = New System.Drawing.Size(112, 32)
        Me.Button10.Text = "Russian Roulette"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(240, 265)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.Panel1)
        Me.Menu = Me.MainMenu2
        Me.Text = "Guesser"

    End Sub

End Class
