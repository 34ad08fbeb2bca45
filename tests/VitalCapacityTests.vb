''' <summary>
''' Checks three predicted vital capacity equations against a measured volume. The age, height and
''' sex entered feed each equation's predicted volume, and the measured volume is shown as a
''' percentage of that prediction. An age outside one equation's range shows that range in its
''' labels. An age outside 18 to 95, or one that is not a number, raises a MsgBox1B notice that the
''' Driver records.
''' </summary>
Public Class VitalCapacityTests
    Inherits Driver

    ''' <summary>
    ''' Gathers the volume and percentage labels of all three equations in a fixed order, so that
    ''' one array comparison covers them.
    ''' </summary>
    Private Function Results() As String()
        Return {Text("Label_VC_JRS2014"), Text("Label_pVC_JRS2014"), Text("Label_VC_JRS2001"), Text("Label_pVC_JRS2001"), Text("Label_VC_Baldwin"), Text("Label_pVC_Baldwin")}
    End Function

    <Fact>
    Public Sub ThreeEquations_ForAManAndAWoman()
        ' Button_11 makes the subject a man, and Button_12 later makes the subject a woman.
        Click("Button_11")
        Click("Button_Age_In", "40")
        Click("Button_Setake_In", "170")
        Click("Button_VC_In", "3500")
        ' Each percentage is 3500 over that prediction, for example 3500 / 4485 = 78.0 %.
        Assert.Equal({"4485", "78.0 %", "4472", "78.3 %", "3935", "88.9 %"}, Results())

        ' Changing the sex and height recomputes all three predictions with the age already
        ' entered.
        Click("Button_12")
        Click("Button_Setake_In", "160")
        Assert.Equal({"3277", "3222", "2838"}, {Text("Label_VC_JRS2014"), Text("Label_VC_JRS2001"), Text("Label_VC_Baldwin")})
        ' Valid inputs raise no notices.
        Assert.Empty(Notices)
    End Sub

    <Fact>
    Public Sub AgeOutsideOneEquation_ShowsItsRange_WhileTheOthersCompute()
        Click("Button_11")
        Click("Button_Age_In", "40")
        Click("Button_Setake_In", "170")
        Click("Button_VC_In", "3500")
        ' 92 is outside the JRS2014 range of 17 to 90, so its labels show that range while the
        ' others compute, for example 3500 / 3276 = 106.8 %.
        Click("Button_Age_In", "92")
        Assert.Equal({":年齢", "17- 90 yrs ", "3276", "106.8 %", "2945", "118.8 %"}, Results())
    End Sub

    <Fact>
    Public Sub AgeInput_IsClampedWithANotice_AndANonNumberLeavesTheMarker()
        ' 120 is clamped to 95, and the notice names both values.
        Click("Button_Age_In", "120")
        Assert.Equal("95", Text("Button_Age_In"))
        Assert.Equal({"＊　年齢  （　18 - 95 )    で　＊　 　  ", "入力 ： 120　　→　95　で　計算します", Iro("iro_Check").ToArgb().ToString()}, Notices(0))

        ' A non-number leaves ** on the button in iro_Check and raises an iro_Dame notice.
        Click("Button_Age_In", "abc")
        Assert.Equal("**", Text("Button_Age_In"))
        Assert.Equal(Iro("iro_Check"), Colour("Button_Age_In"))
        Assert.Equal({"入力は 数字(0-9) で！", "入力 ： abc", Iro("iro_Dame").ToArgb().ToString()}, Notices(1))
    End Sub
End Class
