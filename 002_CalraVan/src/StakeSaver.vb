Imports System.Math
Partial Public Class StakeSaver
    Inherits System.Windows.Forms.Form

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Close()
    End Sub

    ''' <summary>
    ''' Reads the odds, prices every underfold line and the full accumulator, then splits the
    ''' maximum stake between them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If cmb_selections.Text = "" Then
            'error box
            MsgBox("Please select the number of selections that you're backing.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        If IsNumeric(txt_maxst.Text) = False Then
            'error box
            MsgBox("Please check your maximum stake.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' An empty or non-numeric percentage falls back to 1.
        If IsNumeric(txt_percent.Text) = False Then
            'default percentage to 1%
            txt_percent.Text = "1"
        End If

        lbl_underfold.Text = "If " & CInt(cmb_selections.Text) - 1 & " selections win"
        lbl_overfold.Text = "If all " & CInt(cmb_selections.Text) & " selections win"

        ' Three and four selections use the named bet types; larger counts use "n-Fold".
        If CInt(cmb_selections.Text) = 3 Then
            lbl_underfoldstake.Text = "Doubles Stake"
            lbl_topfoldstake.Text = "Trebles Stake"
        ElseIf CInt(cmb_selections.Text) = 4 Then
            lbl_underfoldstake.Text = "Trebles Stake"
            lbl_topfoldstake.Text = "4-Fold Stake"
        Else
            lbl_underfoldstake.Text = CInt(cmb_selections.Text) - 1 & "-Fold Stake"
            lbl_topfoldstake.Text = CInt(cmb_selections.Text) & "-Fold Stake"
        End If

        Dim lineodds(), min, max, underfoldodds(), avg As Double
        Dim davg As Double
        'Sets default value
        ReDim lineodds(1000)
        ReDim underfoldodds(1000)

        ' The digit-per-character combination parsing below only holds for fewer than 10
        ' selections.
        If CInt(cmb_selections.Text) < 10 And txt_percent.Text <> "" Then
            ' set stake array based on the number of unique odds
            ' no need to calculate the stake returns (with the exception of the underfold stake
            ' array based on selection multiplier

            'generalise for 2 to 9 selections

            Dim list As New List(Of Double)
            Dim count As Integer
            Dim cboxes As New List(Of Integer)


            'variables for looping through the combinations
            Dim testlist As List(Of String)
            Dim currcombstring As String

            Dim indv, arrIndvLen, p As Integer

            Dim n, s As Integer

            Dim underfoldmatricstake As Double
            Dim ufstakefinal As Double

            Dim arridvals() As Integer

            Dim i As Integer
            count = 0

            'populate numberlist
            While count < CInt(cmb_selections.Text)
                cboxes.Add(count + 1)
                count = count + 1
            End While
            count = 0

            'Fetch Odds
            Try
                ' Only 3 to 9 selections load odds. Any other count leaves list empty. A
                ' non-numeric odds box makes CDec throw, which the Catch reports.
                Select Case CInt(cmb_selections.Text)
                    Case 3
                        list.Add(CDec(txt_odds1.Text))
                        list.Add(CDec(txt_odds2.Text))
                        list.Add(CDec(txt_odds3.Text))
                    Case 4
                        list.Add(CDec(txt_odds1.Text))
                        list.Add(CDec(txt_odds2.Text))
                        list.Add(CDec(txt_odds3.Text))
                        list.Add(CDec(txt_odds4.Text))
                    Case 5
                        list.Add(CDec(txt_odds1.Text))
                        list.Add(CDec(txt_odds2.Text))
                        list.Add(CDec(txt_odds3.Text))
                        list.Add(CDec(txt_odds4.Text))
                        list.Add(CDec(txt_odds5.Text))
                    Case 6
                        list.Add(CDec(txt_odds1.Text))
                        list.Add(CDec(txt_odds2.Text))
                        list.Add(CDec(txt_odds3.Text))
                        list.Add(CDec(txt_odds4.Text))
                        list.Add(CDec(txt_odds5.Text))
                        list.Add(CDec(txt_odds6.Text))
                    Case 7
                        list.Add(CDec(txt_odds1.Text))
                        list.Add(CDec(txt_odds2.Text))
                        list.Add(CDec(txt_odds3.Text))
                        list.Add(CDec(txt_odds4.Text))
                        list.Add(CDec(txt_odds5.Text))
                        list.Add(CDec(txt_odds6.Text))
                        list.Add(CDec(txt_odds7.Text))
                    Case 8
                        list.Add(CDec(txt_odds1.Text))
                        list.Add(CDec(txt_odds2.Text))
                        list.Add(CDec(txt_odds3.Text))
                        list.Add(CDec(txt_odds4.Text))
                        list.Add(CDec(txt_odds5.Text))
                        list.Add(CDec(txt_odds6.Text))
                        list.Add(CDec(txt_odds7.Text))
                        list.Add(CDec(txt_odds8.Text))
                    Case 9
                        list.Add(CDec(txt_odds1.Text))
                        list.Add(CDec(txt_odds2.Text))
                        list.Add(CDec(txt_odds3.Text))
                        list.Add(CDec(txt_odds4.Text))
                        list.Add(CDec(txt_odds5.Text))
                        list.Add(CDec(txt_odds6.Text))
                        list.Add(CDec(txt_odds7.Text))
                        list.Add(CDec(txt_odds8.Text))
                        list.Add(CDec(txt_odds9.Text))
                End Select
            Catch
                'error box
                MsgBox("Please check the entries that you have made.", MsgBoxStyle.Critical)
                Exit Sub
            End Try

            'calculate the return
            'built in code based on the original d1multi, d2multi, d3multi, d4multi logic
            For i = cboxes.Count - 1 To cboxes.Count  'to make more efficient dont start loop at i=0
                'Set new string using the counter value of the number of combos required
                testlist = New List(Of String)
                testlist = GetCombinations(i, cboxes)

                'set maximum size which is 1000 bets
                ReDim arridvals(1000)
                indv = 0
                p = 0
                'loops through each combination item in the testList return array
                For Each currcombstring In testlist
                    ' With the commas gone, each character is one selection number. This needs
                    ' single-digit selections, which the "< 10" check above ensures.
                    currcombstring = currcombstring.Replace(",", "")
                    'stores length of current string being looped through
                    arrIndvLen = currcombstring.Length - 1

                    'loop through each individual character and multiply each nth occurance toegther
                    'for example for a string 1234, the bet and occurance 1234 would equal a yankee which consists of six lines, the multiplication
                    'works like (1 * 2 * 3 = line 1), (1 * 2 * 4 = line 2), ..., (2 * 3 * 4 = line 6)
                    For indv = 0 To arrIndvLen
                        'store nth character value
                        arridvals(indv) = currcombstring(indv).ToString
                        'if first loop of this current string then set the lineodds array value at count position the nth-1'th odds value held in list
                        If indv = 0 Then
                            ' Selection numbers are 1-based, so subtract 1 to index the odds list.
                            lineodds(p) = list(arridvals(indv) - 1)
                        Else    'multiply the nth character's odds together and also multiply with the previous characters odds together
                            lineodds(p) = lineodds(p) * list(arridvals(indv) - 1)
                        End If
                    Next

                    p = p + 1

                Next

                ' Trim lineodds to the lines actually filled, so Average, Min and Max below ignore the
                ' unused zero slots of the 1001-element array.
                ReDim Preserve lineodds(testlist.Count - 1)

                'Solve global variables
                'set default values
                If min = 0 Then
                    underfoldodds = lineodds
                    ' The assignment above only shares the lineodds array. ReDim Preserve copies it
                    ' into a new one, so the top-fold pass writing lineodds(0) leaves these saved underfold
                    ' returns intact.
                    ReDim Preserve underfoldodds(UBound(lineodds))
                End If
                'average returns
                avg = lineodds.Average
                'maximum underfold stake calculations
                If min = 0 Then min = lineodds.Min()
                'maximum topfold stake calculations
                If max = 0 Then max = lineodds.Max()
                'maximum underfold counter
                If n = 0 Then n = testlist.Count
                'average stakes returned
                If davg = 0 Then davg = avg
                'maximum number of combinations
                If s = 0 Then s = testlist.Count
            Next

            'total stake = (total stake of line) * (total number of lines)
            If txt_maxst.Text <> "" Then
                'excel equvalent =ROUND(ROUND(F21*(($M21+0.05)/100),2)/$F$25,2) 
                'round off to 2dp
                underfoldmatricstake = Round(CDec(CDec(txt_maxst.Text) * ((CDec(txt_percent.Text) + 0.05) / 100)) / min, 2, MidpointRounding.AwayFromZero)
                'total underfold stake for top fold
                ufstakefinal = underfoldmatricstake * s


                ' If the underfold lines would take more than 90% of the maximum stake (9.00 of
                ' 10.00), the whole stake goes on the accumulator instead.
                If ufstakefinal > (CDec(txt_maxst.Text) * 0.9) Then
                    coverwarn.Text = "At these odds, it is not possible to effectively save your stake. You would be better advised to just place a single accumulator bet."
                    'still able to show returns under accumulator bet
                    txt_topfoldstk.Text = FormatNumber(CDec(txt_maxst.Text), 2)
                    'set underfold stake to 0.00
                    txt_ufoldstake.Text = "0.00"

                    'the remaining code would break since you can't calculate split stakes if only 1 line is distrbuted to
                    'your main bet, upper bound limit = 0?
                    all_retn.Text = FormatNumber(CDec(txt_maxst.Text) * avg, 2)
                    ' There are no underfold lines to report per-line returns for.
                    avg_retn.Text = "N/A"
                    min_retn.Text = "N/A"
                    max_retn.Text = "N/A"
                Else
                    coverwarn.Text = ""

                    txt_topfoldstk.Text = FormatNumber(CDec(txt_maxst.Text) - ufstakefinal, 2)

                    'remaining ufold stake total
                    'eg it would not have a remainder of balance if only 1 combination was required for the bet
                    txt_ufoldstake.Text = FormatNumber(underfoldmatricstake, 2)
                    ' These show profit per underfold line (odds - 1), not including the line's
                    ' stake.
                    avg_retn.Text = FormatNumber((underfoldmatricstake * (davg - 1)), 2)
                    min_retn.Text = FormatNumber((underfoldmatricstake * (min - 1)), 2)
                    max_retn.Text = FormatNumber((underfoldmatricstake * (max - 1)), 2)

                    ' Total return is the top-fold stake times the full accumulator odds, plus the
                    ' profit of every underfold line from underfoldodds.
                    Dim counter2 As Integer = 0
                    Dim underfoldprofit As Decimal = 0.0D

                    While counter2 <= UBound(underfoldodds)
                        ' Each line's profit is rounded to 2dp before adding, so the total matches
                        ' the sum of the per-line figures.
                        underfoldprofit = underfoldprofit + Round(underfoldmatricstake * (underfoldodds(counter2) - 1), 2, MidpointRounding.AwayFromZero)
                        counter2 = counter2 + 1
                    End While

                    'top fold stake + the leftover underfold stake's returns
                    all_retn.Text = FormatNumber((CDec(txt_topfoldstk.Text) * avg) + underfoldprofit, 2)
                End If
            End If

            'Show return box
            GroupBox2.Visible = True

        Else
            MsgBox("Check entries", MsgBoxStyle.OkOnly)
        End If
    End Sub


    ''' <summary>
    ''' Shows the odds box and label of selections 1 to the chosen count and hides the others.
    ''' </summary>
    Private Sub cmb_selections_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_selections.SelectedIndexChanged
        Dim oddsBoxes() As TextBox = {txt_odds1, txt_odds2, txt_odds3, txt_odds4, txt_odds5, txt_odds6, txt_odds7, txt_odds8, txt_odds9}
        Dim oddsLabels() As Label = {lbl_odds1, lbl_odds2, lbl_odds3, lbl_odds4, lbl_odds5, lbl_odds6, lbl_odds7, lbl_odds8, lbl_odds9}
        For i As Integer = 0 To oddsBoxes.Length - 1
            oddsBoxes(i).Visible = i < CInt(cmb_selections.SelectedItem)
            oddsLabels(i).Visible = oddsBoxes(i).Visible
        Next
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        pnl_StakeSaver.Visible = TabControl1.SelectedTab Is TabPage1
        pnl_dutcher.Visible = TabControl1.SelectedTab Is TabPage2
        pnl_doublechance.Visible = TabControl1.SelectedTab Is TabPage3
    End Sub

    ''' <summary>
    ''' Dutching: splits the total stake between the selections that have odds so that each returns the
    ''' same. A selection's stake is the total times 1 / its odds, over the sum of 1 / odds.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim oddsBoxes() As TextBox = {txt_odds10, txt_odds11, txt_odds12, txt_odds13, txt_odds14, txt_odds15}
        Dim stakeBoxes() As TextBox = {stk1, stk2, stk3, stk4, stk5, stk6}
        Dim returnBoxes() As TextBox = {res1, res2, res3, res4, res5, res6}
        Dim sumOfInverses As Double = 0
        Dim selectionReturn As Double = 0

        For Each oddsBox As TextBox In oddsBoxes
            If oddsBox.Text <> "" Then
                If IsNumeric(oddsBox.Text) = False Then sumOfInverses = 0 : Exit For
                sumOfInverses = sumOfInverses + 1 / CDbl(oddsBox.Text)
            End If
        Next
        If IsNumeric(TextBox17.Text) = False Or sumOfInverses = 0 Then
            MsgBox("Please check the entries that you have made.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        For i As Integer = 0 To oddsBoxes.Length - 1
            stakeBoxes(i).Text = ""
            returnBoxes(i).Text = ""
            If oddsBoxes(i).Text <> "" Then
                Dim stake As Double = CDbl(TextBox17.Text) * (1 / CDbl(oddsBoxes(i).Text)) / sumOfInverses
                selectionReturn = stake * CDbl(oddsBoxes(i).Text)
                stakeBoxes(i).Text = FormatNumber(stake, 2)
                returnBoxes(i).Text = FormatNumber(selectionReturn, 2)
            End If
        Next

        Label16.Text = "At these odds, a winning selection returns less than your total stake."
        Label16.Visible = Round(selectionReturn, 2) < CDbl(TextBox17.Text)
        dutchstk.Visible = True
    End Sub

    ''' <summary>
    ''' Double chance: the whole stake on the double chance, against the same total split between the
    ''' win and the draw so that both return the same.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If IsNumeric(txt_dctotalstake.Text) = False Or IsNumeric(txt_dcodds.Text) = False Or IsNumeric(txt_dcwinodds.Text) = False Or IsNumeric(txt_dcdrawodds.Text) = False Then
            MsgBox("Please check the entries that you have made.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim totalStake As Double = CDbl(txt_dctotalstake.Text)
        Dim winStake As Double = totalStake * (1 / CDbl(txt_dcwinodds.Text)) / (1 / CDbl(txt_dcwinodds.Text) + 1 / CDbl(txt_dcdrawodds.Text))
        Dim doubleChanceReturn As Double = totalStake * CDbl(txt_dcodds.Text)
        Dim splitReturn As Double = winStake * CDbl(txt_dcwinodds.Text)

        txt_dcstake.Text = FormatNumber(totalStake, 2)
        txt_dcreturn.Text = FormatNumber(doubleChanceReturn, 2)
        txt_dcwinstake.Text = FormatNumber(winStake, 2)
        txt_dcdrawstake.Text = FormatNumber(totalStake - winStake, 2)
        txt_dcwinreturn.Text = FormatNumber(splitReturn, 2)
        txt_dcdrawreturn.Text = FormatNumber(splitReturn, 2)

        Label41.Text = "Splitting the stake between the win and the draw returns more than the double chance."
        Label41.Visible = Round(splitReturn, 2) > Round(doubleChanceReturn, 2)
        GroupBox5.Visible = True
    End Sub


    ''' <summary>
    ''' Returns every choice of numberOfItems entries from numberList, in list order, as
    ''' comma-separated strings. For items 1,2,3 choosing 2 it returns "1,2", "1,3", "2,3". Bad
    ''' counts show a message and return an empty list.
    ''' </summary>
    Private Function GetCombinations(ByVal numberOfItems As Integer, ByVal numberList As List(Of Integer)) As List(Of String)
        Dim combinationList As New List(Of String)
        Dim binaryList As New List(Of String)
        Dim resultList As New List(Of String)

        'Do some error checking first
        If numberOfItems > numberList.Count Then
            MessageBox.Show("Error numberOfItems must be less than or equal to the number of items in the list.")
            Return combinationList 'Return empty list on error
        End If
        If numberOfItems <= 0 Then
            MessageBox.Show("Error numberOfItems must be greater than or equal to 1.")
            Return combinationList 'Return empty list on error
        End If

        Dim binaryNumber As String = "" 'Will hold the seed of 1's to give us our combinations
        ' Counts down through all 2^n bit patterns, so patterns with leading 1s, and so lower
        ' numbers, come first. Cost doubles with each extra item.
        For i As Integer = Power(2, numberList.Count) - 1 To 0 Step -1
            'Create our binary number list
            binaryNumber = Convert.ToString(i, 2)
            ' Convert.ToString drops leading zeros. Padding keeps character j lined up with
            ' numberList(j).
            If binaryNumber.Length < numberList.Count Then binaryNumber = binaryNumber.PadLeft(numberList.Count, Convert.ToChar("0"))
            binaryList.Add(binaryNumber)
        Next

        Dim oneCount As Integer = 0
        For Each binaryNumberString As String In binaryList
            'Count the number 1's in the binary string
            For j As Integer = 0 To binaryNumberString.Length - 1
                If binaryNumberString.Substring(j, 1) = "1" Then oneCount += 1
            Next
            If oneCount = numberOfItems Then
                'We found a match add it to the list by saving the items
                resultList.Add(binaryNumberString)
            End If
            ' Reset for the next pattern, since oneCount is declared outside the loop.
            oneCount = 0
        Next

        'Now that we have our result list with what combinations we want
        'we need to figure out what number they represent
        Dim binaryLocationString As String = ""
        For Each binaryString As String In resultList
            'Loop through the boolean string One character at a time
            For j As Integer = 0 To binaryString.Length - 1
                If binaryString.Substring(j, 1) = "1" Then
                    'We found an any position that is a 1, it represent that location
                    'in our number list, add the number in that location to the string
                    binaryLocationString += numberList(j).ToString & ","
                End If
            Next
            ' Every kept pattern has at least one 1 because numberOfItems >= 1, so there is always
            ' a trailing comma to drop.
            binaryLocationString = binaryLocationString.Substring(0, binaryLocationString.Length - 1) 'remove the last comma
            'We finished processing the number add it to the list of combinations
            combinationList.Add(binaryLocationString)
            binaryLocationString = ""
        Next

        Return combinationList

    End Function


    ''' <summary>
    ''' Integer power by repeated multiplication. When toThePowerOf is below 2 the loop does not run
    ''' and aNumber itself is returned. Results past Integer range throw OverflowException.
    ''' </summary>
    Private Function Power(aNumber As Integer, toThePowerOf As Integer) As Integer
        Dim total As Integer = aNumber
        For i As Integer = 2 To toThePowerOf
            total *= aNumber
        Next
        Return total
    End Function

End Class
