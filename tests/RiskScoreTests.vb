''' <summary>
''' Checks the seven-row risk score. Each yes button puts its row's weight into that row's label and
''' the sum into Score00, whose colour shows the band. The tests expect 10 to stay iro_RiskN, 11 to
''' 15 to show iro_RiskY and 16 or more to show iro_Dame. Button_Clear zeroes every label.
''' </summary>
Public Class RiskScoreTests
    Inherits Driver

    <Fact>
    Public Sub FiveYesAnswers_ShowTheirWeights_AndTotal19InTheRedBand()
        ' Every row starts on its no button, coloured iro_RiskN.
        For Each no In {"Button_12", "Button_22", "Button_32", "Button_42", "Button_52", "Button_62", "Button_72"}
            Assert.Equal(Iro("iro_RiskN"), Colour(no))
        Next
        Assert.Equal("0", Text("Score00"))
        Assert.Equal(Iro("iro_RiskN"), Colour("Score00"))

        ' The weights traced are 3 + 3 + 5 + 4 + 4 = 19, above 15, so the total shows iro_Dame.
        For Each yes In {"Button_11", "Button_21", "Button_31", "Button_51", "Button_71"}
            Click(yes)
        Next

        Assert.Equal({"3", "3", "5", "0", "4", "0", "4"},
                     {Text("Score10"), Text("Score20"), Text("Score30"), Text("Score40"), Text("Score50"), Text("Score60"), Text("Score70")})
        Assert.Equal("19", Text("Score00"))
        Assert.Equal(Iro("iro_Dame"), Colour("Score00"))
    End Sub

    <Fact>
    Public Sub Total_ChangesBandAbove10_AndAbove15()
        Click("Button_31") ' history 5
        Click("Button_51") ' UIP 4
        Click("Button_41") ' %VC 1
        ' 5 + 4 + 1 = 10 is still the lowest band.
        Assert.Equal("10", Text("Score00"))
        Assert.Equal(Iro("iro_RiskN"), Colour("Score00"))

        Click("Button_61") ' KL-6 2
        ' Dropping %VC's 1 after adding KL-6's 2 gives 5 + 4 + 2 = 11, the first total in the
        ' middle band.
        Click("Button_42") ' %VC back to no
        Assert.Equal("0", Text("Score40"))
        Assert.Equal(Iro("iro_RiskN"), Colour("Button_42"))
        Assert.Equal("11", Text("Score00"))
        Assert.Equal(Iro("iro_RiskY"), Colour("Score00"))

        Click("Button_71") ' procedure 4
        ' 15 is still the middle band's top.
        Assert.Equal("15", Text("Score00"))
        Assert.Equal(Iro("iro_RiskY"), Colour("Score00"))

        ' %VC's 1 again makes 16, the lowest total in the iro_Dame band.
        Click("Button_41")
        Assert.Equal("16", Text("Score00"))
        Assert.Equal(Iro("iro_Dame"), Colour("Score00"))
    End Sub

    <Fact>
    Public Sub Clear_ZeroesEveryRowScore_AndTheTotal()
        Click("Button_11")
        Click("Button_31")
        Click("Button_Clear")

        Assert.Equal({"0", "0", "0", "0", "0", "0", "0", "0"},
                     {Text("Score10"), Text("Score20"), Text("Score30"), Text("Score40"), Text("Score50"), Text("Score60"), Text("Score70"), Text("Score00")})
        ' Clear also returns the row label's fore colour to black.
        Assert.Equal(Color.Black, Find("Score30").ForeColor)
    End Sub
End Class
