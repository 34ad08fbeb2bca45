' Scores the three HAL rows and colours their risk buttons, offers reference links that are copied
' to the clipboard and sometimes opened, and collects age, height and VC through range-checked
' input prompts. Reference handlers stage text in temp_S and the Msg_ fields before calling
' Link_Kakunin. Input handlers set LocateX, LocateY and the inQ limits before calling inQ_1B,
' which leaves its result in inQ. Both paths reuse the MsgBox1B dialog and show it modally, so
' each caller resumes only after it is closed.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Screen position for the input prompt, set by each input button relative to the form before
    ''' inQ_1B runs.
    ''' </summary>
    Private LocateX, LocateY
    ''' <summary>
    ''' inQ carries inQ_1B's result back to the caller; inQmoji, inQmini and inQmax are the label
    ''' and inclusive limits the caller must set first.
    ''' </summary>
    Private inQ, inQmini, inQmax, inQmoji
    Private temp_S1 As String

    Private iro_Check
    Private iro_OK
    Private iro_Go
    ''' <summary>
    ''' Staged by each reference handler and read by Link_Kakunin; Msg_Label_2 also decides whether
    ''' the link is opened.
    ''' </summary>
    Private Msg_Label_1 As String
    Private Msg_Label_2 As String
    Private Msg_ButtonText As String
    Private Msg_ButtonColor


    ''' <summary>
    ''' Each row's shown score is its points times its yes/no flag. A 0 flag shows 0 in black with
    ''' the no button highlighted, and any other flag shows the product in red with the yes button
    ''' highlighted.
    ''' </summary>
    Private Sub ScoreAll_HAL()
        GyoNo = 1
        RiskYN = HALData(GyoNo, 1)
        Score1_HAL.Text = HALData(GyoNo, 0) * RiskYN
        If RiskYN = 0 Then
            Score1_HAL.ForeColor = Color.Black
            Button12_HAL.BackColor = iro_RiskN
            Button11_HAL.BackColor = Color.White
        Else
            Score1_HAL.ForeColor = Color.Red
            Button11_HAL.BackColor = iro_RiskY
            Button12_HAL.BackColor = Color.White
        End If

        GyoNo = 2
        RiskYN = HALData(GyoNo, 1)
        Score2_HAL.Text = HALData(GyoNo, 0) * RiskYN
        If RiskYN = 0 Then
            Score2_HAL.ForeColor = Color.Black
            Button22_HAL.BackColor = iro_RiskN
            Button21_HAL.BackColor = Color.White
        Else
            Score2_HAL.ForeColor = Color.Red
            Button21_HAL.BackColor = iro_RiskY
            Button22_HAL.BackColor = Color.White
        End If

        GyoNo = 3
        RiskYN = HALData(GyoNo, 1)
        Score3_HAL.Text = HALData(GyoNo, 0) * RiskYN
        If RiskYN = 0 Then
            Score3_HAL.ForeColor = Color.Black
            Button32_HAL.BackColor = iro_RiskN
            Button31_HAL.BackColor = Color.White
        Else
            Score3_HAL.ForeColor = Color.Red
            Button31_HAL.BackColor = iro_RiskY
            Button32_HAL.BackColor = Color.White
        End If

        Call TotalScore_HAL()
    End Sub

    ''' <summary>
    ''' Sums points times flag over rows 1 to 3 and colours the total in three bands: above 1, above
    ''' 0, and 0 or less. For example, two flagged rows worth 1 point each give 2 and the iro_Dame
    ''' colour.
    ''' </summary>
    Private Sub TotalScore_HAL()
        ScoreTotal = 0
        For i As Integer = 1 To 3
            ScoreTotal = ScoreTotal + HALData(i, 0) * HALData(i, 1)
        Next
        Score0_HAL.Text = ScoreTotal

        If ScoreTotal > 1 Then
            Score0_HAL.BackColor = iro_Dame
        ElseIf ScoreTotal > 0 Then
            Score0_HAL.BackColor = iro_RiskY
        Else
            Score0_HAL.BackColor = iro_RiskN
        End If

    End Sub


    Private Sub Label_11_Sansyou_Click(sender As Object, e As EventArgs) Handles Label_11_Sansyou.Click
        temp_S = "https://pubmed.ncbi.nlm.nih.gov/25352311/"
        Msg_Label_1 = "National Library of Medicine"
        Msg_Label_2 = "リンク先"
        Msg_ButtonText = "閉じる"
        Msg_ButtonColor = iro_Go
        Call Link_Kakunin()
    End Sub
    Private Sub Label_12_Sansyou_Click(sender As Object, e As EventArgs) Handles Label_12_Sansyou.Click
        temp_S = "https://www.google.com/url?sa=t&source=web&rct=j&opi=89978449&url=https://mhlw-grants.niph.go.jp/system/files/report_pdf/202011065A-buntan5.pdf&ved=2ahUKEwjvlN-Up5eVAxVTin0EHe1WAuc4ChAWegQINBAB&usg=AOvVaw0ECGc7qEd9zwEaaOE26SPm"
        Msg_Label_1 = "厚生労働科学研究費補助金 分担研究報告書"
        Msg_Label_2 = "ダウンロード先"
        Msg_ButtonText = "閉じる"
        Msg_ButtonColor = iro_OK
        Call Link_Kakunin()
    End Sub
    Private Sub Label_13_Sansyou_Click(sender As Object, e As EventArgs) Handles Label_13_Sansyou.Click
        temp_S = "https://publications.ersnet.org/content/erj/61/5/2201634"
        Msg_Label_1 = "A predictive model for acute exacerbation of idiopathic interstitial pneumonias"
        Msg_Label_2 = "リンク先"
        Msg_ButtonText = "閉じる"
        Msg_ButtonColor = iro_Go
        Call Link_Kakunin()
    End Sub
    Private Sub Label_14_Sansyou_Click(sender As Object, e As EventArgs) Handles Label_14_Sansyou.Click

        temp_S = "https://www.hama-med.ac.jp/mt_files/f010fa1d2be0f26f7908e59787bd5a38.pdf"
        Msg_Label_1 = "HAL スコア"
        Msg_Label_2 = "ダウンロード先"
        Msg_ButtonText = "閉じる"
        Msg_ButtonColor = iro_OK
        Call Link_Kakunin()
    End Sub
    Private Sub Label_21_Sansyou_Click(sender As Object, e As EventArgs) Handles Label_21_Sansyou.Click
        temp_S = "https://www.jrs.or.jp/activities/guidelines/statement/20220428151435.html"
        Msg_Label_1 = "LMS法による日本人のスパイロメトリー新基準値"
        Msg_Label_2 = "リンク先"
        Msg_ButtonText = "閉じる"
        Msg_ButtonColor = iro_Go
        Call Link_Kakunin()
    End Sub
    Private Sub Label_22_Sansyou_Click(sender As Object, e As EventArgs) Handles Label_22_Sansyou.Click
        temp_S = "https://www.jrs.Or.jp/activities/guidelines/file/039050000j.pdf"
        Msg_Label_1 = "日本人のスパイログラムと動脈血液ガス分圧基準値"
        Msg_Label_2 = "ダウンロード先"
        Msg_ButtonText = "閉じる"
        Msg_ButtonColor = iro_OK
        Call Link_Kakunin()
    End Sub
    Private Sub Label1_About_Click(sender As Object, e As EventArgs) Handles Label1_About.Click
        temp_S = "https://www.fenvovex.example/"
        Msg_Label_1 = "FenvoVex：ホームページ"
        Msg_Label_2 = "リンク先"
        Msg_ButtonText = "閉じる"
        Msg_ButtonColor = iro_Go
        Call Link_Kakunin()
    End Sub


    ''' <summary>
    ''' Copies temp_S to the clipboard first, so it is available even when not opened, then fills
    ''' and shows the shared dialog modally. Only entries whose second label is the link-destination
    ''' text are opened through the shell, after the dialog closes; download entries are only
    ''' copied.
    ''' </summary>
    Private Sub Link_Kakunin()
        Clipboard.SetText(temp_S)    'クリップボード(貼り付け板)にコピー
        MsgBox1B.Label1_1B.Text = Msg_Label_1
        MsgBox1B.Label2_1B.Text = Msg_Label_2 + " ： クリップボードにコピーしました。"
        MsgBox1B.Button10_1B.Text = Msg_ButtonText
        MsgBox1B.Button10_1B.BackColor = Msg_ButtonColor
        MsgBox1B.ShowDialog()
        If Msg_Label_2 = "リンク先" Then
            Dim myProcessStartInfo As ProcessStartInfo = New ProcessStartInfo
            With myProcessStartInfo
                .FileName = temp_S
                ' Shell execution lets the URL go to its default handler instead of being started
                ' as a program file.
                .UseShellExecute = True
            End With
            Process.Start(myProcessStartInfo)
        End If
    End Sub

    ''' <summary>
    ''' A 0 result can only mean non-numeric entry, since inQ_1B clamps every number to at least 18.
    ''' In that case the button is marked with the check colour and the VC calculation is skipped.
    ''' </summary>
    Private Sub Button_Age_In_Click(sender As Object, e As EventArgs) Handles Button_Age_In.Click
        LocateX = Me.Left + 120
        LocateY = Me.Top + 440
        inQmoji = "年齢 "
        inQmini = 18
        inQmax = 95
        Call inQ_1B()
        Age_in = inQ

        If inQ = 0 Then
            Button_Age_In.Text = "**"
            Button_Age_In.BackColor = iro_Check
        Else
            Button_Age_In.Text = Keta_Moji(inQ, 0)
            Button_Age_In.BackColor = Color.White
            Call keisan_VC_Check()
        End If

    End Sub
    ''' <summary>
    ''' Same pattern as age, with limits 100 to 190 and the prompt placed 40 pixels lower.
    ''' </summary>
    Private Sub Button_Setake_In_Click(sender As Object, e As EventArgs) Handles Button_Setake_In.Click
        LocateX = Me.Left + 120
        LocateY = Me.Top + 480
        inQmoji = "身長"
        inQmini = 100
        inQmax = 190
        Call inQ_1B()
        Setake_in = inQ

        If inQ = 0 Then
            Button_Setake_In.Text = "***"
            Button_Setake_In.BackColor = iro_Check
        Else
            Button_Setake_In.Text = Keta_Moji(inQ, 0)
            Button_Setake_In.BackColor = Color.White
            Call keisan_VC_Check()
        End If

    End Sub
    ''' <summary>
    ''' Same pattern with limits 1000 to 6000; any accepted value reruns keisan_VC_Check.
    ''' </summary>
    Private Sub Button_VC_In_Click(sender As Object, e As EventArgs) Handles Button_VC_In.Click
        LocateX = Me.Left + 120
        LocateY = Me.Top + 520
        inQmoji = "VC"
        inQmini = 1000
        inQmax = 6000
        Call inQ_1B()
        VC_in = inQ

        If inQ = 0 Then
            Button_VC_In.Text = "****"
            Button_VC_In.BackColor = iro_Check
        Else
            Button_VC_In.Text = Keta_Moji(inQ, 0)
            Button_VC_In.BackColor = Color.White
            Call keisan_VC_Check()
        End If

    End Sub


    ''' <summary>
    ''' Numeric text is converted and clamped to the caller's limits with a notice, e.g. age 120
    ''' becomes 95 and 5 becomes 18. Anything else, including the empty string returned on Cancel,
    ''' gives 0 and an error notice.
    ''' </summary>
    Private Sub inQ_1B()
        inQ = 0
        temp_S1 = inQmoji + " （　" + inQmini.ToString() + " - " + inQmax.ToString() + " )  "
        temp_S = InputBox(temp_S1 + " を入力して下さい。", "", , LocateX, LocateY)

        If IsNumeric(temp_S) Then
            ' CLng rounds fractions to the nearest whole number, with halves going to the even
            ' neighbour, so 172.5 becomes 172 before the range check.
            inQ = CLng(temp_S)
            If inQ < inQmini Then
                inQ = inQmini
                MsgBox1B.Label1_1B.Text = "＊　" + temp_S1 + "  で　＊　 　  "
                MsgBox1B.Label2_1B.Text = "入力 ： " + temp_S + "　　→　" + inQmini.ToString() + "　で　計算します"
                ' Only the label texts and button colour are set here, so the button keeps
                ' whatever text the dialog last showed.
                MsgBox1B.Button10_1B.BackColor = iro_Check
                MsgBox1B.ShowDialog()
            ElseIf inQ > inQmax Then
                inQ = inQmax
                MsgBox1B.Label1_1B.Text = "＊　" + temp_S1 + "  で　＊　 　  "
                MsgBox1B.Label2_1B.Text = "入力 ： " + temp_S + "　　→　" + inQmax.ToString() + "　で　計算します"
                MsgBox1B.Button10_1B.BackColor = iro_Check
                MsgBox1B.ShowDialog()
            End If
        Else
            inQ = 0
            MsgBox1B.Label1_1B.Text = "入力は 数字(0-9) で！"
            MsgBox1B.Label2_1B.Text = "入力 ： " + temp_S
            MsgBox1B.Button10_1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
        End If

    End Sub


End Class
