''' <summary>The rules the jobs rest on, through the same calculate click.</summary>
Public Class RuleTests

    <Fact>
    Public Sub CustomTableCountsABlankBoxAsZeroAndValuesBothHamzasFromTheHamzaBox()
        Home.RD_6.Checked = True
        Home.TX_2.Text = "2"
        Home.TX_1_0.Text = "5"
        ' ك's box (TX_20) stays blank.
        Calculate("بكئء")
        Assert.Equal("12", Home.LB_NumRe.Text)
    End Sub

    <Fact>
    Public Sub WawWithHamzaAddsItsOwnValueNotWaws()
        Home.RD_2.Checked = True
        Calculate("ؤ")
        Assert.Equal("1", Home.LB_NumRe.Text)
    End Sub

    <Fact>
    Public Sub UntickedOutputsAreBlanked()
        Home.RD_2.Checked = True
        Home.ChB_Chars.Checked = True
        Home.ChB_Words.Checked = True
        Home.ChB_ViewChars.Checked = True
        Calculate("باب")

        Home.ChB_Chars.Checked = False
        Home.ChB_Words.Checked = False
        Home.ChB_ViewChars.Checked = False
        Calculate("باب")

        Assert.Equal({"5", "", "", "", ""},
                     {Home.LB_NumRe.Text, Home.LB_NumCh.Text, Home.LB_NumWd.Text, Home.LB_Ba.Text, Home.LB_Ba_.Text})
        Home.ChB_Chars.Checked = True
        Home.ChB_Words.Checked = True
    End Sub
End Class
