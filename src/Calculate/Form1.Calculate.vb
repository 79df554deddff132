' Splits twelve rows of four amounts each by one shared divisor and shows, per row, the total, the
' whole-number share, the sum of every other row's share, and a resulting pay figure. One click
' handler does all the work. It writes each result into a text box and then reads those boxes back
' in later steps. The P fields hold the row totals that feed the grand total. Inputs are checked
' once up front, so later conversions can assume each box holds a number.
Namespace Calculate
Partial Public Class Form1

    ''' <summary>
    ''' The row totals that Button1_Click works out, one field a row, kept as text.
    ''' </summary>
    Private P1, P2, P3, P4, P5, P6, P7, P8, P9, P10, P11, P12 As String

    ''' <summary>
    ''' All twelve rows run first, then the cross-row sums, then the pay lines. Later steps read
    ''' back text written by earlier ones, so this order must stay. A blank or non-numeric box, or a
    ''' divisor that rounds to 0, would throw part way through, so those are turned away first with a
    ''' message and every box keeps what it had.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The array covers 48 amount boxes, four per row for rows A to L, then Divide last. The
        ' loop stops at the first box that fails, so only one message is ever shown per click.
        For Each box In {A1, A2, A3, A4, B1, B2, B3, B4, C1, C2, C3, C4, D1, D2, D3, D4, E1, E2, E3, E4, F1, F2, F3, F4,
                         G1, G2, G3, G4, H1, H2, H3, H4, I1, I2, I3, I4, J1, J2, J3, J4, K1, K2, K3, K4, L1, L2, L3, L4, Divide}
            ' IsNumeric also lets through decimals and signed text such as -2.5, so amounts may be
            ' fractional or negative. They are rounded to whole numbers when the rows are summed.
            If Not IsNumeric(box.Text) Then
                MessageBox.Show("Fill every amount and Divide by with a number.")
                Exit Sub
            End If
        Next
        ' CLng rounds to the nearest whole, halves to even, so 0.4 and 0.5 both give 0 and are
        ' refused. A divisor of 0.6 passes and acts as 1.
        If CLng(Divide.Text) = 0 Then
            MessageBox.Show("Divide by must not be 0.")
            Exit Sub
        End If
        ' CInt rounds each entry before adding, halves to even, so entries 1.5 and 2.5 both become
        ' 2 and the row totals 4. The sum is stored in P1 as text.
        P1 = CInt(A1.Text) + CInt(A2.Text) + CInt(A3.Text) + CInt(A4.Text)
        ' Co1 gets the same sum worked out again rather than read from P1. The pay lines read Co1
        ' and CoSUM reads P1, so the two must keep matching.
        Co1.Text = CInt(A1.Text) + CInt(A2.Text) + CInt(A3.Text) + CInt(A4.Text)
        ' Integer division drops the remainder, so a total of 10 with divisor 3 gives 3.
        Di1.Text = P1 \ Divide.Text
        ' Rows B to L repeat row A with their own boxes, P field, Co box and Di box. A change to
        ' one row's formula has to be made in all twelve, or the cross-row sums below will mix
        ' rules.
        P2 = CInt(B1.Text) + CInt(B2.Text) + CInt(B3.Text) + CInt(B4.Text)
        Co2.Text = CInt(B1.Text) + CInt(B2.Text) + CInt(B3.Text) + CInt(B4.Text)
        Di2.Text = P2 \ Divide.Text
        P3 = CInt(C1.Text) + CInt(C2.Text) + CInt(C3.Text) + CInt(C4.Text)
        Co3.Text = CInt(C1.Text) + CInt(C2.Text) + CInt(C3.Text) + CInt(C4.Text)
        Di3.Text = P3 \ Divide.Text
        P4 = CInt(D1.Text) + CInt(D2.Text) + CInt(D3.Text) + CInt(D4.Text)
        Co4.Text = CInt(D1.Text) + CInt(D2.Text) + CInt(D3.Text) + CInt(D4.Text)
        Di4.Text = P4 \ Divide.Text
        P5 = CInt(E1.Text) + CInt(E2.Text) + CInt(E3.Text) + CInt(E4.Text)
        Co5.Text = CInt(E1.Text) + CInt(E2.Text) + CInt(E3.Text) + CInt(E4.Text)
        Di5.Text = P5 \ Divide.Text
        P6 = CInt(F1.Text) + CInt(F2.Text) + CInt(F3.Text) + CInt(F4.Text)
        Co6.Text = CInt(F1.Text) + CInt(F2.Text) + CInt(F3.Text) + CInt(F4.Text)
        Di6.Text = P6 \ Divide.Text
        P7 = CInt(G1.Text) + CInt(G2.Text) + CInt(G3.Text) + CInt(G4.Text)
        Co7.Text = CInt(G1.Text) + CInt(G2.Text) + CInt(G3.Text) + CInt(G4.Text)
        Di7.Text = P7 \ Divide.Text
        P8 = CInt(H1.Text) + CInt(H2.Text) + CInt(H3.Text) + CInt(H4.Text)
        Co8.Text = CInt(H1.Text) + CInt(H2.Text) + CInt(H3.Text) + CInt(H4.Text)
        Di8.Text = P8 \ Divide.Text
        P9 = CInt(I1.Text) + CInt(I2.Text) + CInt(I3.Text) + CInt(I4.Text)
        Co9.Text = CInt(I1.Text) + CInt(I2.Text) + CInt(I3.Text) + CInt(I4.Text)
        Di9.Text = P9 \ Divide.Text
        P10 = CInt(J1.Text) + CInt(J2.Text) + CInt(J3.Text) + CInt(J4.Text)
        Co10.Text = CInt(J1.Text) + CInt(J2.Text) + CInt(J3.Text) + CInt(J4.Text)
        Di10.Text = P10 \ Divide.Text
        P11 = CInt(K1.Text) + CInt(K2.Text) + CInt(K3.Text) + CInt(K4.Text)
        Co11.Text = CInt(K1.Text) + CInt(K2.Text) + CInt(K3.Text) + CInt(K4.Text)
        Di11.Text = P11 \ Divide.Text
        P12 = CInt(L1.Text) + CInt(L2.Text) + CInt(L3.Text) + CInt(L4.Text)
        Co12.Text = CInt(L1.Text) + CInt(L2.Text) + CInt(L3.Text) + CInt(L4.Text)
        Di12.Text = P12 \ Divide.Text

        ' Each RC box adds every row's share except its own, so RCn equals DiSUM minus Din. With
        ' divisor 3, row totals 10 and 11 and all other rows 0, the shares are 3 and 3. That gives
        ' RC1 = 3, RC2 = 3 and RC3 to RC12 = 6.
        RC1.Text = CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        RC2.Text = CInt(Di1.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        RC3.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        RC4.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        RC5.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        RC6.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        RC7.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        RC8.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        RC9.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di10.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        RC10.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        RC11.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di12.Text)
        RC12.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di11.Text)
        ' Each share was truncated, so this can be less than CoSUM divided by the divisor.
        ' Totals 10 and 11 with divisor 3 give 6, not 7.
        DiSUM.Text = CInt(Di1.Text) + CInt(Di2.Text) + CInt(Di3.Text) + CInt(Di4.Text) + CInt(Di5.Text) + CInt(Di6.Text) + CInt(Di7.Text) + CInt(Di8.Text) + CInt(Di9.Text) + CInt(Di10.Text) + CInt(Di11.Text) + CInt(Di12.Text)
        ' CoSUM adds the undivided totals from the P fields, so it is the full grand total. It is
        ' not rounded by the divisor.
        CoSUM.Text = CInt(P1) + CInt(P2) + CInt(P3) + CInt(P4) + CInt(P5) + CInt(P6) + CInt(P7) + CInt(P8) + CInt(P9) + CInt(P10) + CInt(P11) + CInt(P12)

        ' Because Din plus RCn is every share, each pay line works out to the row total minus
        ' DiSUM. In the example above, Pay1 = 10 - 3 - 3 = 4, Pay2 = 11 - 3 - 3 = 5, and a row
        ' totalling 0 gets -6, which is shown as is.
        Pay1.Text = CInt(Co1.Text) - CInt(Di1.Text) - CInt(RC1.Text)
        Pay2.Text = CInt(Co2.Text) - CInt(Di2.Text) - CInt(RC2.Text)
        Pay3.Text = CInt(Co3.Text) - CInt(Di3.Text) - CInt(RC3.Text)
        Pay4.Text = CInt(Co4.Text) - CInt(Di4.Text) - CInt(RC4.Text)
        Pay5.Text = CInt(Co5.Text) - CInt(Di5.Text) - CInt(RC5.Text)
        Pay6.Text = CInt(Co6.Text) - CInt(Di6.Text) - CInt(RC6.Text)
        Pay7.Text = CInt(Co7.Text) - CInt(Di7.Text) - CInt(RC7.Text)
        Pay8.Text = CInt(Co8.Text) - CInt(Di8.Text) - CInt(RC8.Text)
        Pay9.Text = CInt(Co9.Text) - CInt(Di9.Text) - CInt(RC9.Text)
        Pay10.Text = CInt(Co10.Text) - CInt(Di10.Text) - CInt(RC10.Text)
        Pay11.Text = CInt(Co11.Text) - CInt(Di11.Text) - CInt(RC11.Text)
        ' The pay lines must come after all RC boxes are filled, since each one reads its own
        ' row's RC box back as a number.
        Pay12.Text = CInt(Co12.Text) - CInt(Di12.Text) - CInt(RC12.Text)


    End Sub

End Class
End Namespace
