''' <summary>
''' Drives the staking calculator form the way a user would: open it from the main window, fill its
''' text boxes, click a calculate button, then read back the formatted result boxes. Each test opens
''' the form through OpenStakeSaver, which calls NewDatabase first. The tests cover three tabs (the
''' accumulator stake saver, dutching and double chance), along with the input checks that raise
''' message boxes. AnswerDialogs collects those messages into a list, which is requested before the
''' click that raises them. Expected values are the two-decimal strings the form displays.
''' </summary>
Public Class StakeSaverTests

    ''' <summary>The staking utilities as the main window's Staking Utilities button opens them.</summary>
    Private Shared Function OpenStakeSaver() As CalraVan.StakeSaver
        NewDatabase()
        StartMainWindow().Button1.PerformClick()
        ' Pumps pending window messages so that the form opened by the click exists before it is
        ' fetched.
        Application.DoEvents()
        ' Returns the default form instance, which every test then drives directly through its
        ' controls.
        Return CalraVan.My.MyProject.Forms.StakeSaver
    End Function

    <Fact>
    Public Sub AccumulatorSplitsTheStakeForFiveSelections()
        OnNewThread(Sub()
                        Dim calculator As CalraVan.StakeSaver = OpenStakeSaver()
                        ' The combo's items are strings, so the count is selected as "5" rather
                        ' than 5.
                        calculator.cmb_selections.SelectedItem = "5"
                        calculator.txt_maxst.Text = "10"
                        calculator.txt_percent.Text = "5"
                        Dim odds() As TextBox = {calculator.txt_odds1, calculator.txt_odds2, calculator.txt_odds3, calculator.txt_odds4, calculator.txt_odds5}
                        For i As Integer = 0 To 4
                            odds(i).Text = {"1.5", "2", "2.5", "3", "4"}(i)
                        Next
                        calculator.Button1.PerformClick()
                        ' Fourfolds return 60, 45, 36, 30 and 22.5, the fivefold 90. Each fourfold gets
                        ' round(10 x 5.05% / 22.5) = 0.02, leaving 10 - 5 x 0.02 = 9.90 on the fivefold.
                        Assert.Equal("0.02", calculator.txt_ufoldstake.Text)
                        Assert.Equal("9.90", calculator.txt_topfoldstk.Text)
                        ' The expected figures equal each fourfold return less one 0.02 stake:
                        ' 22.5 x 0.02 = 0.45 gives 0.43, 60 x 0.02 = 1.20 gives 1.18, and the mean
                        ' of 1.20, 0.90, 0.72, 0.60 and 0.45 (0.774) less 0.02 gives 0.75.
                        Assert.Equal("0.43", calculator.min_retn.Text)
                        Assert.Equal("1.18", calculator.max_retn.Text)
                        Assert.Equal("0.75", calculator.avg_retn.Text)
                        ' 9.90 x 90 = 891 on the fivefold, plus the 3.87 the fourfolds return,
                        ' less the 0.10 staked on them, gives 894.77.
                        Assert.Equal("894.77", calculator.all_retn.Text)
                        Assert.Equal("4-Fold Stake", calculator.lbl_underfoldstake.Text)
                        Assert.True(calculator.GroupBox2.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub AccumulatorAsksForTheSelectionCount()
        OnNewThread(Sub()
                        Dim calculator As CalraVan.StakeSaver = OpenStakeSaver()
                        calculator.txt_maxst.Text = "10"
                        ' The list is requested before the click, because the click is what raises
                        ' the message box.
                        Dim messages As List(Of String) = AnswerDialogs()
                        calculator.Button1.PerformClick()
                        Assert.Equal("Please select the number of selections that you're backing.", messages.Single())
                        ' A refused calculation leaves the results group hidden.
                        Assert.False(calculator.GroupBox2.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub SelectionCountShowsItsOddsBoxes()
        OnNewThread(Sub()
                        Dim calculator As CalraVan.StakeSaver = OpenStakeSaver()
                        calculator.cmb_selections.SelectedItem = "7"
                        ' Choosing 7 shows the seventh odds box and its label but not the eighth,
                        ' so the visible boxes follow the count.
                        Assert.True(calculator.txt_odds7.Visible And calculator.lbl_odds7.Visible)
                        Assert.False(calculator.txt_odds8.Visible Or calculator.lbl_odds8.Visible)
                        calculator.cmb_selections.SelectedItem = "9"
                        ' Raising the count to 9 afterwards shows the ninth box as well.
                        Assert.True(calculator.txt_odds9.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub DutchingGivesEverySelectionTheSameReturn()
        OnNewThread(Sub()
                        Dim calculator As CalraVan.StakeSaver = OpenStakeSaver()
                        ' Switching tabs swaps panels, so only the dutching panel is left visible.
                        calculator.TabControl1.SelectedTab = calculator.TabPage2
                        Assert.True(calculator.pnl_dutcher.Visible)
                        Assert.False(calculator.pnl_StakeSaver.Visible Or calculator.pnl_doublechance.Visible)
                        calculator.TextBox17.Text = "100"
                        calculator.txt_odds10.Text = "2"
                        calculator.txt_odds11.Text = "2"
                        calculator.txt_odds13.Text = "4"
                        calculator.Button4.PerformClick()
                        ' 1/2 + 1/2 + 1/4 = 1.25: stakes 40, 40 and 20, each returning 80.
                        Assert.Equal({"40.00", "40.00", "", "20.00", "", ""}, {calculator.stk1.Text, calculator.stk2.Text, calculator.stk3.Text, calculator.stk4.Text, calculator.stk5.Text, calculator.stk6.Text})
                        Assert.Equal({"80.00", "80.00", "", "80.00"}, {calculator.res1.Text, calculator.res2.Text, calculator.res3.Text, calculator.res4.Text})
                        Assert.True(calculator.dutchstk.Visible And calculator.Label16.Visible)

                        ' A non-numeric entry, unlike a blank one, raises the check message.
                        calculator.txt_odds11.Text = "x"
                        Dim messages As List(Of String) = AnswerDialogs()
                        calculator.Button4.PerformClick()
                        Assert.Equal("Please check the entries that you have made.", messages.Single())
                    End Sub)
    End Sub

    <Fact>
    Public Sub DoubleChanceComparesTheSplitBets()
        OnNewThread(Sub()
                        Dim calculator As CalraVan.StakeSaver = OpenStakeSaver()
                        calculator.TabControl1.SelectedTab = calculator.TabPage3
                        Assert.True(calculator.pnl_doublechance.Visible)
                        calculator.txt_dctotalstake.Text = "100"
                        calculator.txt_dcodds.Text = "1.25"
                        calculator.txt_dcwinodds.Text = "2"
                        calculator.txt_dcdrawodds.Text = "4"
                        ' The single double-chance bet takes the whole 100 at 1.25, so it returns
                        ' 125, which the split's 133.33 is set against.
                        calculator.Button6.PerformClick()
                        ' Win 100 x (1/2) / (1/2 + 1/4) = 66.67 and draw 33.33, both returning 133.33.
                        Assert.Equal({"100.00", "125.00"}, {calculator.txt_dcstake.Text, calculator.txt_dcreturn.Text})
                        Assert.Equal({"66.67", "33.33"}, {calculator.txt_dcwinstake.Text, calculator.txt_dcdrawstake.Text})
                        Assert.Equal({"133.33", "133.33"}, {calculator.txt_dcwinreturn.Text, calculator.txt_dcdrawreturn.Text})
                        Assert.True(calculator.GroupBox5.Visible And calculator.Label41.Visible)
                    End Sub)
    End Sub

End Class
