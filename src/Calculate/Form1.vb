' Tracks which of twelve bosses are marked killed, using each boss label's own text as the state
' flag. A label reads as the plain number when not killed and as the number plus a trailing space
' when killed; the space cannot be seen, so the display looks the same. Each Correct button click
' flips that flag, shows or hides the matching Killed control and swaps the button image between
' the correct and incorrect resources. Settings are saved when the form closes and can be reset
' with Button2, and other handlers open web pages or show a fixed info message.
Namespace Calculate
Partial Public Class Form1

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Killed The Boss"
    ''' <summary>
    ''' The label text is the only record of state: "01" means alive, so a click turns it into "01
    ''' ", shows Killed1 and sets the correct image; clicking again matches "01 " and restores all
    ''' three. Text that is neither value matches no branch, so the click then does nothing.
    ''' </summary>
    Private Sub Correct1_Click(sender As Object, e As EventArgs) Handles Correct1.Click
        If Label8.Text = "01" Then
            Label8.Text = "01 "
            Killed1.Visible = True
            Correct1.Image = My.Resources.correct
        ElseIf Label8.Text = "01 " Then
            Label8.Text = "01"
            Killed1.Visible = False
            Correct1.Image = My.Resources.incorrect
        End If
    End Sub
    ''' <summary>
    ''' Same toggle as boss 1, keyed on Label9's "02" and "02 ".
    ''' </summary>
    Private Sub Correct2_Click(sender As Object, e As EventArgs) Handles Correct2.Click
        If Label9.Text = "02" Then
            Label9.Text = "02 "
            Killed2.Visible = True
            Correct2.Image = My.Resources.correct
        ElseIf Label9.Text = "02 " Then
            Label9.Text = "02"
            Killed2.Visible = False
            Correct2.Image = My.Resources.incorrect
        End If
    End Sub
    ''' <summary>
    ''' Label10 is the Others header, so boss 3 skips from Label9 to Label11.
    ''' </summary>
    Private Sub Correct3_Click(sender As Object, e As EventArgs) Handles Correct3.Click
        If Label11.Text = "03" Then
            Label11.Text = "03 "
            Killed3.Visible = True
            Correct3.Image = My.Resources.correct
        ElseIf Label11.Text = "03 " Then
            Label11.Text = "03"
            Killed3.Visible = False
            Correct3.Image = My.Resources.incorrect
        End If
    End Sub
    ''' <summary>
    ''' Boss 4 uses Label12, one label after Label11, so each boss label number here is the boss
    ''' number plus eight.
    ''' </summary>
    Private Sub Correct4_Click(sender As Object, e As EventArgs) Handles Correct4.Click
        If Label12.Text = "04" Then
            Label12.Text = "04 "
            Killed4.Visible = True
            Correct4.Image = My.Resources.correct
        ElseIf Label12.Text = "04 " Then
            Label12.Text = "04"
            Killed4.Visible = False
            Correct4.Image = My.Resources.incorrect
        End If
    End Sub
    ''' <summary>
    ''' Label13 follows the same plus-eight mapping for boss 5.
    ''' </summary>
    Private Sub Correct5_Click(sender As Object, e As EventArgs) Handles Correct5.Click
        If Label13.Text = "05" Then
            Label13.Text = "05 "
            Killed5.Visible = True
            Correct5.Image = My.Resources.correct
        ElseIf Label13.Text = "05 " Then
            Label13.Text = "05"
            Killed5.Visible = False
            Correct5.Image = My.Resources.incorrect
        End If
    End Sub
    Private Sub Correct6_Click(sender As Object, e As EventArgs) Handles Correct6.Click
        If Label14.Text = "06" Then
            Label14.Text = "06 "
            Killed6.Visible = True
            Correct6.Image = My.Resources.correct
        ElseIf Label14.Text = "06 " Then
            Label14.Text = "06"
            Killed6.Visible = False
            Correct6.Image = My.Resources.incorrect
        End If
    End Sub
    ''' <summary>
    ''' Passes a fixed web address to Process.Start so the system's default handler opens it.
    ''' </summary>
    Private Sub Facebook_Click(sender As Object, e As EventArgs) Handles Facebook.Click
        System.Diagnostics.Process.Start("https://social.example/profile.php?id=1000")
    End Sub

    ''' <summary>
    ''' Opens a second fixed web address in the same way.
    ''' </summary>
    Private Sub Github_Click(sender As Object, e As EventArgs) Handles Github.Click
        System.Diagnostics.Process.Start("https://code.example/raid-calculator")
    End Sub
    ''' <summary>
    ''' Label15 holds boss 7's flag; the branches mirror boss 1.
    ''' </summary>
    Private Sub Correct7_Click(sender As Object, e As EventArgs) Handles Correct7.Click
        If Label15.Text = "07" Then
            Label15.Text = "07 "
            Killed7.Visible = True
            Correct7.Image = My.Resources.correct
        ElseIf Label15.Text = "07 " Then
            Label15.Text = "07"
            Killed7.Visible = False
            Correct7.Image = My.Resources.incorrect
        End If
    End Sub
    Private Sub Correct8_Click(sender As Object, e As EventArgs) Handles Correct8.Click
        If Label16.Text = "08" Then
            Label16.Text = "08 "
            Killed8.Visible = True
            Correct8.Image = My.Resources.correct
        ElseIf Label16.Text = "08 " Then
            Label16.Text = "08"
            Killed8.Visible = False
            Correct8.Image = My.Resources.incorrect
        End If
    End Sub
    Private Sub Correct9_Click(sender As Object, e As EventArgs) Handles Correct9.Click
        If Label17.Text = "09" Then
            Label17.Text = "09 "
            Killed9.Visible = True
            Correct9.Image = My.Resources.correct
        ElseIf Label17.Text = "09 " Then
            Label17.Text = "09"
            Killed9.Visible = False
            Correct9.Image = My.Resources.incorrect
        End If
    End Sub
    ''' <summary>
    ''' "10" is two digits like the zero-padded numbers, so the only difference between the states
    ''' is still the trailing space.
    ''' </summary>
    Private Sub Correct10_Click(sender As Object, e As EventArgs) Handles Correct10.Click
        If Label18.Text = "10" Then
            Label18.Text = "10 "
            Killed10.Visible = True
            Correct10.Image = My.Resources.correct
        ElseIf Label18.Text = "10 " Then
            Label18.Text = "10"
            Killed10.Visible = False
            Correct10.Image = My.Resources.incorrect
        End If
    End Sub
    Private Sub Correct11_Click(sender As Object, e As EventArgs) Handles Correct11.Click
        If Label19.Text = "11" Then
            Label19.Text = "11 "
            Killed11.Visible = True
            Correct11.Image = My.Resources.correct
        ElseIf Label19.Text = "11 " Then
            Label19.Text = "11"
            Killed11.Visible = False
            Correct11.Image = My.Resources.incorrect
        End If
    End Sub
    ''' <summary>
    ''' Boss 12, on Label20, is the last handler in the toggle set.
    ''' </summary>
    Private Sub Correct12_Click(sender As Object, e As EventArgs) Handles Correct12.Click
        If Label20.Text = "12" Then
            Label20.Text = "12 "
            Killed12.Visible = True
            Correct12.Image = My.Resources.correct
        ElseIf Label20.Text = "12 " Then
            Label20.Text = "12"
            Killed12.Visible = False
            Correct12.Image = My.Resources.incorrect
        End If
    End Sub

#End Region
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Writes My.Settings to storage as the form closes, so values changed during the session are
    ''' kept for the next run.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosing
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Reset returns every setting to its default; because closing saves the settings, those
    ''' defaults are what get stored at exit.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        My.Settings.Reset()
    End Sub
    ''' <summary>
    ''' Builds the text with Environment.NewLine; each doubled newline leaves a blank line between
    ''' the heading, changelog and closing line.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MessageBox.Show("IGN: Wanderer" & Environment.NewLine & Environment.NewLine & "Changelog" & Environment.NewLine & "v1.04" & Environment.NewLine & "- Fix WaitCursor" & Environment.NewLine & "- Add Successfully Paid Button" & Environment.NewLine & Environment.NewLine & "Have Fun with Blade & Souls :D")
    End Sub
End Class
End Namespace
