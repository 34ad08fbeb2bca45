' Keeps a seven-row yes/no risk checklist in step with the form. Each row has a Yes button, a No
' button, a score label and two RiskData columns: column 0 holds the row's points and column 1 its
' 0/1 flag. The click handlers for rows 1 to 4 write the flag, show the points or 0, recolour the
' button pair and then call TotalScore_Risk. ScoreKaki redraws one row from the flags already
' stored in RiskData, and Clear_Button zeroes every flag and label. GyoNo, RiskYN and ScoreKoko
' are shared form fields that every handler overwrites, so they only describe the row handled
' last.
#Disable Warning IDE1006 ' 命名スタイル

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without a type, so it is an Object, and cases 3 to 7 of ScoreKaki compare it with 1
    ''' to pick which button of the pair is highlighted.
    ''' </summary>
    Dim temp_B

    ''' <summary>
    ''' Redraws row dokokara (1 to 7) from RiskData, with the label set to the points multiplied by
    ''' the stored flag. For example, 2 points and flag 1 show 2 in red, and flag 0 shows 0 in
    ''' black. Any other row number matches no case, so only the total is refreshed.
    ''' </summary>
    Private Sub ScoreKaki(ByVal dokokara As Short)
        GyoNo = dokokara
        RiskYN = RiskData(GyoNo, 1)
        ' GyoNo and RiskYN are form fields, so after this call they still hold this row and its
        ' flag.
        Select Case GyoNo
            Case 1
                Score10.Text = RiskData(GyoNo, 0) * RiskYN
                Score10.ForeColor = Color.Black
                If RiskYN = 1 Then
                    Button_11.ForeColor = Color.Black
                    Button_11.BackColor = iro_RiskY
                    Button_12.BackColor = Color.White
                    ' Red marks a row that counts toward the total, and the label was first reset
                    ' to black so that the No branch leaves it black.
                    Score10.ForeColor = Color.Red
                Else
                    Button_11.ForeColor = Color.Gray
                    Button_11.BackColor = Color.White
                    Button_12.ForeColor = Color.Black
                    Button_12.BackColor = iro_RiskN
                End If

            Case 2
                Score20.Text = RiskData(GyoNo, 0) * RiskYN
                Score20.ForeColor = Color.Black
                If RiskYN = 1 Then
                    Button_21.BackColor = iro_RiskY
                    Button_22.ForeColor = Color.Gray
                    Button_22.BackColor = Color.White
                    Score20.ForeColor = Color.Red
                Else
                    Button_21.ForeColor = Color.Gray
                    Button_21.BackColor = Color.White
                    Button_22.ForeColor = Color.Black
                    Button_22.BackColor = iro_RiskN
                End If

            ' From row 3 on, the colour branch tests temp_B rather than RiskYN, while the label
            ' text is still built from RiskData(GyoNo, 1).
            Case 3
                If temp_B = 1 Then
                    Button_31.ForeColor = Color.Black
                    Button_31.BackColor = iro_RiskY
                    Button_32.ForeColor = Color.Gray
                    Button_32.BackColor = Color.White
                    Score30.Text = RiskData(GyoNo, 0) * RiskData(GyoNo, 1)
                    Score30.ForeColor = Color.Red
                Else
                    Button_31.ForeColor = Color.Gray
                    Button_31.BackColor = Color.White
                    Button_32.ForeColor = Color.Black
                    Button_32.BackColor = iro_RiskN
                    Score30.Text = RiskData(GyoNo, 0) * RiskData(GyoNo, 1)
                    Score30.ForeColor = Color.Black
                End If
            Case 4
                If temp_B = 1 Then
                    Button_41.ForeColor = Color.Black
                    Button_41.BackColor = iro_RiskY
                    Button_42.ForeColor = Color.Gray
                    Button_42.BackColor = Color.White
                    Score40.Text = RiskData(GyoNo, 0) * RiskData(GyoNo, 1)
                    Score40.ForeColor = Color.Red
                Else
                    Button_41.ForeColor = Color.Gray
                    Button_41.BackColor = Color.White
                    Button_42.ForeColor = Color.Black
                    Button_42.BackColor = iro_RiskN
                    Score40.Text = RiskData(GyoNo, 0) * RiskData(GyoNo, 1)
                    Score40.ForeColor = Color.Black
                End If
            Case 5
                If temp_B = 1 Then
                    Button_51.ForeColor = Color.Black
                    Button_51.BackColor = iro_RiskY
                    Button_52.ForeColor = Color.Gray
                    Button_52.BackColor = Color.White
                    Score50.Text = RiskData(GyoNo, 0) * RiskData(GyoNo, 1)
                    Score50.ForeColor = Color.Red
                Else
                    Button_51.ForeColor = Color.Gray
                    Button_51.BackColor = Color.White
                    Button_52.ForeColor = Color.Black
                    Button_52.BackColor = iro_RiskN
                    Score50.Text = RiskData(GyoNo, 0) * RiskData(GyoNo, 1)
                    Score50.ForeColor = Color.Black
                End If
            Case 6
                If temp_B = 1 Then
                    Button_61.ForeColor = Color.Black
                    Button_61.BackColor = iro_RiskY
                    Button_62.ForeColor = Color.Gray
                    Button_62.BackColor = Color.White
                    Score60.Text = RiskData(GyoNo, 0) * RiskData(GyoNo, 1)
                    Score60.ForeColor = Color.Red
                Else
                    Button_61.ForeColor = Color.Gray
                    Button_61.BackColor = Color.White
                    Button_62.ForeColor = Color.Black
                    Button_62.BackColor = iro_RiskN
                    Score60.Text = RiskData(GyoNo, 0) * RiskData(GyoNo, 1)
                    Score60.ForeColor = Color.Black
                End If
            Case 7
                If temp_B = 1 Then
                    Button_71.ForeColor = Color.Black
                    Button_71.BackColor = iro_RiskY
                    Button_72.ForeColor = Color.Gray
                    Button_72.BackColor = Color.White
                    Score70.Text = RiskData(GyoNo, 0) * RiskData(GyoNo, 1)
                    Score70.ForeColor = Color.Red
                Else
                    Button_71.ForeColor = Color.Gray
                    Button_71.BackColor = Color.White
                    Button_72.ForeColor = Color.Black
                    Button_72.BackColor = iro_RiskN
                    Score70.Text = RiskData(GyoNo, 0) * RiskData(GyoNo, 1)
                    Score70.ForeColor = Color.Black
                End If
        End Select
        ' Runs after the row's label and colours are written, whichever case ran, so the total is
        ' refreshed once per redraw.
        TotalScore_Risk()
    End Sub

    ''' <summary>
    ''' Resets the Age_in, Setake_in and VC_in inputs before clearing the checklist rows.
    ''' </summary>
    Private Sub Button_Clear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Clear.Click
        Age_in = 0
        Setake_in = 0
        VC_in = 0
        Clear_Button()
    End Sub

    Private Sub Clear_Button()
        ' Only the flag column is zeroed. The points in column 0 are kept, so a later Yes click or
        ' ScoreKaki call still finds them.
        For i As Integer = 1 To 7
            RiskData(i, 1) = 0
        Next
        ' Labels are set to 0 directly instead of points times flag, which gives the same result
        ' now that every flag is 0.
        Score10.Text = 0 : Score10.ForeColor = Color.Black
        Score20.Text = 0 : Score20.ForeColor = Color.Black
        Score30.Text = 0 : Score30.ForeColor = Color.Black
        Score40.Text = 0 : Score40.ForeColor = Color.Black
        Score50.Text = 0 : Score50.ForeColor = Color.Black
        Score60.Text = 0 : Score60.ForeColor = Color.Black
        Score70.Text = 0 : Score70.ForeColor = Color.Black
        ' White Yes buttons and iro_RiskN No buttons are the same No-state colours that the click
        ' handlers use.
        Button_11.BackColor = Color.White
        Button_21.BackColor = Color.White
        Button_31.BackColor = Color.White
        Button_41.BackColor = Color.White
        Button_51.BackColor = Color.White
        Button_61.BackColor = Color.White
        Button_71.BackColor = Color.White
        Button_12.BackColor = iro_RiskN
        Button_22.BackColor = iro_RiskN
        Button_32.BackColor = iro_RiskN
        Button_42.BackColor = iro_RiskN
        Button_52.BackColor = iro_RiskN
        Button_62.BackColor = iro_RiskN
        Button_72.BackColor = iro_RiskN

        ' Called after all flags are zeroed, so it reads the cleared RiskData.
        TotalScore_Risk()
    End Sub

    ''' <summary>
    ''' Row 1 is the only row whose buttons also set Sex_in (0 for this button, 1 for Button_12) and
    ''' call keisan_VC_Check. That call comes after TotalScore_Risk, once the flag and total are
    ''' updated.
    ''' </summary>
    Private Sub Button_11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_11.Click
        Sex_in = 0
        GyoNo = 1
        RiskYN = 1
        ' The flag must be stored before TotalScore_Risk runs, because that call is made with
        ' RiskData already holding the new value.
        RiskData(GyoNo, 1) = RiskYN
        ' With the flag at 1, the shown score is just the row's points, the same value ScoreKaki
        ' gets from points times 1.
        ScoreKoko = RiskData(GyoNo, 0)
        Score10.Text = ScoreKoko
        Score10.ForeColor = Color.Red
        Button_11.BackColor = iro_RiskY
        Button_12.BackColor = Color.White
        TotalScore_Risk()
        keisan_VC_Check()
    End Sub

    Private Sub Button_12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_12.Click
        Sex_in = 1
        GyoNo = 1
        RiskYN = 0
        RiskData(GyoNo, 1) = RiskYN
        ' A No answer shows 0 directly, matching points times 0.
        ScoreKoko = 0
        Score10.Text = ScoreKoko
        Score10.ForeColor = Color.Black
        Button_11.BackColor = Color.White
        Button_12.BackColor = iro_RiskN
        TotalScore_Risk()
        keisan_VC_Check()
    End Sub

    ''' <summary>
    ''' Rows 2 to 4 follow the row 1 pattern without Sex_in or keisan_VC_Check: store the flag, show
    ''' the points, colour the pair, then refresh the total.
    ''' </summary>
    Private Sub Button_21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_21.Click
        GyoNo = 2
        RiskYN = 1
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = RiskData(GyoNo, 0)
        Score20.Text = ScoreKoko
        Score20.ForeColor = Color.Red
        Button_21.BackColor = iro_RiskY
        Button_22.BackColor = Color.White
        TotalScore_Risk()
    End Sub

    ''' <summary>
    ''' Setting the flag to 0 removes row 2's points from anything that reads RiskData column 1
    ''' afterwards.
    ''' </summary>
    Private Sub Button_22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_22.Click
        GyoNo = 2
        RiskYN = 0
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = 0
        Score20.Text = ScoreKoko
        Score20.ForeColor = Color.Black
        Button_21.BackColor = Color.White
        Button_22.BackColor = iro_RiskN
        TotalScore_Risk()
    End Sub

    ''' <summary>
    ''' Same as row 2, writing RiskData(3, 1) and using Score30 with the Button_31 and Button_32
    ''' pair.
    ''' </summary>
    Private Sub Button_31_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_31.Click
        GyoNo = 3
        RiskYN = 1
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = RiskData(GyoNo, 0)
        Score30.Text = ScoreKoko
        Score30.ForeColor = Color.Red
        Button_31.BackColor = iro_RiskY
        Button_32.BackColor = Color.White
        TotalScore_Risk()
    End Sub

    ''' <summary>
    ''' Resets row 3 to the No state, so Score30 shows 0 in black.
    ''' </summary>
    Private Sub Button_32_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_32.Click
        GyoNo = 3
        RiskYN = 0
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = 0
        Score30.Text = ScoreKoko
        Score30.ForeColor = Color.Black
        Button_31.BackColor = Color.White
        Button_32.BackColor = iro_RiskN
        TotalScore_Risk()
    End Sub

    ''' <summary>
    ''' Row 4's Yes handler. As in the others, the label and colours are set here directly rather
    ''' than through ScoreKaki.
    ''' </summary>
    Private Sub Button_41_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_41.Click
        GyoNo = 4
        RiskYN = 1
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = RiskData(GyoNo, 0)
        Score40.Text = ScoreKoko
        Score40.ForeColor = Color.Red
        Button_41.BackColor = iro_RiskY
        Button_42.BackColor = Color.White
        TotalScore_Risk()
    End Sub

    ''' <summary>
    ''' Row 4's No handler ends with TotalScore_Risk, called after RiskData(4, 1) is set to 0.
    ''' </summary>
    Private Sub Button_42_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_42.Click
        GyoNo = 4
        RiskYN = 0
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = 0
        Score40.Text = ScoreKoko
        Score40.ForeColor = Color.Black
        Button_41.BackColor = Color.White
        Button_42.BackColor = iro_RiskN
        TotalScore_Risk()
    End Sub

End Class
