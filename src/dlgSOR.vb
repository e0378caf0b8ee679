Public Class dlgSOR
    Dim numx As UInt16
    Dim numy As UInt16
    Dim SORBool As Boolean = False
    'this sub does the math calc for when an SoR pops up
    Sub shadenumcalc()
        numx = txtdays.Text
        ' Days 1, 9, 17 and so on give 0, meaning the event is today. For day 5, (5 + 7) Mod 8 =
        ' 4, so it comes in 8 - 4 = 4 days; day 0 gives 7, so it comes in 1 day.
        numy = (numx + 7) Mod 8
        If numy > 0 Then
            numy = 8 - numy
            MsgBox("Next SoR is in " & numy & " Days", MsgBoxStyle.Information, "Informations")
            ' Any nonzero value tells cmdnumcalc_Click that the event is not today.
            numy = 1
        End If
    End Sub

    Private Sub txtdays_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdays.TextChanged
        'this if statement checks if the input into the textbox is numeric.
        'the calculations will all error out if the input is not numeric and this insulates them from errors and possible user frustration
        If IsNumeric(txtdays.Text) = False Then
            ' Clearing the box also fails this check. Resetting to "0" raises TextChanged again,
            ' which then passes.
            MsgBox("Input is not numeric. Please input numbers only", MsgBoxStyle.Critical, "warning")
            'this sets the text box back to default after the error mesage is cleared.
            txtdays.Text = "0"
        ElseIf CDbl(txtdays.Text) < 0 Or CDbl(txtdays.Text) > UInt16.MaxValue Then
            'numx is a UInt16, so a number below 0 or above 65535 would error out as well.
            MsgBox("Input is out of range. Please input a number from 0 to 65535", MsgBoxStyle.Critical, "warning")
            txtdays.Text = "0"
        End If
    End Sub

    Private Sub cmdnumcalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnumcalc.Click
        SORBool = False
        shadenumcalc()
        If numy = 0 Then
            SORBool = True
        End If
        If SORBool = True Then
            MsgBox("Next SoR is Today", MsgBoxStyle.Information, "Look Out")
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    Private Sub dlgSOR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
