''' <summary>
''' Selecting the TabPage_Tojiru tab must close the main form.
''' </summary>
Public Class CloseTabTests
    Inherits Driver

    <Fact>
    Public Sub CloseTab_EndsTheProgram()
        SelectTab("TabPage_Tojiru")
        Assert.False(Application.OpenForms.Cast(Of Form).Contains(Main))
    End Sub
End Class
