' Draws random answers for a one-window decision helper. Each button handler asks GetRandomNumber
' for an integer in a small inclusive range, then either maps it to a fixed word or shows it as a
' number in one of two labels. The labels txt1 and txt2 share the same position and size, so every
' result handler shows one and hides the other; only the lottery uses txt2. All draws share the
' form's single Random instance, and each handler overwrites the roll fields before reading them,
' so no result carries over between clicks. The menu handlers show message boxes or end the
' application.
Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Entry point that runs the message loop on a new form and returns when the application exits.
    ''' </summary>
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'FUNCTION TO GENERATE RANDOM NUMBERS
    'Uses number parameters to determine high and low ends of range
    'returns integer

    'Requires that this variable be declared outside the function
    'Otherwise loops will result in identical number sequences
    Private objRandom As New System.Random(System.DateTime.Now.Ticks Mod System.Int32.MaxValue)


    ''' <summary>
    ''' Returns a value from Low to High inclusive, because Random.Next excludes its upper bound.
    ''' For example, (1, 4) calls Next(1, 5) and yields 1, 2, 3 or 4. When Low equals High the
    ''' result is Low. High must stay below Integer.MaxValue, since High + 1 would overflow, and a
    ''' Low greater than High + 1 makes Next throw.
    ''' </summary>
    Public Function GetRandomNumber(Optional ByVal Low As Integer = 1, Optional ByVal High As Integer = 100) As Integer
        'Allow your function to be called without an argument

        'Generate random value between the parameters
        Return objRandom.Next(Low, High + 1)

    End Function

#End Region

    ''' <summary>
    ''' Holds the most recent draws; only the lottery uses all six, and the other handlers use the
    ''' first alone.
    ''' </summary>
    Dim intDiceRoll, intDiceRoll2, intDiceRoll3, intDiceRoll4, intDiceRoll5, intDiceRoll6 As Integer

    ''' <summary>
    ''' Maps 1 to 4 onto the letters A to D; each possible value matches exactly one If, so the
    ''' label always receives a letter.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        intDiceRoll = GetRandomNumber(1, 4)
        txt1.Visible = True
        txt2.Visible = False
        If intDiceRoll = 1 Then
            txt1.Text = "A"
        End If
        If intDiceRoll = 2 Then
            txt1.Text = "B"
        End If
        If intDiceRoll = 3 Then
            txt1.Text = "C"
        End If
        If intDiceRoll = 4 Then
            txt1.Text = "D"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Two-way handlers like this one draw 1 or 2, giving each word an even chance.
        intDiceRoll = GetRandomNumber(1, 2)
        txt1.Visible = True
        txt2.Visible = False
        If intDiceRoll = 1 Then
            txt1.Text = "True"
        End If
        If intDiceRoll = 2 Then
            txt1.Text = "False"
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        intDiceRoll = GetRandomNumber(1, 2)
        txt1.Visible = True
        txt2.Visible = False
        If intDiceRoll = 1 Then
            txt1.Text = "Heads"
        End If
        If intDiceRoll = 2 Then
            txt1.Text = "Tail"
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        intDiceRoll = GetRandomNumber(1, 2)
        txt1.Visible = True
        txt2.Visible = False
        If intDiceRoll = 1 Then
            txt1.Text = "Yes"
        End If
        If intDiceRoll = 2 Then
            txt1.Text = "No"
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        intDiceRoll = GetRandomNumber(1, 2)
        txt1.Visible = True
        txt2.Visible = False
        If intDiceRoll = 1 Then
            txt1.Text = "Agree"
        End If
        If intDiceRoll = 2 Then
            txt1.Text = "Disagree"
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        intDiceRoll = GetRandomNumber(1, 2)
        txt1.Visible = True
        txt2.Visible = False
        If intDiceRoll = 1 Then
            txt1.Text = "Positive"
        End If
        If intDiceRoll = 2 Then
            txt1.Text = "Negative"
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Draws one of three equally likely positions.
        intDiceRoll = GetRandomNumber(1, 3)
        txt1.Visible = True
        txt2.Visible = False
        If intDiceRoll = 1 Then
            txt1.Text = "Left"
        End If
        If intDiceRoll = 2 Then
            txt1.Text = "Center"
        End If
        If intDiceRoll = 3 Then
            txt1.Text = "Right"
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        txt1.Visible = True
        txt2.Visible = False

        ' The Integer is converted to its text form when assigned to the large label, so any value
        ' from 1 to 100 can appear.
        intDiceRoll = GetRandomNumber(1, 100)
        txt1.Text = intDiceRoll
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' Makes six separate draws from 1 to 100 through the shared Random instance.
        intDiceRoll = GetRandomNumber(1, 100)
        intDiceRoll2 = GetRandomNumber(1, 100)
        intDiceRoll3 = GetRandomNumber(1, 100)
        intDiceRoll4 = GetRandomNumber(1, 100)
        intDiceRoll5 = GetRandomNumber(1, 100)
        intDiceRoll6 = GetRandomNumber(1, 100)
        txt1.Text = " "

        txt1.Visible = False
        ' txt2 has a smaller font than txt1 but the same size and position; it receives the six
        ' numbers joined with dashes, such as 7-42-3-99-15-60.
        txt2.Visible = True

        txt2.Text = intDiceRoll & "-" & intDiceRoll2 & "-" & intDiceRoll3 & "-" & intDiceRoll4 & "-" & intDiceRoll5 & "-" & intDiceRoll6

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Ends the message loop started in Main, which closes the form.
        Application.Exit()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' Shows the program name and credits in a message box, using CR LF pairs as line breaks.
        MsgBox("PrideVan Guesser v1.0" + Chr(13) + Chr(10) + "http://www.pridevan.example" + Chr(13) + Chr(10) + "by Sam Carter")

    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        MsgBox("This application is for fun only. Do not use this for serious, life-threatening situations. I will not be held responsible for the stupid decisions you make, other than this, have fun!")
    End Sub

    ''' <summary>
    ''' Gives one chance in six by drawing 1 to 6: values 1 through 5 show Click, and only 6 shows
    ''' BANG!.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        txt1.Visible = True
        txt2.Visible = False
        intDiceRoll = GetRandomNumber(1, 6)

        If intDiceRoll <= 5 Then
            txt1.Text = "Click"
        Else
            txt1.Text = "BANG!"
        End If
    End Sub

End Class
