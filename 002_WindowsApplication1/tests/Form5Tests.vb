Public Class Form5Tests

    <Fact>
    Public Sub StartsOnTheMenu()
        Dim main = StartProgram()
        Assert.Same(Program.Forms.Form5, main)
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub InstructionsShowTheirMessage()
        Dim menu = CType(StartProgram(), Form5)
        Dim shown = Messages(Sub() menu.SixthButton.PerformClick())
        Assert.Equal({"Key are F1 to F12 Then 1 to 7 then ESC"}, shown)
    End Sub
End Class
