''' <summary>The rules the jobs rest on, through the same calculate click.</summary>
Public Class RuleTests

    <Fact>
    Public Sub CustomTableCountsABlankBoxAsZeroAndValuesEachHamzaFromItsBox()
        Home.RD_1.Checked = True
        Calculate("ئ")
        ' RD_6 empties every box, so the three values typed next are the only nonblank ones.
        Home.RD_6.Checked = True
        Home.TX_2.Text = "2"
        Home.TX_1_0.Text = "5"
        Home.TX_1_6.Text = "7"
        ' ك's box (TX_20) and و's box (TX_6) stay blank.
        Calculate("بكئءؤ")
        ' With ك's and و's boxes blank, the 19 can come only from ب's 2 and the hamza boxes
        ' holding 5 and 7.
        Assert.Equal("19", Home.LB_NumRe.Text)
    End Sub

    <Fact>
    Public Sub WawWithHamzaAddsItsOwnValueNotWawsUnderEveryFixedTable()
        For Each table In {Home.RD_1, Home.RD_2, Home.RD_3, Home.RD_4, Home.RD_5}
            table.Checked = True
            Calculate("ؤ")
            ' The expected values match each table's TX_1_0 (57 under RD_1, 1 otherwise) and not
            ' و's TX_6, which holds 6 under RD_3 to RD_5.
            Assert.Equal(If(table Is Home.RD_1, "57", "1"), Home.LB_NumRe.Text)
        Next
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

        ' Under table 2, باب sums to 2+1+2 = 5, and every unticked output is blank.
        Assert.Equal({"5", "", "", "", ""},
                     {Home.LB_NumRe.Text, Home.LB_NumCh.Text, Home.LB_NumWd.Text, Home.LB_Ba.Text, Home.LB_Ba_.Text})
        ' These ticks are restored because later tests share this form.
        Home.ChB_Chars.Checked = True
        Home.ChB_Words.Checked = True
    End Sub
End Class
