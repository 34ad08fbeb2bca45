Imports System.Text.RegularExpressions

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button21_HAL As Button
    Friend WithEvents Score3_HAL As Label
    Friend WithEvents Button32_HAL As Button
    Friend WithEvents Label_30S1 As Label
    Friend WithEvents Button31_HAL As Button
    Friend WithEvents Score0_HAL As Label
    Friend WithEvents Label_00S1 As Label
    Friend WithEvents Label_Coment_BSA As Label
    Friend WithEvents Label_21_Sansyou As Label
    Private WithEvents TabPage_Main As TabPage
    Friend WithEvents Label_22_Sansyou As Label
    Friend WithEvents Label_13_Sansyou As Label
    Friend WithEvents Button_Age_In As Button
    Friend WithEvents Button_VC_In As Button
    Friend WithEvents Button_Setake_In As Button
    Friend WithEvents TextBox_31_Sansyou As TextBox
    Friend WithEvents Label_11_Sansyou As Label
    Friend WithEvents Label_12_Sansyou As Label
    Friend WithEvents Label_pVC As Label
    Friend WithEvents Label_1_About As Label
    Friend WithEvents Label_14_Sansyou As Label

    Private ScoreTotal
    Private DuBois_BSA
    Private temp_S As String
    Private temp_D, temp_D1, temp_D2 As Double
    Private iro_Dame
    Public Msg_YesNo


    Public Sub New()
        InitializeComponent()

        iro_RiskN = Color.FromArgb(204, 255, 204)
        iro_RiskY = Color.FromArgb(255, 204, 229)
        iro_Dame = Color.FromArgb(255, 128, 128)
        iro_Check = Color.FromArgb(255, 255, 153)
        iro_OK = Color.FromArgb(204, 229, 255)
        iro_Go = Color.FromArgb(229, 204, 255)

        ' Column 0 is the row's weight (Sato 2015), column 1 its 0/1 answer; row 0 is unused.
        RiskData = New Integer(,) {{0, 0}, {3, 0}, {3, 0}, {5, 0}, {1, 0}, {4, 0}, {2, 0}, {4, 0}}
        ' HAL score: honeycombing, age > 75, LDH > 222, 1 point each.
        HALData = New Integer(,) {{0, 0}, {1, 0}, {1, 0}, {1, 0}}
    End Sub


    Private Sub ToolStripAbout_Click(sender As Object, e As EventArgs)
        MsgBox1B.Label1_1B.Text = "＊　ToolStripAbout_Click "
        MsgBox1B.Label2_1B.Text = "ToolStripAbout_Click"
        MsgBox1B.ShowDialog()
        Return
    End Sub


    Private Sub Main_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Clear_Button()
    End Sub

    Private Sub Main_Shown(sender As Object, e As EventArgs)
    End Sub

    Private Sub TabControl_MainForm_Clicked(sender As Object, e As EventArgs) Handles TabControl_MainForm.Click
        temp_S = CType(TabControl_MainForm.SelectedTab, System.Windows.Forms.TabPage).Name
        If temp_S = "TabPage_Tojiru" Then
            Application.Exit()
        End If
    End Sub

    Private Sub TabControl_Main_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl_MainForm.Click
        ' temp_S must already hold the selected tab name, which the Click handler sets.
        If temp_S = "TabPage_HAL" Then
            ' Rows 1 and 3 are reset to 0. Row 2 flags age over 75, and GyoNo is left at 2.
            GyoNo = 1
            HALData(GyoNo, 1) = 0
            GyoNo = 3
            HALData(GyoNo, 1) = 0
            GyoNo = 2

            If Age_in > 75 Then
                RiskYN = 1
            Else
                RiskYN = 0
            End If
            HALData(GyoNo, 1) = RiskYN

            Call ScoreAll_HAL()
        End If
    End Sub


    Function Keta_Moji(ByVal hikisuu As Double, ByVal keta As Short) As String
        Dim pp As String = "."
        Dim moji As String

        ' Rounds half away from zero at keta decimals, then pads with zeros, so 1.5 with keta 3
        ' gives "1.500" and 2 gives "2.000".
        temp_D = (hikisuu * 10 ^ keta)
        hikisuu = Math.Round(temp_D, MidpointRounding.AwayFromZero) '精度○
        temp_D = hikisuu / 10 ^ keta
        moji = temp_D.ToString()

        '小数点桁位置修正
        If keta > 0 Then
            ' Decimal point found: pad after it. None (a whole number): append one, then cut at
            ' keta digits after it.
            Dim pp1 As Integer = moji.IndexOf(pp)
            If pp1 > 0 Then
                ' Overwrites the shared temp_S, so callers must not rely on temp_S after this
                ' call.
                temp_S = moji + "000000"
            Else
                temp_S = moji + ".000000"
                pp1 = temp_S.IndexOf(pp)
            End If

            moji = temp_S.Substring(0, pp1 + keta + 1)
        End If

        Return moji
    End Function

    ''' <summary>
    ''' Keeps only digits and dots, so "170cm" becomes "170" and a minus sign is lost. Returns "*"
    ''' when nothing numeric is left, such as empty input or "1.2.3".
    ''' </summary>
    Function Kazu_Dake(ByVal hikisuu As String) As String
        Dim Pattern As String = "[^0-9.]"
        Dim reg As Regex = New Regex(Pattern)
        Dim sen As String

        sen = reg.Replace(hikisuu, "")

        If IsNumeric(sen) = False Then
            sen = "*"
        End If

        Return sen
    End Function

    Function InQ_Kazu(ByVal dokokara As String) As String
        Dim s As String

        ' Cancel or empty input is not numeric, so the caller gets the "*" marker.
        s = InputBox(dokokara + " を入力して下さい。", dokokara)
        If IsNumeric(s) = False Then
            MsgBox1B.Label1_1B.Text = "入力 ： " + s
            MsgBox1B.Label2_1B.Text = "入力は 数字(0-9) で！"
            MsgBox1B.Button10_1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
            Return "*"
        End If
        Return s

    End Function

    Private Sub TextBox_Age_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Only digits and backspace (Chr(8)) are accepted, so no decimal point can be typed.
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_Age_KeyDown(sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ProcessTabKey(True)
        End If
    End Sub
    Private Sub TextBox_Age_Leave(sender As Object, ByVal e As EventArgs) 'タブキーDown以外
        ' "*" is the not-a-number marker and leaves age at 0.
        If temp_S = "*" Then 'temp_S: Postaか testtextbox　の中身
            Age_in = 0
            Return
        End If

        Age_in = Double.Parse(temp_S)

        ' Age is clamped to 18–95. A clamped value returns before keisan_VC_Check, so the check
        ' runs only for in-range input.
        If Age_in < 18 Then
            Age_in = 18
            MsgBox1B.Label1_1B.Text = "＊　年齢は　18 - 95 歳で　＊ "
            MsgBox1B.Label2_1B.Text = "入力 ： " + temp_S + "　　→　18 歳　で　計算します"
            MsgBox1B.Button10_1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
            Return
        End If

        If Age_in > 95 Then
            Age_in = 95
            MsgBox1B.Label1_1B.Text = "＊　年齢は　18 - 95 歳で　＊　 　 "
            MsgBox1B.Label2_1B.Text = "入力 ： " + temp_S + "　　→　95 歳　で　計算します"
            MsgBox1B.Button10_1B.BackColor = iro_Dame
            MsgBox1B.ShowDialog()
            Return
        End If

        Call keisan_VC_Check()
    End Sub
    Private Sub TextBox_Age_Enter(sender As Object, ByVal e As EventArgs)

        If temp_S = "*" Then
        End If
    End Sub

    Private Sub TextBox_Age_MouseClick(sender As Object, ByVal e As EventArgs)
        If temp_S = "*" Then

        End If
    End Sub
    Private Sub TextBox_Age_Mouse_Enter(sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub TextBox_Age_LostForcus(sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub TextBox_Age_Activated(sender As Object, ByVal e As EventArgs)
    End Sub


    Private Sub TextBox_Age_GotFocus(sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub TextBox_Age_TextChanged(sender As Object, ByVal e As EventArgs)
    End Sub
    Private Sub Keisan_DuBois(ByVal Setake_h As Double, ByVal Mekata_h As Short)


        DuBois_BSA = 0
        ' With no height or no VC, the area stays 0 and the label keeps its old text.
        If (Setake_in * VC_in) < 1 Then
            Return
        End If

        ' DuBois area = 0.007184 × weight^0.425 × height^0.725 (kg, cm). For 70 kg and 170 cm this
        ' is about 1.81.
        temp_D1 = Mekata_h ^ 0.425
        temp_D2 = Setake_h ^ 0.725
        DuBois_BSA = (temp_D1 * temp_D2) * 0.007184

        Label_pVC_Baldwin.Text = Keta_Moji(DuBois_BSA, 3)
        Return

    End Sub

    Private Sub TextBox_Setake_Calc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox_Setake_Calc_KeyDown(sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ProcessTabKey(True)
        End If
    End Sub


    Private Sub Link_Kakunin_2B(ByVal h1 As String, ByVal h2 As String, ByVal h3 As String)
        MsgBox2B.Label_1_MsgBox2B.Text = h1
        MsgBox2B.Label_2_MsgBox2B.Text = h2
        MsgBox2B.ShowDialog()

        ' Opens temp_S through the shell on "Yes", otherwise copies it. temp_S must hold the link
        ' before this call.
        If Msg_YesNo = "Yes" Then
            Dim psi As New System.Diagnostics.ProcessStartInfo() With {
                .FileName = temp_S,
                .UseShellExecute = True
            }
            Process.Start(psi)
        Else
            Clipboard.SetText(temp_S)
        End If

    End Sub


    Private Sub TotalScore_Risk()

        ScoreTotal = 0
        ' Each of rows 1–7 adds its weight times its 0/1 flag, and row 0 is not counted.
        For j As Integer = 1 To 7
            ScoreTotal += RiskData(j, 0) * RiskData(j, 1)
        Next

        Score00.Text = ScoreTotal
        ' Above 15 shows iro_Dame, above 10 up to 15 shows iro_RiskY, and 10 or less shows
        ' iro_RiskN.
        If ScoreTotal > 15 Then
            Score00.BackColor = iro_Dame
        Else
            If ScoreTotal > 10 Then
                Score00.BackColor = iro_RiskY
            Else
                Score00.BackColor = iro_RiskN
            End If
        End If

        Return

    End Sub


End Class
