''' <summary>
''' Starts the menu on the fresh sample and checks the company list, NetPath and the labels
''' Form1_Load fills.
''' </summary>
Public Class StartTests
    <Fact>
    Sub LoadReadsTheSampleCompany()
        Dim menu = Started()
        Assert.Equal({"1 - Sample Company"}, menu.BuzCombo.Items.Cast(Of String)().Select(Function(i) Trim(i)))
        Assert.Equal("..\Company1\", NetPath)
        Assert.Equal("Sample Company", menu.NameLabel.Text)
        Assert.NotEqual("", menu.EmailLabel.Text)
    End Sub
End Class
