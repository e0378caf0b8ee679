Public Class FrmMain

    ''' <summary>
    ''' End stops the whole process at once, so FormClosing and FormClosed handlers on any open form
    ''' do not run.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Integer 0 is implicitly converted to the string "0", which matches a counter value
        ' of 0 before any click. Only the count labels are set here; the bonus labels are left as
        ' they are.
        lblagicout.Text = 0
        lblstrcout.Text = 0
        lblendcout.Text = 0
        lblspdcout.Text = 0
        lblpercout.Text = 0
        lblwilcout.Text = 0
        lblintcout.Text = 0
    End Sub
    ''' <summary>
    ''' Each counter holds 0 before its first click and 1 to 10 after it. Because the handlers wrap
    ''' at 11, a counter never nears the Byte limit of 255, so the increment cannot overflow.
    ''' resetattributes sets all seven back to 0.
    ''' </summary>
    Dim strnum, endnum, aginum, pernum, wilnum, intnum, spdnum As Byte

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        strnum = strnum + 1
        If strnum = 11 Then
            strnum = 1
        End If



        Select Case strnum
            Case 1
                lblstrcout.Text = "I"
            Case 2
                lblstrcout.Text = "II"
            Case 3
                lblstrcout.Text = "III"
            Case 4
                lblstrcout.Text = "IV"
            Case 5
                lblstrcout.Text = "V"
            Case 6
                lblstrcout.Text = "VI"
            Case 7
                lblstrcout.Text = "VII"
            Case 8
                lblstrcout.Text = "VIII"
            Case 9
                lblstrcout.Text = "IX"
            Case 10
                lblstrcout.Text = "X"
        End Select
        ' Only the threshold ranks write the bonus. For any other rank no case matches and the
        ' previous text stays, so rank 7 still shows the +3 written when rank 5 was reached. After
        ' a wrap from X to I, the bonus drops from +5 back to +2.
        Select Case strnum
            Case 1
                lblbonstr.Text = "+2"
            Case 5
                lblbonstr.Text = "+3"
            Case 8
                lblbonstr.Text = "+4"
            Case 10
                lblbonstr.Text = "+5"

        End Select

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same increment, wrap at 11 and two-step display as Button1_Click, applied to endnum and
        ' its own pair of labels.
        endnum = endnum + 1
        If endnum = 11 Then
            endnum = 1
        End If

        Select Case endnum
            Case 1
                lblendcout.Text = "I"
            Case 2
                lblendcout.Text = "II"
            Case 3
                lblendcout.Text = "III"
            Case 4
                lblendcout.Text = "IV"
            Case 5
                lblendcout.Text = "V"
            Case 6
                lblendcout.Text = "VI"
            Case 7
                lblendcout.Text = "VII"
            Case 8
                lblendcout.Text = "VIII"
            Case 9
                lblendcout.Text = "IX"
            Case 10
                lblendcout.Text = "X"
        End Select

        ' Threshold ranks only, as for the first counter; ranks 2 to 4, 6, 7 and 9 keep the last
        ' bonus written.
        Select Case endnum
            Case 1
                lblbonend.Text = "+2"
            Case 5
                lblbonend.Text = "+3"
            Case 8
                lblbonend.Text = "+4"
            Case 10
                lblbonend.Text = "+5"


        End Select

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same pattern for intnum; because each counter lives in its own field, clicking one
        ' button never changes another counter's rank or bonus.
        intnum = intnum + 1
        If intnum = 11 Then
            intnum = 1
        End If
        Select Case intnum
            Case 1
                lblintcout.Text = "I"

            Case 2
                lblintcout.Text = "II"

            Case 3
                lblintcout.Text = "III"

            Case 4
                lblintcout.Text = "IV"

            Case 5
                lblintcout.Text = "V"

            Case 6
                lblintcout.Text = "VI"

            Case 7
                lblintcout.Text = "VII"

            Case 8
                lblintcout.Text = "VIII"

            Case 9
                lblintcout.Text = "IX"

            Case 10
                lblintcout.Text = "X"

        End Select

        Select Case intnum
            Case 1
                lblbonint.Text = "+2"
            Case 5
                lblbonint.Text = "+3"
            Case 8
                lblbonint.Text = "+4"
            Case 10
                lblbonint.Text = "+5"


        End Select

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        aginum = aginum + 1
        If aginum = 11 Then
            aginum = 1
        End If

        Select Case aginum
            Case 1
                lblagicout.Text = "I"

            Case 2
                lblagicout.Text = "II"

            Case 3
                lblagicout.Text = "III"

            Case 4
                lblagicout.Text = "IV"

            Case 5
                lblagicout.Text = "V"

            Case 6
                lblagicout.Text = "VI"

            Case 7
                lblagicout.Text = "VII"

            Case 8
                lblagicout.Text = "VIII"

            Case 9
                lblagicout.Text = "IX"

            Case 10
                lblagicout.Text = "X"

        End Select

        Select Case aginum
            Case 1
                lblbonagi.Text = "+2"
            Case 5
                lblbonagi.Text = "+3"
            Case 8
                lblbonagi.Text = "+4"
            Case 10
                lblbonagi.Text = "+5"


        End Select

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Same pattern for pernum and its labels, with the wrap from 10 to 1 on the eleventh
        ' click.
        pernum = pernum + 1
        If pernum = 11 Then
            pernum = 1
        End If

        Select Case pernum
            Case 1
                lblpercout.Text = "I"

            Case 2
                lblpercout.Text = "II"

            Case 3
                lblpercout.Text = "III"

            Case 4
                lblpercout.Text = "IV"

            Case 5
                lblpercout.Text = "V"

            Case 6
                lblpercout.Text = "VI"

            Case 7
                lblpercout.Text = "VII"

            Case 8
                lblpercout.Text = "VIII"

            Case 9
                lblpercout.Text = "IX"

            Case 10
                lblpercout.Text = "X"

        End Select

        Select Case pernum
            Case 1
                lblbonper.Text = "+2"
            Case 5
                lblbonper.Text = "+3"
            Case 8
                lblbonper.Text = "+4"
            Case 10
                lblbonper.Text = "+5"
      

        End Select
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Same pattern for spdnum and its labels.
        spdnum = spdnum + 1
        If spdnum = 11 Then
            spdnum = 1
        End If

        Select Case spdnum
            Case 1
                lblspdcout.Text = "I"

            Case 2
                lblspdcout.Text = "II"

            Case 3
                lblspdcout.Text = "III"

            Case 4
                lblspdcout.Text = "IV"

            Case 5
                lblspdcout.Text = "V"

            Case 6
                lblspdcout.Text = "VI"

            Case 7
                lblspdcout.Text = "VII"

            Case 8
                lblspdcout.Text = "VIII"

            Case 9
                lblspdcout.Text = "IX"

            Case 10
                lblspdcout.Text = "X"

        End Select

        Select Case spdnum
            Case 1
                lblbonspd.Text = "+2"
            Case 5
                lblbonspd.Text = "+3"
            Case 8
                lblbonspd.Text = "+4"
            Case 10
                lblbonspd.Text = "+5"
    

        End Select
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Same pattern for wilnum and its labels.
        wilnum = wilnum + 1
        If wilnum = 11 Then
            wilnum = 1
        End If

        Select Case wilnum
            Case 1
                lblwilcout.Text = "I"

            Case 2
                lblwilcout.Text = "II"

            Case 3
                lblwilcout.Text = "III"

            Case 4
                lblwilcout.Text = "IV"

            Case 5
                lblwilcout.Text = "V"

            Case 6
                lblwilcout.Text = "VI"

            Case 7
                lblwilcout.Text = "VII"

            Case 8
                lblwilcout.Text = "VIII"

            Case 9
                lblwilcout.Text = "IX"

            Case 10
                lblwilcout.Text = "X"

        End Select

        Select Case wilnum
            Case 1
                lblbonwil.Text = "+2"
            Case 5
                lblbonwil.Text = "+3"
            Case 8
                lblbonwil.Text = "+4"
            Case 10
                lblbonwil.Text = "+5"
        

        End Select
    End Sub

    Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripMenuItem.Click
        resetattributes()
    End Sub

    ''' <summary>
    ''' Sets every counter to 0 before updating the labels, so the next click on any button starts
    ''' again from rank I. The count labels get "0" through the same implicit conversion as the Load
    ''' handler. Each bonus label gets +1, a text that no button handler ever writes. The progress
    ''' bar and nummaj are not touched here; cmdmajbtn_Click clears those itself.
    ''' </summary>
    Sub resetattributes()
        strnum = 0
        intnum = 0
        wilnum = 0
        pernum = 0
        spdnum = 0
        endnum = 0
        aginum = 0
        lblstrcout.Text = 0
        lblwilcout.Text = 0
        lblpercout.Text = 0
        lblagicout.Text = 0
        lblspdcout.Text = 0
        lblendcout.Text = 0
        lblintcout.Text = 0
        lblbonagi.Text = "+1"
        lblbonstr.Text = "+1"
        lblbonend.Text = "+1"
        lblbonspd.Text = "+1"
        lblbonwil.Text = "+1"
        lblbonper.Text = "+1"
        lblbonint.Text = "+1"
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show opens the box without blocking, so this form stays usable while the box is open.
        AboutBox.Show()
    End Sub
    ''' <summary>
    ''' Counts clicks on cmdmajbtn. Between clicks it holds 0 to 10, because the handler sets it
    ''' back to 0 after the eleventh click.
    ''' </summary>
    Dim nummaj As Byte
    Private Sub cmdmajbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdmajbtn.Click
        ' The increment comes before the Select, so the first click from 0 shows 10%; in general a
        ' value n from 1 to 10 maps to n times ten percent on both the bar and the label.
        nummaj = nummaj + 1
        Select Case nummaj
            Case 0
                barlvlprog.Value = 0
                lbllvlprogress.Text = "0%"
            Case 1
                barlvlprog.Value = 10
                lbllvlprogress.Text = "10%"
            Case 2
                barlvlprog.Value = 20
                lbllvlprogress.Text = "20%"
            Case 3
                barlvlprog.Value = 30
                lbllvlprogress.Text = "30%"
            Case 4
                barlvlprog.Value = 40
                lbllvlprogress.Text = "40%"
            Case 5
                barlvlprog.Value = 50
                lbllvlprogress.Text = "50%"
            Case 6
                barlvlprog.Value = 60
                lbllvlprogress.Text = "60%"
            Case 7
                barlvlprog.Value = 70
                lbllvlprogress.Text = "70%"
            Case 8
                barlvlprog.Value = 80
                lbllvlprogress.Text = "80%"
            Case 9
                barlvlprog.Value = 90
                lbllvlprogress.Text = "90%"
            Case 10
                barlvlprog.Value = 100
                lbllvlprogress.Text = "100%"
        End Select
        ' The eleventh click matches no case above and starts a new level: counters, attribute
        ' display and bar all go back to their starting values. resetattributes does not touch the bar,
        ' so it is cleared here.
        If nummaj > 10 Then
            ' Setting 0 here means the next click lands on case 1 and shows 10% again, starting
            ' the cycle over.
            nummaj = 0
            resetattributes()
            barlvlprog.Value = 0
            lbllvlprogress.Text = "0%"
        End If
    End Sub

    Private Sub mnuSORCalc_Click(sender As System.Object, e As System.EventArgs) Handles mnuSORCalc.Click
        ' Show is used rather than ShowDialog, so this form stays usable while dlgSOR is open.
        dlgSOR.Show()
    End Sub

End Class
