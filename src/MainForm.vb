' Holds the main window's logic for several clinical scores. The constructor fills colour
' constants, a weighted risk table, a three-row HAL table and an age-indexed M-spline table for
' the JRS2014 VC equations. Age typed into a text box is filtered to digits and parsed through
' Kazu_Dake when the box is left. It is then clamped to 18-95 and stored in Age_in, which is read
' again when the HAL tab is selected. Numbers shown to the user go through Keta_Moji for fixed
' decimals, and several methods share temp_S as scratch, so Link_Kakunin_2B acts on whatever was
' last written there.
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

    ''' <summary>
    ''' ScoreTotal, DuBois_BSA, iro_Dame and Msg_YesNo are declared without a type, so they are
    ''' Object and all arithmetic and comparisons on them are late-bound.
    ''' </summary>
    Private ScoreTotal
    Private DuBois_BSA
    ''' <summary>
    ''' Shared scratch string: written by Keta_Moji and TextBox_Age_Leave, and read by
    ''' Link_Kakunin_2B as the target to open or copy, so any call in between replaces it.
    ''' </summary>
    Private temp_S As String
    Private temp_D As Double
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

        ' M-spline of the JRS2014 VC equations times 10000, indexed by age (Kubota 2014, Table S4):
        ' column 5 men (17-90 yrs), column 6 women (17-93 yrs).
        Dim Mspline_Men() As Double = {
            -1029.9694055125599, -813.16944333272204, -612.85270875009297, -418.77163605549897,
            -227.29932225050899, -54.3008277743695, 76.030447319972404, 135.69054506968201, 131.527981446222,
            95.463503458130799, 54.595706342226401, 31.228460455263699, 37.157608780482602, 67.475178342473203,
            115.52206282011901, 171.62219116274399, 225.36801210193899, 269.48214155464001, 303.19853731562301,
            327.19068105606701, 342.308746219189, 350.03627847329397, 351.80871604817199, 348.93944461069602,
            342.90788999113503, 335.11341744897997, 326.76296686592103, 318.59951215096799, 310.899701712994,
            303.880927533253, 297.65775190558199, 291.40354660201599, 283.764767626664, 273.53857636180499,
            259.73008199274599, 242.70959290360501, 223.94975321256901, 204.80982933562999, 186.50454053364698,
            169.85331047891301, 154.68532551054201, 140.65270593333099, 127.44009239741101, 114.761184060654,
            102.236009152943, 89.235884827427708, 75.150681237641202, 59.428499227944798, 41.570400489341396,
            21.1004495511169, -2.5603611701541202, -29.990407293354298, -61.712898803580902,
            -98.200537088999305, -139.87977010252501, -186.999985002867, -239.37260701199399,
            -296.73931658328101, -358.85574597182703, -425.49058755856399, -496.42476888593003,
            -571.41299596299398, -649.94459577285099, -731.41768231305804, -815.270435786868,
            -900.97897432396906, -988.05476291264696, -1076.04221779782, -1164.5399553123099,
            -1253.2826549513801, -1342.0543513500999, -1430.65347812183, -1518.8919273814799,
            -1606.5941807140599
        }
        Dim Mspline_Women() As Double = {
            -1304.1072946484, -1073.42604235081, -855.035336789189, -650.031763957752, -461.93380876580599,
            -298.342383180277, -165.477965847813, -67.545574222016604, -0.89121054024587907,
            46.463312393392204, 83.303320800212095, 113.76861181467701, 140.598007443078, 164.54751898143299,
            185.75656584687301, 204.21512369612298, 219.72674687646101, 232.18938180383099, 242.50980884699999,
            252.2454233163, 262.74640387166301, 275.37298095865002, 291.46368419754199, 312.13945183324699,
            336.65729017005902, 361.10312075304997, 381.72008852356498, 395.36241870109699, 400.526396858112,
            396.74154194495201, 383.64104319155601, 361.200506209318, 331.999002336811, 299.75506123459901,
            267.78316357660301, 238.99429576204102, 215.08117776447101, 196.50835274015701, 183.61910348600598,
            176.70777646207701, 175.75978267418101, 178.59112257065501, 182.182221084446, 183.801419559213,
            180.98503265695998, 171.61281251333101, 154.899362792111, 130.844549543898, 99.471715014285405,
            60.814154838571, 14.9141844524969, -37.9326124115487, -96.769285964519707, -160.59535149160802,
            -228.48645869595799, -299.588451533008, -373.11196189932602, -448.42117590430802,
            -525.23190844484098, -603.34159379431498, -682.56151266208306, -762.71580779115694,
            -843.64057757895197, -925.182788711396, -1007.19286835584, -1089.5238840558399,
            -1172.0385320797699, -1254.6088694355501, -1337.1156830587999, -1419.44790569175,
            -1501.50216307122, -1583.1918014822799, -1664.4540689108001, -1745.2325712327299, -1825.4748936522,
            -1905.1323436631401, -1984.15971190224
        }
        ' Rows are indexed directly by age, so the upper bound 93 fits the last women's entry (17
        ' + 76); rows 0-16 and columns 0-4 are never filled here and stay 0.
        Dim table(93, 6) As Double
        For i As Integer = 0 To Mspline_Women.Length - 1
            ' The men's array has 74 entries against the women's 77, so the guard stops at age 90
            ' and leaves rows 91-93 of column 5 at 0 instead of reading past the array.
            If i < Mspline_Men.Length Then table(17 + i, 5) = Mspline_Men(i)
            table(17 + i, 6) = Mspline_Women(i)
        Next
        spiroJRS2014 = table
    End Sub


    Private Sub ToolStripAbout_Click(sender As Object, e As EventArgs)
        MsgBox1B.Label1_1B.Text = "＊　ToolStripAbout_Click "
        MsgBox1B.Label2_1B.Text = "ToolStripAbout_Click"
        MsgBox1B.ShowDialog()
        Return
    End Sub


    ''' <summary>
    ''' Clear_Button runs once as the form loads, before it is first shown.
    ''' </summary>
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Clear_Button()
    End Sub

    Private Sub Main_Shown(sender As Object, e As EventArgs)
    End Sub

    Private Sub TabControl_MainForm_Clicked(sender As Object, e As EventArgs) Handles TabControl_MainForm.Click
        ' Clicking the tab named TabPage_Tojiru closes the whole application instead of showing a
        ' page.
        If TabControl_MainForm.SelectedTab.Name = "TabPage_Tojiru" Then
            Application.Exit()
        End If
    End Sub

    Private Sub TabControl_MainForm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl_MainForm.SelectedIndexChanged
        If TabControl_MainForm.SelectedTab.Name = "TabPage_HAL" Then
            ' Each time the HAL tab is selected, rows 1 and 3 are reset to 0 and row 2 is
            ' recomputed, so earlier answers on those rows never carry over; GyoNo is left at 2
            ' afterwards.
            GyoNo = 1
            HALData(GyoNo, 1) = 0
            GyoNo = 3
            HALData(GyoNo, 1) = 0
            GyoNo = 2

            ' Example: Age_in 76 gives 1, while exactly 75 gives 0, as does the 0 stored for
            ' unparsable age input.
            If Age_in > 75 Then
                RiskYN = 1
            Else
                RiskYN = 0
            End If
            HALData(GyoNo, 1) = RiskYN

            Call ScoreAll_HAL()
        End If
    End Sub


    ''' <summary>
    ''' Rounds to keta decimals with halves away from zero and returns a string padded with zeros to
    ''' exactly keta decimals; keta 0 returns the plain ToString result. Example: 1.5 with keta 3
    ''' scales to 1500, rounds, divides back to 1.5, becomes "1.5000000" and is cut to "1.500".
    ''' Overwrites the shared temp_D and temp_S fields.
    ''' </summary>
    Function Keta_Moji(ByVal hikisuu As Double, ByVal keta As Short) As String
        Dim pp As String = "."
        Dim moji As String

        temp_D = (hikisuu * 10 ^ keta)
        hikisuu = Math.Round(temp_D, MidpointRounding.AwayFromZero) '精度○
        temp_D = hikisuu / 10 ^ keta
        moji = temp_D.ToString()

        '小数点桁位置修正
        If keta > 0 Then
            Dim pp1 As Integer = moji.IndexOf(pp)
            If pp1 > 0 Then
                temp_S = moji + "000000"
            Else
                ' A whole number has no point (IndexOf gives -1), so one is appended and its
                ' position re-read: 2 with keta 2 becomes "2.000000" and is cut to "2.00".
                temp_S = moji + ".000000"
                pp1 = temp_S.IndexOf(pp)
            End If

            ' Cut length is point position + keta + 1; the six appended zeros cover any keta up to
            ' 6.
            moji = temp_S.Substring(0, pp1 + keta + 1)
        End If

        Return moji
    End Function

    ''' <summary>
    ''' Keeps only digits and dots, so "170cm" becomes "170" and a minus sign is dropped; if what
    ''' remains is not numeric, such as the empty string left from "abc", returns "*" as the failure
    ''' marker callers test for.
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

    ''' <summary>
    ''' Prompts with dokokara as both title and label; a non-numeric answer, including the empty
    ''' string InputBox returns on Cancel, shows the error dialog and yields "*". A numeric answer
    ''' is returned as typed, without Kazu_Dake's filtering.
    ''' </summary>
    Function InQ_Kazu(ByVal dokokara As String) As String
        Dim s As String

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
        ' Only digits and backspace are accepted, so no decimal point can be typed.
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c) And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_Age_KeyDown(sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter moves focus on as Tab would, which fires Leave and so runs the parsing in
        ' TextBox_Age_Leave.
        If e.KeyCode = Keys.Enter Then
            ProcessTabKey(True)
        End If
    End Sub
    ''' <summary>
    ''' Unparsable text sets Age_in to 0 and returns without a message. Ages outside 18-95 are
    ''' clamped with a dialog showing the typed value, e.g. 12 is stored as 18; both clamp paths
    ''' return early, so keisan_VC_Check runs only for an in-range age.
    ''' </summary>
    Private Sub TextBox_Age_Leave(sender As Object, ByVal e As EventArgs) 'タブキーDown以外
        temp_S = Kazu_Dake(sender.Text)
        If temp_S = "*" Then 'temp_S: Postaか testtextbox　の中身
            Age_in = 0
            Return
        End If

        ' Only text that passed IsNumeric in Kazu_Dake reaches Double.Parse, and a pasted decimal
        ' such as 40.5 survives because dots are kept.
        Age_in = Double.Parse(temp_S)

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
    ''' <summary>
    ''' Computes body surface area by the Du Bois formula 0.007184 × Mekata_h^0.425 × Setake_h^0.725
    ''' and shows it to three decimals in Label_pVC_Baldwin; for example Setake_h 170 and Mekata_h
    ''' 60 give about 1.695.
    ''' </summary>
    Private Sub Keisan_DuBois(ByVal Setake_h As Double, ByVal Mekata_h As Short)


        DuBois_BSA = 0
        ' The guard tests the fields Setake_in and VC_in, not the parameters: if either is 0 the
        ' product is below 1, DuBois_BSA stays 0 and the label keeps its previous text.
        If (Setake_in * VC_in) < 1 Then
            Return
        End If

        DuBois_BSA = (Mekata_h ^ 0.425 * Setake_h ^ 0.725) * 0.007184

        Label_pVC_Baldwin.Text = Keta_Moji(DuBois_BSA, 3)
        Return

    End Sub

    Private Sub TextBox_Setake_Calc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Same digit-and-backspace filter as the age box.
        If Not ("0"c <= e.KeyChar And e.KeyChar <= "9"c) And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox_Setake_Calc_KeyDown(sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ProcessTabKey(True)
        End If
    End Sub


    ''' <summary>
    ''' Shows MsgBox2B modally with h1 and h2, then reads Msg_YesNo once it closes: "Yes" hands
    ''' temp_S to the shell to open with its default program, and any other value copies temp_S to
    ''' the clipboard. temp_S must already hold the target when this is called.
    ''' </summary>
    Private Sub Link_Kakunin_2B(ByVal h1 As String, ByVal h2 As String, ByVal h3 As String)
        MsgBox2B.Label_1_MsgBox2B.Text = h1
        MsgBox2B.Label_2_MsgBox2B.Text = h2
        MsgBox2B.ShowDialog()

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


    ''' <summary>
    ''' Sums weight × answer over rows 1-7 of RiskData, so the total can reach at most 22. Above 15
    ''' is coloured iro_Dame, 11-15 iro_RiskY and 10 or less iro_RiskN; e.g. rows 1, 3 and 5
    ''' answered 1 give 3 + 5 + 4 = 12, shown in the RiskY colour.
    ''' </summary>
    Private Sub TotalScore_Risk()

        ScoreTotal = 0
        For j As Integer = 1 To 7
            ScoreTotal += RiskData(j, 0) * RiskData(j, 1)
        Next

        Score00.Text = ScoreTotal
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
