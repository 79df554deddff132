Imports System.Reflection
Imports Calculate

''' <summary>
''' Drives a shown Form1 the way a user would: it sets box text, clicks buttons with PerformClick
''' and reads the results back. Controls are found by name through reflection, so each row can be
''' reached in a loop. The amount tests put each row's own number in its boxes, so every expected
''' value follows from a formula. A timer closes and counts any message boxes. Other tests check
''' each row's paid toggle, that typed names come back after the form is closed and reopened, and
''' that reset restores the settings' defaults.
''' </summary>
Public Class Form1Tests

    ' Form1's controls are Friend WithEvents properties; read one by its name.
    Private Shared Function Ctl(f As Form1, name As String) As Control
        ' NonPublic is needed because the control properties are Friend. A wrong name makes
        ' GetProperty return Nothing, and then GetValue throws.
        Return CType(GetType(Form1).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Control)
    End Function

    Private Shared Function Shown() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    ' Puts the row number into each of that row's four amount boxes.
    Private Shared Sub FillAmounts(f As Form1)
        For i = 1 To 12
            For k = 1 To 4
                ' Indexing the letter string picks the row letter, so for row 3 the boxes C1 to C4
                ' each get 3.
                Ctl(f, "ABCDEFGHIJKL"(i - 1) & k).Text = CStr(i)
            Next
        Next
    End Sub

    <Fact>
    Public Sub CalculateFillsEveryRowAndTheSums()
        Dim f = Shown()
        FillAmounts(f)
        f.Divide.Text = "3"
        f.Button1.PerformClick()
        For i = 1 To 12
            Assert.Equal(CStr(4 * i), Ctl(f, "Co" & i).Text)
            Assert.Equal(CStr(4 * i \ 3), Ctl(f, "Di" & i).Text)
            ' The twelve shares 4i\3 add up to 100, so each RC is 100 minus its own share. Row 1
            ' gives 99.
            Assert.Equal(CStr(100 - 4 * i \ 3), Ctl(f, "RC" & i).Text)
            ' Pay is the row total minus all the shares, so row 1 gives 4 minus 100.
            Assert.Equal(CStr(4 * i - 100), Ctl(f, "Pay" & i).Text)
        Next
        Assert.Equal("100", f.DiSUM.Text)
        ' The twelve row totals 4i add up to 4 times 78.
        Assert.Equal("312", f.CoSUM.Text)
        f.Close()
    End Sub

    ' Clicks Calculate and closes each message box that it shows; returns how many it showed.
    Private Shared Function ClickCalculate(f As Form1) As Integer
        Dim boxes = 0
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each w As Form In Application.OpenForms
                                            ' Exit For ends the loop right after Close, because
                                            ' the open-forms list changes once a form closes.
                                            If w IsNot f Then boxes += 1 : w.Close() : Exit For
                                        Next
                                    End Sub
            closer.Start()
            ' PerformClick returns only after the modal box is closed, so the count is final when
            ' it is returned.
            f.Button1.PerformClick()
        End Using
        Return boxes
    End Function

    <Fact>
    Public Sub CalculateTurnsAwayABlankBoxOrAZeroDivisorAndKeepsTheResults()
        Dim f = Shown()
        FillAmounts(f)
        f.Divide.Text = "3"
        f.Button1.PerformClick()
        f.A1.Text = "5"
        f.L4.Text = ""
        Assert.Equal(1, ClickCalculate(f))
        f.L4.Text = "12"
        f.Divide.Text = "0"
        Assert.Equal(1, ClickCalculate(f))
        Assert.Equal("4", f.Co1.Text)
        Assert.Equal("1", f.Di1.Text)
        Assert.Equal("100", f.DiSUM.Text)
        ' These still match the first click's results, so neither rejected click changed any box.
        Assert.Equal("-96", f.Pay1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub CorrectTogglesItsOwnRowPaid()
        Dim f = Shown()
        Dim labels = {"Label8", "Label9", "Label11", "Label12", "Label13", "Label14", "Label15", "Label16", "Label17", "Label18", "Label19", "Label20"}
        ' The first pixel of each image shows which picture a box holds, since comparing Image
        ' objects would only compare references.
        Dim paid = My.Resources.correct.GetPixel(0, 0), unpaid = My.Resources.incorrect.GetPixel(0, 0)
        ' OnClick is protected, so it is called through reflection to raise Click on the
        ' PictureBox.
        Dim onClick = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For i = 1 To 12
            Dim correct = CType(Ctl(f, "Correct" & i), PictureBox), killed = Ctl(f, "Killed" & i), label = Ctl(f, labels(i - 1))
            Assert.Equal(i.ToString("00"), label.Text)
            Assert.False(killed.Visible)
            onClick.Invoke(correct, {EventArgs.Empty})
            Assert.Equal(i.ToString("00") & " ", label.Text)
            Assert.True(killed.Visible)
            Assert.Equal(paid, CType(correct.Image, Bitmap).GetPixel(0, 0))
            onClick.Invoke(correct, {EventArgs.Empty})
            Assert.Equal(i.ToString("00"), label.Text)
            Assert.False(killed.Visible)
            Assert.Equal(unpaid, CType(correct.Image, Bitmap).GetPixel(0, 0))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub TypedNamesAreSavedOnCloseAndShownAgain()
        Dim f = Shown()
        f.TextBox1.Text = "Alice"
        f.TextBox13.Text = "Lee"
        Assert.Equal("Alice", My.Settings.textboxsave)
        f.Close()
        ' Reload reads the stored values again, so the next form starts from what was saved on
        ' close.
        My.Settings.Reload()
        Dim again = Shown()
        Assert.Equal("Alice", again.TextBox1.Text)
        Assert.Equal("Lee", again.TextBox13.Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub ResetBringsTheSettingsBackToTheirDefaults()
        Dim f = Shown()
        f.TextBox2.Text = "Bob"
        Assert.Equal("Bob", My.Settings.tb2)
        f.Button2.PerformClick()
        Assert.Equal("", My.Settings.tb2)
        Assert.Equal("[BNS] RaidBoss Calculate", My.Settings.savetextboxtext)
        f.Close()
    End Sub
End Class
