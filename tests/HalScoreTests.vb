''' <summary>
''' Checks the HAL tab's row scores and total through the inherited Driver. An age above 75 scores
''' row 2 when the tab is selected, the total's colour changes by band, and selecting the tab again
''' clears rows 1 and 3.
''' </summary>
Public Class HalScoreTests
    Inherits Driver

    <Fact>
    Public Sub AgeOver75_SetsRow2_AndHoneycombingMakesTotal2Red()
        ' 80 is above 75, so row 2 scores 1 and the total of 1 shows iro_RiskY.
        Click("Button_Age_In", "80")
        SelectTab("TabPage_HAL")
        Assert.Equal("1", Text("Score2_HAL"))
        Assert.Equal(Iro("iro_RiskY"), Colour("Score0_HAL"))

        ' Row 1's point makes 2, which shows iro_Dame.
        Click("Button11_HAL")
        Assert.Equal("1", Text("Score1_HAL"))
        Assert.Equal("2", Text("Score0_HAL"))
        Assert.Equal(Iro("iro_Dame"), Colour("Score0_HAL"))
    End Sub

    <Fact>
    Public Sub SelectingTheTab_ResetsRows1And3_AndTakesRow2FromAgeAbove75Only()
        Click("Button_Age_In", "75")
        SelectTab("TabPage_HAL")
        Click("Button11_HAL")
        Click("Button31_HAL")
        Click("Button21_HAL")
        Assert.Equal("3", Text("Score0_HAL"))
        ' Button32_HAL takes a point back, so the total drops to 2.
        Click("Button32_HAL")
        Assert.Equal(Iro("iro_RiskN"), Colour("Button32_HAL"))
        Assert.Equal("2", Text("Score0_HAL"))
        Click("Button31_HAL")

        SelectTab("TabPage_Main")
        ' Reselecting clears rows 1 and 3, and age 75 gives row 2 nothing.
        SelectTab("TabPage_HAL")

        Assert.Equal({"0", "0", "0", "0"}, {Text("Score1_HAL"), Text("Score2_HAL"), Text("Score3_HAL"), Text("Score0_HAL")})
        Assert.Equal(Iro("iro_RiskN"), Colour("Score0_HAL"))
        Assert.Equal(Iro("iro_RiskN"), Colour("Button12_HAL"))
    End Sub
End Class
