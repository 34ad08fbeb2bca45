' Handles the form's yes/no screening buttons and its vital-capacity (VC) calculation. Each button
' stores a flag in the RiskData or HALData row it owns and may refresh that row's score label and
' button colours. It then calls TotalScore_Risk or ScoreAll_HAL. keisan_VC_Check drives the VC
' part: keisan_VC computes predicted VC in mL from sex, age and height by three equations, and
' keisan_pVC divides the measured VC_in by each. The predicted values and result strings live in
' shared fields, so keisan_pVC must follow keisan_VC in the same pass.
Partial Public Class MainForm
    Inherits Form

    Dim Sex_in, Age_in, Setake_in, VC_in As Object
    ''' <summary>
    ''' Scratch values that every handler overwrites; they hold nothing between clicks.
    ''' </summary>
    Dim GyoNo, RiskYN, ScoreKoko, iro_RiskN, iro_RiskY As Object
    ''' <summary>
    ''' Two-dimensional tables indexed (row, column): column 0 holds a row's score and column 1 the
    ''' 1/0 flag that the buttons set.
    ''' </summary>
    Dim RiskData, HALData As Object
    Dim Mspline As Double
    Dim VC_JRS2014, VC_JRS2001, VC_Baldwin, pVC As Object
    Dim VC_JRS2014S, VC_JRS2001S, VC_BaldwinS As Object
    Dim pVC_JRS2014S, pVC_JRS2001S, pVC_BaldwinS As Object
    ''' <summary>
    ''' Lookup table read with age as the row index; keisan_VC divides each entry by 10000 before
    ''' using it.
    ''' </summary>
    Dim spiroJRS2014 As Object

#Region "危険因子のスクリーン"
    Private Sub Button_51_Click(sender As Object, e As EventArgs) Handles Button_51.Click
        GyoNo = 5
        RiskYN = 1
        ' The flag is stored before TotalScore_Risk is called, so that call runs after the row is
        ' updated.
        RiskData(GyoNo, 1) = RiskYN
        ' "Yes" shows the row's own score from column 0 in red, while the matching "No" handler
        ' shows 0 in black.
        ScoreKoko = RiskData(GyoNo, 0)
        Score50.Text = ScoreKoko
        Score50.ForeColor = Color.Red
        Button_51.BackColor = iro_RiskY
        Button_52.BackColor = Color.White
        TotalScore_Risk()
    End Sub
    Private Sub Button_52_Click(sender As Object, e As EventArgs) Handles Button_52.Click
        GyoNo = 5
        RiskYN = 0
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = 0
        Score50.Text = ScoreKoko
        Score50.ForeColor = Color.Black
        Button_51.BackColor = Color.White
        Button_52.BackColor = iro_RiskN
        TotalScore_Risk()
    End Sub
    Private Sub Button_61_Click(sender As Object, e As EventArgs) Handles Button_61.Click
        GyoNo = 6
        RiskYN = 1
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = RiskData(GyoNo, 0)
        Score60.Text = ScoreKoko
        Score60.ForeColor = Color.Red
        Button_61.BackColor = iro_RiskY
        Button_62.BackColor = Color.White
        TotalScore_Risk()
    End Sub
    Private Sub Button_62_Click(sender As Object, e As EventArgs) Handles Button_62.Click
        GyoNo = 6
        RiskYN = 0
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = 0
        Score60.Text = ScoreKoko
        Score60.ForeColor = Color.Black
        Button_61.BackColor = Color.White
        Button_62.BackColor = iro_RiskN
        TotalScore_Risk()
    End Sub
    Private Sub Button_71_Click(sender As Object, e As EventArgs) Handles Button_71.Click
        GyoNo = 7
        RiskYN = 1
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = RiskData(GyoNo, 0)
        Score70.Text = ScoreKoko
        Score70.ForeColor = Color.Red
        Button_71.BackColor = iro_RiskY
        Button_72.BackColor = Color.White
        TotalScore_Risk()
    End Sub
    Private Sub Button_72_Click(sender As Object, e As EventArgs) Handles Button_72.Click
        GyoNo = 7
        RiskYN = 0
        RiskData(GyoNo, 1) = RiskYN
        ScoreKoko = 0
        Score70.Text = ScoreKoko
        Score70.ForeColor = Color.Black
        Button_71.BackColor = Color.White
        Button_72.BackColor = iro_RiskN
        TotalScore_Risk()
    End Sub
#End Region

#Region "VC選択"
    Private Sub keisan_VC_Check()
        ' The product is zero when either input is zero, so a blank age or height skips the
        ' calculation. For example, age 40, height 160 and VC 0 give predicted values but no
        ' percentages.
        If Age_in * Setake_in <> 0 Then
            keisan_VC()
        End If
        ' Needs the predicted values that keisan_VC has just set in this same pass.
        If Age_in * Setake_in * VC_in <> 0 Then
            keisan_pVC()
        End If
    End Sub
    Private Sub keisan_pVC()
        pVC = 0
        ' A predicted value left at 0 (out of range or missing spline) skips the division. That
        ' avoids dividing by zero and keeps the range text set by keisan_VC.
        If VC_JRS2014 <> 0 Then
            ' VC_in 3000 against a predicted 3500 gives 100*3000/3500 ≈ 85.71 before Keta_Moji
            ' formats it to one decimal.
            pVC = 100 * VC_in / VC_JRS2014
            pVC_JRS2014S = Keta_Moji(pVC, 1) & " %"
        End If
        ' The pVC labels are written only here, so they change only when VC_in is nonzero.
        Label_pVC_JRS2014.Text = pVC_JRS2014S

        If VC_JRS2001 <> 0 Then
            pVC = 100 * VC_in / VC_JRS2001
            pVC_JRS2001S = Keta_Moji(pVC, 1) & " %"
        End If
        Label_pVC_JRS2001.Text = pVC_JRS2001S

        If VC_Baldwin <> 0 Then
            pVC = 100 * VC_in / VC_Baldwin
            pVC_BaldwinS = Keta_Moji(pVC, 1) & " %"
        End If
        Label_pVC_Baldwin.Text = pVC_BaldwinS

    End Sub

    Private Sub keisan_VC()
        ' Clearing every result first means an equation whose checks fail shows only its message
        ' and not a value from an earlier run.
        VC_JRS2014 = 0 : VC_JRS2001 = 0 : VC_Baldwin = 0
        VC_JRS2014S = "" : VC_JRS2001S = "" : VC_BaldwinS = ""
        pVC_JRS2014S = "" : pVC_JRS2001S = "" : pVC_BaldwinS = ""
        temp_D = 0
        ' Only 1 (女性) selects the women's equations; every other value, including unset, uses
        ' the men's.
        If Sex_in = 1 Then   'Women
            ' Age is checked before height, so when both are out of range only the age message is
            ' shown.
            If Age_in < 17 Or Age_in > 93 Then
                VC_JRS2014S = ":年齢"
                pVC_JRS2014S = "17- 93 yrs "
            ElseIf Setake_in < 96 Or Setake_in > 250 Then
                VC_JRS2014S = ":身長"
                pVC_JRS2014S = " 96- 250 cm"
            Else
                ' The table is indexed directly by age, so it needs a row for every age from 17 to
                ' 93. Column 6 is used for women and column 5 for men.
                Mspline = spiroJRS2014(Age_in, 6)
                ' The table entry is divided by 10000 to give the spline term added inside the
                ' exponent.
                Mspline /= 10000
                ' A zero entry is treated as missing, and the equation is not evaluated.
                If Mspline = 0 Then
                    VC_JRS2014S = "Mspline"
                    pVC_JRS2014S = " = ???"
                Else
                    VC_JRS2014 = Math.Exp(-8.0707 + 1.9399 * Math.Log(Setake_in) - 0.1678 * Math.Log(Age_in) + Mspline)
                    ' The equation yields litres; multiplying by 1000 gives mL to match VC_in.
                    VC_JRS2014 *= 1000
                    VC_JRS2014S = Keta_Moji(VC_JRS2014, 0)
                End If
            End If
            If Age_in < 20 Or Age_in > 100 Then         ' JRS2001
                VC_JRS2001S = ":年齢"
                pVC_JRS2001S = "20-100 yrs"
            ElseIf Setake_in < 120 Or Setake_in > 190 Then
                VC_JRS2001S = ":身長"
                pVC_JRS2001S = "120-190 cm"
            Else
                VC_JRS2001 = 0.032 * Setake_in - 0.018 * Age_in - 1.178
                ' Rounding to three decimals in litres makes the mL result whole. For height 160
                ' and age 40: 5.12 - 0.72 - 1.178 = 3.222 L, giving 3222.
                VC_JRS2001 = Math.Round(VC_JRS2001, 3, MidpointRounding.AwayFromZero)
                VC_JRS2001 *= 1000
                VC_JRS2001S = Keta_Moji(VC_JRS2001, 0)
            End If
            If Age_in < 16 Or Age_in > 95 Then         ' Baldwin
                VC_BaldwinS = ":Baldwin"
                pVC_BaldwinS = "16-80 yrs"
            ElseIf Setake_in < 60 Or Setake_in > 250 Then
                VC_BaldwinS = ":Baldwin"
                pVC_BaldwinS = "60-250 cm"
            Else
                VC_Baldwin = (21.78 - 0.101 * Age_in) * Setake_in
                ' For age 40 and height 160: (21.78 - 4.04) * 160 = 2838.4, which rounds to 2838
                ' mL.
                VC_Baldwin = Math.Round(VC_Baldwin, 0, MidpointRounding.AwayFromZero)
                VC_BaldwinS = Keta_Moji(VC_Baldwin, 0)
            End If
        Else                     'Men
            If Age_in < 17 Or Age_in > 90 Then
                VC_JRS2014S = ":年齢"
                pVC_JRS2014S = "17- 90 yrs "
            ElseIf Setake_in < 105 Or Setake_in > 250 Then
                VC_JRS2014S = ":身長"
                pVC_JRS2014S = "105- 250 cm"
            Else
                ' The men's branch follows the same steps with its own ranges, table column and
                ' coefficients.
                Mspline = spiroJRS2014(Age_in, 5)
                Mspline /= 10000
                If Mspline = 0 Then
                    pVC_JRS2014S = "エラー"
                    VC_JRS2014S = "Mspline = ???"
                Else
                    VC_JRS2014 = Math.Exp(-8.8317 + 2.1043 * Math.Log(Setake_in) - 0.1382 * Math.Log(Age_in) + Mspline)
                    VC_JRS2014 *= 1000
                    VC_JRS2014S = Keta_Moji(VC_JRS2014, 0)
                End If
            End If
            If Age_in < 20 Or Age_in > 100 Then         ' JRS2001
                VC_JRS2001S = ":年齢"
                pVC_JRS2001S = "20-100 yrs"
            ElseIf Setake_in < 120 Or Setake_in > 190 Then
                VC_JRS2001S = ":身長"
                pVC_JRS2001S = "120-190 cm"
            Else
                ' For height 170 and age 40: 7.65 - 0.92 - 2.258 = 4.472 L, giving 4472 mL.
                VC_JRS2001 = 0.045 * Setake_in - 0.023 * Age_in - 2.258
                VC_JRS2001 = Math.Round(VC_JRS2001, 3, MidpointRounding.AwayFromZero)
                VC_JRS2001 *= 1000
                VC_JRS2001S = Keta_Moji(VC_JRS2001, 0)
            End If
            If Age_in < 16 Or Age_in > 95 Then         ' Baldwin
                VC_BaldwinS = ":Baldwin"
                pVC_BaldwinS = "16- 95 yrs"
            ElseIf Setake_in < 60 Or Setake_in > 250 Then
                VC_BaldwinS = ":Baldwin"
                pVC_BaldwinS = "60-250 cm"
            Else
                ' For age 50 and height 170: (27.63 - 5.6) * 170 = 3745.1, which rounds to 3745
                ' mL.
                VC_Baldwin = (27.63 - 0.112 * Age_in) * Setake_in
                VC_Baldwin = Math.Round(VC_Baldwin, 0, MidpointRounding.AwayFromZero)
                VC_BaldwinS = Keta_Moji(VC_Baldwin, 0)
            End If
        End If
        ' Each label receives a value in mL, a short out-of-range tag, or an empty string.
        Label_VC_JRS2014.Text = VC_JRS2014S
        Label_VC_JRS2001.Text = VC_JRS2001S
        Label_VC_Baldwin.Text = VC_BaldwinS

    End Sub
#End Region

#Region "HALスコア"
    Private Sub Button11_HAL_Click(sender As Object, e As EventArgs) Handles Button11_HAL.Click
        GyoNo = 1
        RiskYN = 1
        ' Rows 1 and 2 only store the flag here; no label or colour is changed in these handlers.
        HALData(GyoNo, 1) = RiskYN
        ScoreAll_HAL()
    End Sub
    Private Sub Button12_HAL_Click(sender As Object, e As EventArgs) Handles Button12_HAL.Click
        GyoNo = 1
        RiskYN = 0
        HALData(GyoNo, 1) = RiskYN
        ScoreAll_HAL()
    End Sub
    Private Sub Button21_HAL_Click(sender As Object, e As EventArgs) Handles Button21_HAL.Click
        GyoNo = 2
        RiskYN = 1
        HALData(GyoNo, 1) = RiskYN
        ScoreAll_HAL()
    End Sub
    Private Sub Button22_HAL_Click(sender As Object, e As EventArgs) Handles Button22_HAL.Click
        GyoNo = 2
        RiskYN = 0
        HALData(GyoNo, 1) = RiskYN
        ScoreAll_HAL()
    End Sub
    Private Sub Button31_HAL_Click(sender As Object, e As EventArgs) Handles Button31_HAL.Click
        GyoNo = 3
        RiskYN = 1
        HALData(GyoNo, 1) = RiskYN
        ' Multiplying by the flag shows the row's score for "yes" and 0 for "no".
        Score3_HAL.Text = HALData(GyoNo, 0) * RiskYN
        Score3_HAL.ForeColor = Color.Red
        Button31_HAL.BackColor = iro_RiskY
        Button32_HAL.BackColor = Color.White
        ScoreAll_HAL()
    End Sub
    Private Sub Button32_HAL_Click(sender As Object, e As EventArgs) Handles Button32_HAL.Click
        GyoNo = 3
        RiskYN = 0
        HALData(GyoNo, 1) = RiskYN
        Score3_HAL.Text = HALData(GyoNo, 0) * RiskYN
        Score3_HAL.ForeColor = Color.Black
        Button32_HAL.BackColor = iro_RiskN
        Button31_HAL.BackColor = Color.White
        ScoreAll_HAL()
    End Sub

#End Region

End Class
