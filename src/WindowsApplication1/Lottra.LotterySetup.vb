Namespace WindowsApplication1
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles a click on the lottery list. It records which row is selected and wipes the previous
    ''' numbers and labels. It then sets the title, field colours, per-field maxima and ball
    ''' visibility for that row. Each game case stores its largest value in the int32LargestOf
    ''' variable that matches its field count, then passes that value as text to the matching
    ''' subDoFirstNLabels call. That way the stored maximum and the label always show the same
    ''' number.
    ''' </summary>
    Private Sub listviewLotteryType_Click(ByVal sender As Object, ByVal e As EventArgs) Handles listviewLotteryType.Click

        ' The row index is compared below against the int32 game constants, so the row order of
        ' listviewLotteryType and the values of those constants must stay in step. If a row is
        ' inserted or moved without renumbering the constants, a click sets up a different game
        ' from the one the user picked. A click that leaves no row selected keeps the last game.
        If listviewLotteryType.SelectedIndices.Count > 0 Then int32LottoType = listviewLotteryType.SelectedItems(0).Index
        ' Clearing runs before the new layout is applied, so numbers from the previous game are
        ' not left on screen next to the new game's maxima.
        subClearAllLotteryNumbers()

        ' All ten labels are shown and blanked first so each case only has to fill the labels it
        ' uses. A label that a case does not write stays visible with empty text.
        Label1.Visible = True
        ' Visible is only ever set to True in this handler, never to False. A label hidden by
        ' other code therefore reappears on every click, including clicks on header rows and
        ' clicks that leave nothing selected. Which labels carry a meaningful value is decided
        ' only by the Text writes in the chosen game case further down.
        Label2.Visible = True
        Label3.Visible = True
        Label4.Visible = True
        Label5.Visible = True
        Label6.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True

        ' This blanking is what leaves labels 1, 3 and 5 empty for the Second of Luck case, which
        ' writes only labels 2, 4 and 6.
        Label1.Text = ""
        ' Blanking runs before the game case, so a narrower layout cannot inherit a maximum from a
        ' wider one. Worked example: after a ten-field game writes 80 into all ten labels, picking
        ' a five-field game leaves labels 6 to 10 empty instead of still reading 80. Header rows
        ' write no label text in this handler, so for them all ten labels stay blank.
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
        Label5.Text = ""
        Label6.Text = ""
        Label7.Text = ""
        Label8.Text = ""
        Label9.Text = ""
        Label10.Text = ""

        ' This picks how many balls are shown before the game case below hides the rest. Only 3
        ' and 4 have their own branch. Any other value, including 0 or anything above 5, shows
        ' five balls.
        Select Case int32NumbersOnThisLine
            ' int32NumbersOnThisLine is read here but never assigned in this handler. This step
            ' therefore follows whatever value other code last stored, not the game being picked.
            ' The game case below then applies its own hide call on top of the balls shown here.
            Case 3
                Call subShowFirst3Balls()
            Case 4
                Call subShowFirst4Balls()
            Case Else
                ' Case Else catches every value other than 3 and 4. Worked example: a stored 7 or
                ' a stored 0 both end up here and show five balls. The chosen game's hide call
                ' then runs afterwards from that starting point.
                Call subShowFirst5Balls()
        End Select

        ' This repeats the selection test from the top of the handler. When nothing is selected,
        ' the clearing, the label reset and the ball-count step above have already run, but no
        ' game case does. The screen then keeps the old title and field colours while every label
        ' is blank and no hide call runs. The button test after End If still runs in that case,
        ' using the previous int32LottoType.
        If listviewLotteryType.SelectedIndices.Count > 0 Then    'Only on SINGLE CLICK
            ' Case expressions are tested top to bottom and only the first match runs. If two of
            ' these constants ever hold the same value, the later case is never reached. There is
            ' no Case Else, so an index that matches no constant leaves the title and colours from
            ' the previous selection, with every label already blanked above.
            Select Case int32LottoType
                ' Three-field layout. text1st to text3rd are coloured, three labels get the
                ' maximum, and the seven-ball hide call pairs with the three fields in use, 3 + 7
                ' = 10.
                Case int32_XX_Pick3
                    ' The name is stored as well as shown in labelTitle. Every game case sets both
                    ' from the same string, so the two always agree after a game is picked.
                    stringLotteryDisplayedName = "Pick 3"
                    ' This is the only write to int32LargestOf3 in this handler, so that variable
                    ' holds 10 after any Pick 3 selection and keeps that value while other games
                    ' are picked. Each int32LargestOfN variable persists across clicks, and a case
                    ' refreshes only the variables its own layout uses. text4th and text5th get no
                    ' colour here and keep whatever colour they had before.
                    int32LargestOf3 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    ' The argument is the text form of the stored maximum, "10", so the three
                    ' labels this call fills read 10. Labels 4 to 10 stay blank from the reset
                    ' near the top.
                    Call subDoFirst3Labels(int32LargestOf3.ToString)
                    ' subHideTop7Balls is called by this case only. No other layout in this
                    ' handler uses it, so a change inside it affects Pick 3 alone.
                    Call subHideTop7Balls()
                ' Four-field layout. Four fields are coloured, subDoFirst4Labels gets "10" and
                ' subHideTop6Balls pairs with them, 4 + 6 = 10. The maximum matches Pick 3 but is
                ' stored in int32LargestOf4 instead of int32LargestOf3.
                Case int32_XX_Pick4
                    ' Pick 4 shares its title colour, field colour and maximum with Pick 3. It
                    ' differs only in the fourth coloured field, the four-label call and the
                    ' six-ball hide call. A change to the shared maximum of 10 has to be typed
                    ' into both cases, because each writes its own variable. int32LargestOf4 is
                    ' also written by the Arizona Weekly Winnings case and by the four plus one
                    ' cases, so it reads 10 only until one of them runs.
                    stringLotteryDisplayedName = "Pick 4"
                    int32LargestOf4 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    Call subDoFirst4Labels(int32LargestOf4.ToString)
                    Call subHideTop6Balls()

                ' This uses the same four-field layout as Pick 4, with 50 as the maximum for all
                ' four fields.
                Case int32_AZ_WeeklyWinnings
                    ' int32LargestOf4 is shared with Pick 4 and the four plus one cases, so
                    ' whichever of them ran last decides its value. After this case it holds 50.
                    ' The title is DarkBlue, the four fields are Red, and text5th is not touched,
                    ' so it keeps its previous colour.
                    stringLotteryDisplayedName = "Arizona Weekly Winnings"
                    int32LargestOf4 = 50
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkBlue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    Call subDoFirst4Labels(int32LargestOf4.ToString)
                    Call subHideTop6Balls()

                ' Six-field layout, used by most lotto cases below. text6th is enabled in each
                ' six-field case, while most five-field cases do not touch it. subHide4Balls pairs
                ' with the six fields, 6 + 4 = 10, and every label reads 53 here.
                Case int32_FL_FloridaLotto
                    ' Worked example: the stored 53 becomes the text "53" for subDoFirst6Labels,
                    ' so six labels read 53 while labels 7 to 10 stay blank from the reset. Only
                    ' int32LargestOf6 changes here, so int32LargestOf5 and int32LargestOf1 still
                    ' hold whatever the last five-field or bonus game stored in them.
                    stringLotteryDisplayedName = "Florida Lotto"
                    int32LargestOf6 = 53
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    ' Setting Enabled to True here undoes a False left on text6th by the Monopoly
                    ' Millionaires' Club or Mass Cash cases. Those are the only two cases that
                    ' disable this field.
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    ' subHide4Balls is shared by every plain six-field case, every five plus one
                    ' case and the Second of Luck case. A change inside it affects all three
                    ' groups at once.
                    Call subHide4Balls()

                ' Six-field case with a maximum of 40, a Purple title and DeepPink fields.
                ' int32_CMU_Loto640 and int32_NY_SweetMillion also store 40 in int32LargestOf6
                ' with the same layout calls, so their labels end up identical and only the name
                ' and colours tell them apart. int32_LA_Easy5 reuses these two colours with five
                ' fields.
                Case int32_LA_Lotto
                    stringLotteryDisplayedName = "Louisiana Lotto"
                    int32LargestOf6 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    text1st.ForeColor = Color.DeepPink
                    text2nd.ForeColor = Color.DeepPink
                    text3rd.ForeColor = Color.DeepPink
                    text4th.ForeColor = Color.DeepPink
                    text5th.ForeColor = Color.DeepPink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DeepPink
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49. The fields use the same LightGreen as Florida Lotto, but
                ' the title is Teal. 49 is the most common six-field maximum in this Select Case.
                ' A search for that number finds many near-identical cases, and each one needs its
                ' own edit because none of them shares a constant.
                Case int32_WA_Lotto
                    stringLotteryDisplayedName = "Washington Lotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Teal
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()


                ' Six fields up to 43, with a DeepPink title and Gold fields. int32_CJP_Loto6 also
                ' stores 43 in int32LargestOf6, so both cases produce labels reading 43 six times.
                ' int32_CHU_HatosLotto uses this same title and field colouring but stores 45.
                Case int32_MD_MultiMatch
                    stringLotteryDisplayedName = "Maryland Multi-Match"
                    int32LargestOf6 = 43
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DeepPink
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 48, with a Red title and LightBlue fields.
                ' int32_IN_HoosierLotto, int32_EU_VikingLotto and int32_CDK_WednesdayLotto also
                ' store 48. int32_CTR_SayisalLoto uses these same two colours with 49, so on
                ' screen only the name and the label value separate it from this case.
                Case int32_OR_Megabucks
                    stringLotteryDisplayedName = "Oregon Megabucks"
                    int32LargestOf6 = 48
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.LightBlue
                    text2nd.ForeColor = Color.LightBlue
                    text3rd.ForeColor = Color.LightBlue
                    text4th.ForeColor = Color.LightBlue
                    text5th.ForeColor = Color.LightBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' The maximum, 48, is the same as in the Oregon case above. The Red title and
                ' Orange fields are the same as in int32_TX_LottoTexas below, which differs only
                ' in storing 54. Copying this case for a new game means changing the name, the
                ' maximum and the colours together, since none of them is derived from the others.
                Case int32_IN_HoosierLotto
                    stringLotteryDisplayedName = "Indiana Hoosier Lotto"
                    int32LargestOf6 = 48
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Orange
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 42, with an Olive title and SlateBlue fields.
                ' int32_CPH_Lotto642, int32WinForLife and the Swiss Lotto case are among the
                ' others that also write 42 into int32LargestOf6. The Colorado cash 5 case swaps
                ' these two colours, with a SlateBlue title and Olive fields.
                Case int32_CO_Lotto
                    stringLotteryDisplayedName = "Colorado Lotto"
                    int32LargestOf6 = 42
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Olive
                    text1st.ForeColor = Color.SlateBlue
                    text2nd.ForeColor = Color.SlateBlue
                    text3rd.ForeColor = Color.SlateBlue
                    text4th.ForeColor = Color.SlateBlue
                    text5th.ForeColor = Color.SlateBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.SlateBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Worked example: 54 is stored, so the six labels read 54. int32_CTR_SuperLoto
                ' also stores 54 in the same variable, and the Spain Sunday case stores 54 in
                ' int32LargestOf5. Whichever layout was picked last decides which of those two
                ' variables currently holds 54.
                Case int32_TX_LottoTexas
                    stringLotteryDisplayedName = "Lotto Texas"
                    int32LargestOf6 = 54
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Orange
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 48, IndianRed under a DarkRed title. The layout steps match
                ' every plain six-field case: enable text6th, colour it, fill six labels from
                ' int32LargestOf6, then call subHide4Balls.
                Case int32_EU_VikingLotto
                    stringLotteryDisplayedName = "Scandinavia Viking Lotto"
                    int32LargestOf6 = 48
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkRed
                    text1st.ForeColor = Color.IndianRed
                    text2nd.ForeColor = Color.IndianRed
                    text3rd.ForeColor = Color.IndianRed
                    text4th.ForeColor = Color.IndianRed
                    text5th.ForeColor = Color.IndianRed
                    text6th.Enabled = True
                    text6th.ForeColor = Color.IndianRed
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 60, the highest maximum among the plain six-field cases.
                Case int32_CBR_MegaSena
                    ' Green title and GreenYellow fields. Worked example: "60" is passed to
                    ' subDoFirst6Labels, so six labels read 60. The same value in int32LargestOf6
                    ' stays available to other code until the next six-field game overwrites it.
                    stringLotteryDisplayedName = "Brazil Mega Sena"
                    int32LargestOf6 = 60
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.GreenYellow
                    text2nd.ForeColor = Color.GreenYellow
                    text3rd.ForeColor = Color.GreenYellow
                    text4th.ForeColor = Color.GreenYellow
                    text5th.ForeColor = Color.GreenYellow
                    text6th.Enabled = True
                    text6th.ForeColor = Color.GreenYellow
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Five-field layout. Five fields are coloured and subHideTop5Balls pairs with
                ' them, 5 + 5 = 10. text6th is not touched here. Every field shows 80.
                Case int32_CBR_Quina
                    ' A BlueViolet title and Violet fields. 80 here goes to int32LargestOf5, the
                    ' only five-field case to use that value. The ten-field keno-style cases also
                    ' use 80, but they store it in int32LargestOf10.
                    stringLotteryDisplayedName = "Brazil Quina"
                    int32LargestOf5 = 80
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.BlueViolet
                    text1st.ForeColor = Color.Violet
                    text2nd.ForeColor = Color.Violet
                    text3rd.ForeColor = Color.Violet
                    text4th.ForeColor = Color.Violet
                    text5th.ForeColor = Color.Violet
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Six fields up to 45, Gold on a Black title. int32_CPH_MegaLotto,
                ' int32_CHU_HatosLotto and int32_CRU_Gosloto645 also store 45 with Gold fields.
                ' They differ from this case only in the title colour and name.
                Case int32_CHR_Loto645
                    stringLotteryDisplayedName = "Croatia Loto 6/45"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, Gold on a Green title. int32_CPL_Lotto,
                ' int32_CGR_GreekLotto, int32_CDE_Lotto649 and several others also use Gold fields
                ' with 49. Only the title colour and the string tell them apart.
                Case int32_CIN_SuperLotto
                    stringLotteryDisplayedName = "India SuperLotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 43, DarkOrange on a DarkBlue title. The same 43 is stored by
                ' int32_MD_MultiMatch, but the two cases write it separately. Changing one game's
                ' maximum leaves the other untouched.
                Case int32_CJP_Loto6
                    stringLotteryDisplayedName = "Japan Loto 6"
                    int32LargestOf6 = 43
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkBlue
                    text1st.ForeColor = Color.DarkOrange
                    text2nd.ForeColor = Color.DarkOrange
                    text3rd.ForeColor = Color.DarkOrange
                    text4th.ForeColor = Color.DarkOrange
                    text5th.ForeColor = Color.DarkOrange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DarkOrange
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 45, LawnGreen under ForestGreen. Worked example: the stored 45
                ' becomes the text "45" for all six labels, and subHide4Balls follows as in every
                ' plain six-field case.
                Case int32_CIE_IrishLotto
                    stringLotteryDisplayedName = "Ireland Irish Lotto"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.ForestGreen
                    text1st.ForeColor = Color.LawnGreen
                    text2nd.ForeColor = Color.LawnGreen
                    text3rd.ForeColor = Color.LawnGreen
                    text4th.ForeColor = Color.LawnGreen
                    text5th.ForeColor = Color.LawnGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LawnGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 39, YellowGreen under DarkTurquoise. 39 is also the five-field
                ' maximum of many cases further down. Those store it in int32LargestOf5, so the
                ' two groups never overwrite each other's variable.
                Case int32_CIE_DailyMillion
                    stringLotteryDisplayedName = "Ireland Daily Million"
                    int32LargestOf6 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkTurquoise
                    text1st.ForeColor = Color.YellowGreen
                    text2nd.ForeColor = Color.YellowGreen
                    text3rd.ForeColor = Color.YellowGreen
                    text4th.ForeColor = Color.YellowGreen
                    text5th.ForeColor = Color.YellowGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.YellowGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 55, Gold under Red. int32_CMY_PowerTOTO also stores 55 in
                ' int32LargestOf6. int32_CPH_PowerLotto keeps 55 in int32LargestOf5 instead and
                ' adds a bonus label.
                Case int32_CPH_GrandLotto
                    stringLotteryDisplayedName = "Philippines GrandLotto 6/55"
                    int32LargestOf6 = 55
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 40, Red under DarkSlateBlue, the same maximum as
                ' int32_LA_Lotto. The Australia and New Zealand Powerball cases also write 40 into
                ' int32LargestOf6, but they enable text7th and add a bonus label on top of the
                ' same six.
                Case int32_CMU_Loto640
                    stringLotteryDisplayedName = "Mauritius Loto 6/40"
                    int32LargestOf6 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkSlateBlue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 42, Red under Black. The Philippine six-field rows near here
                ' store 55, 42, 45 and 49, each in int32LargestOf6. The Philippine PowerLotto row
                ' uses the five plus one layout instead.
                Case int32_CPH_Lotto642
                    stringLotteryDisplayedName = "Philippines Lotto 6/42"
                    int32LargestOf6 = 42
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 45, Gold under DarkOrange. The name string carries the 6/45
                ' format, but the label maximum comes only from the 45 typed into int32LargestOf6.
                ' Nothing parses the name, so editing one does not update the other.
                Case int32_CPH_MegaLotto
                    stringLotteryDisplayedName = "Philippines MegaLotto 6/45"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkOrange
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, DeepPink under DarkSlateBlue. The 6/49 in the name and the
                ' stored 49 agree only because both are written by hand in this case.
                Case int32_CPH_SuperLotto
                    stringLotteryDisplayedName = "Philippines SuperLotto 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkSlateBlue
                    text1st.ForeColor = Color.DeepPink
                    text2nd.ForeColor = Color.DeepPink
                    text3rd.ForeColor = Color.DeepPink
                    text4th.ForeColor = Color.DeepPink
                    text5th.ForeColor = Color.DeepPink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DeepPink
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 48, DeepPink under Red. The Denmark Saturday case further down
                ' uses the same two colours but the seven-field layout with 36. Picking one after
                ' the other changes the field count as well as the maximum.
                Case int32_CDK_WednesdayLotto
                    stringLotteryDisplayedName = "Denmark Wednesday Lotto"
                    int32LargestOf6 = 48
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.DeepPink
                    text2nd.ForeColor = Color.DeepPink
                    text3rd.ForeColor = Color.DeepPink
                    text4th.ForeColor = Color.DeepPink
                    text5th.ForeColor = Color.DeepPink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DeepPink
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, LawnGreen under Red. The Romania 5/40 case further down
                ' uses the same colours but the five-field layout, storing 40 in int32LargestOf5.
                ' Picking one after the other switches both the field count and the variable
                ' written.
                Case int32_CRO_Lotto649
                    stringLotteryDisplayedName = "Romania Lotto 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.LawnGreen
                    text2nd.ForeColor = Color.LawnGreen
                    text3rd.ForeColor = Color.LawnGreen
                    text4th.ForeColor = Color.LawnGreen
                    text5th.ForeColor = Color.LawnGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LawnGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, Gold under Blue. int32_CGR_GreekJoker further up also ends
                ' with subHide4Balls. The difference lies in label filling: that case fills five
                ' labels with 45 and writes 20 to Label6.
                Case int32_CGR_GreekLotto
                    stringLotteryDisplayedName = "Greece Lotto 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 45 with Gold fields, the same values as int32_CHR_Loto645 apart
                ' from the DeepPink title and the name.
                Case int32_CHU_HatosLotto
                    stringLotteryDisplayedName = "Hungary HatosLotto"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DeepPink
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, OrangeRed under Red. int32_CCN_Welfare below uses the six
                ' plus one layout with 33 and 16, so the two China rows differ in field count as
                ' well as range.
                Case int32_CCN_MarkSix
                    stringLotteryDisplayedName = "China Mark Six"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.OrangeRed
                    text2nd.ForeColor = Color.OrangeRed
                    text3rd.ForeColor = Color.OrangeRed
                    text4th.ForeColor = Color.OrangeRed
                    text5th.ForeColor = Color.OrangeRed
                    text6th.Enabled = True
                    text6th.ForeColor = Color.OrangeRed
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, Gold under DeepSkyBlue. int32_CPL_MiniLotto uses the same
                ' DeepSkyBlue title and Gold fields, but the five-field layout with 42 in
                ' int32LargestOf5.
                Case int32_CPL_Lotto
                    stringLotteryDisplayedName = "Poland Lotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DeepSkyBlue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 45, Gold under Red. The three Russia rows use three different
                ' layouts: this six-field one, five fields up to 36, and seven fields up to 49.
                ' Each writes a different int32LargestOf variable.
                Case int32_CRU_Gosloto645
                    stringLotteryDisplayedName = "Russia Gosloto 6/45"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49. LightBlue under Red are the same colours as
                ' int32_OR_Megabucks, which stores 48 instead of 49.
                Case int32_CTR_SayisalLoto
                    stringLotteryDisplayedName = "Turkey Sayisal Loto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.LightBlue
                    text2nd.ForeColor = Color.LightBlue
                    text3rd.ForeColor = Color.LightBlue
                    text4th.ForeColor = Color.LightBlue
                    text5th.ForeColor = Color.LightBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 54, DodgerBlue under Red. The stored 54 matches
                ' int32_TX_LottoTexas, so both rows leave the same value in int32LargestOf6.
                Case int32_CTR_SuperLoto
                    stringLotteryDisplayedName = "Turkey Super Loto"
                    int32LargestOf6 = 54
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.DodgerBlue
                    text2nd.ForeColor = Color.DodgerBlue
                    text3rd.ForeColor = Color.DodgerBlue
                    text4th.ForeColor = Color.DodgerBlue
                    text5th.ForeColor = Color.DodgerBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DodgerBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 36, with the fields in White.
                Case int32_CZM_Lotto
                    ' The title is Red. This handler sets no BackColor anywhere, so how the White
                    ' fields look depends on the background given to them elsewhere.
                    stringLotteryDisplayedName = "Zambian Lotto"
                    int32LargestOf6 = 36
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.White
                    text2nd.ForeColor = Color.White
                    text3rd.ForeColor = Color.White
                    text4th.ForeColor = Color.White
                    text5th.ForeColor = Color.White
                    text6th.Enabled = True
                    text6th.ForeColor = Color.White
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 52, with a Red title and LawnGreen fields. The three Malaysia
                ' cases share exactly these colours and differ only in the maximum, 52, 55 and 58.
                ' The title text and the label values are the only on-screen differences between
                ' them.
                Case int32_CMY_MegaTOTO
                    stringLotteryDisplayedName = "Malaysia Mega TOTO"
                    int32LargestOf6 = 52
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.LawnGreen
                    text2nd.ForeColor = Color.LawnGreen
                    text3rd.ForeColor = Color.LawnGreen
                    text4th.ForeColor = Color.LawnGreen
                    text5th.ForeColor = Color.LawnGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LawnGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 55, with the same colours as the case above. Worked example:
                ' "55" reaches subDoFirst6Labels, so the six labels read 55 instead of the 52
                ' shown for Mega TOTO.
                Case int32_CMY_PowerTOTO
                    stringLotteryDisplayedName = "Malaysia Power TOTO"
                    int32LargestOf6 = 55
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.LawnGreen
                    text2nd.ForeColor = Color.LawnGreen
                    text3rd.ForeColor = Color.LawnGreen
                    text4th.ForeColor = Color.LawnGreen
                    text5th.ForeColor = Color.LawnGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LawnGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 58, the highest of the three Malaysia cases. 58 appears in no
                ' other case, so after this pick int32LargestOf6 holds a value no other row
                ' writes.
                Case int32_CMY_SupremeTOTO
                    stringLotteryDisplayedName = "Malaysia Supreme TOTO"
                    int32LargestOf6 = 58
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.LawnGreen
                    text2nd.ForeColor = Color.LawnGreen
                    text3rd.ForeColor = Color.LawnGreen
                    text4th.ForeColor = Color.LawnGreen
                    text5th.ForeColor = Color.LawnGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LawnGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 46, Pink under Black. 46 appears in no other case, so this is
                ' the only selection that makes the labels read 46.
                Case int32_PR_Loto
                    stringLotteryDisplayedName = "Puerto Rico Loto 6/46"
                    int32LargestOf6 = 46
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Pink
                    text2nd.ForeColor = Color.Pink
                    text3rd.ForeColor = Color.Pink
                    text4th.ForeColor = Color.Pink
                    text5th.ForeColor = Color.Pink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Pink
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()


                ' Four plus one layout. Fields 1 to 4 share int32LargestOf4, and the fifth field
                ' is a bonus with its own maximum in int32LargestOf1, marked by a different colour
                ' on text5th. Five fields in use pair with subHideTop5Balls. Here both ranges are
                ' 35, so all five labels read 35, but the bonus still goes through Label5.
                Case int32_TX_TexasTwoStep
                    ' int32LargestOf1 is shared by every bonus layout, whether four plus one, five
                    ' plus one or six plus one. After this case it holds 35 until another bonus
                    ' game overwrites it. text6th is neither enabled nor coloured here, so it
                    ' keeps the state the last case left on it.
                    stringLotteryDisplayedName = "Texas Two Step"
                    int32LargestOf4 = 35
                    int32LargestOf1 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.DodgerBlue
                    text2nd.ForeColor = Color.DodgerBlue
                    text3rd.ForeColor = Color.DodgerBlue
                    text4th.ForeColor = Color.DodgerBlue
                    text5th.ForeColor = Color.Red
                    Call subDoFirst4Labels(int32LargestOf4.ToString)
                    ' Label5 is written on its own because subDoFirst4Labels is handed only the
                    ' main maximum.
                    Label5.Text = int32LargestOf1.ToString
                    Call subHideTop5Balls()

                ' This is the same four plus one layout as Texas Two Step, with 35 for both the
                ' main fields and the bonus.
                Case int32WeeklyGrand
                    ' Apart from the name and the LimeGreen main fields, this case sets the same
                    ' values as int32_TX_TexasTwoStep, down to the Red title and the Red bonus
                    ' field. The Idaho Weekly Grand row further down has no bonus field and writes
                    ' int32LargestOf5 instead.
                    stringLotteryDisplayedName = "ME/NH/VT Weekly Grand Extra"
                    int32LargestOf4 = 35
                    int32LargestOf1 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.LimeGreen
                    text2nd.ForeColor = Color.LimeGreen
                    text3rd.ForeColor = Color.LimeGreen
                    text4th.ForeColor = Color.LimeGreen
                    text5th.ForeColor = Color.Red
                    Call subDoFirst4Labels(int32LargestOf4.ToString)
                    Label5.Text = int32LargestOf1.ToString
                    Call subHideTop5Balls()

                ' Four main fields up to 33 and a bonus up to 31, so the labels read 33, 33, 33,
                ' 33, 31.
                Case int32_KY_CashBall
                    ' Here the two ranges differ, so the order shows on screen. subDoFirst4Labels
                    ' runs first with "33", and Label5 is written afterwards with "31". The bonus
                    ' field is DodgerBlue against Red main fields under a Black title.
                    stringLotteryDisplayedName = "Kentucky CashBall"
                    int32LargestOf4 = 33
                    int32LargestOf1 = 31
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.DodgerBlue
                    Call subDoFirst4Labels(int32LargestOf4.ToString)
                    Label5.Text = int32LargestOf1.ToString
                    Call subHideTop5Balls()

                ' Five plus one layout. Fields 1 to 5 use int32LargestOf5, and the sixth field is
                ' a bonus using int32LargestOf1. Six fields in use pair with subHide4Balls. Here
                ' both ranges are 43.
                Case int32LuckyForLife
                    ' int32LargestOf5 and int32LargestOf1 are both set to 43 but kept apart.
                    ' Changing only the bonus range means editing the second assignment and
                    ' nothing else. text6th is enabled here because the bonus sits in the sixth
                    ' field.
                    stringLotteryDisplayedName = "New England Lucky for Life"
                    int32LargestOf5 = 43
                    int32LargestOf1 = 43
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DeepPink
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    ' The bonus maximum goes to Label6 after the five main labels are filled,
                    ' matching the separate colour on text6th.
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' Five plus one with both ranges at 35, so all six labels read 35.
                Case int32_CVI_SuperLotto
                    ' Worked example: int32LargestOf5 = 35 reaches subDoFirst5Labels as "35", and
                    ' int32LargestOf1 = 35 is then written to Label6 as "35". The bonus field is
                    ' DodgerBlue against DarkOrange main fields under a Green title.
                    stringLotteryDisplayedName = "Caribbean Super Lotto"
                    int32LargestOf5 = 35
                    int32LargestOf1 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.DarkOrange
                    text2nd.ForeColor = Color.DarkOrange
                    text3rd.ForeColor = Color.DarkOrange
                    text4th.ForeColor = Color.DarkOrange
                    text5th.ForeColor = Color.DarkOrange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DodgerBlue
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' The labels read 45 five times, then 20 for the bonus.
                Case int32_CGR_GreekJoker
                    ' The Label6 write below must follow subDoFirst5Labels. The five-label call
                    ' gets "45" and Label6 then receives "20". The main fields are Gold, the bonus
                    ' LightBlue and the title DarkSlateBlue.
                    stringLotteryDisplayedName = "Greece Joker Lotto"
                    int32LargestOf5 = 45
                    int32LargestOf1 = 20
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkSlateBlue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightBlue
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' Powerball also sets int32LotteryBallsToPick. Only this case, Montana Cash and
                ' New Zealand Powerball assign it in this handler.
                Case int32Powerball
                    ' Six here matches five main fields plus one bonus. The labels read 59 five
                    ' times, then 35.
                    int32LotteryBallsToPick = 6
                    ' Only three cases assign int32LotteryBallsToPick. Picking Powerball and then
                    ' another game such as Mega Millions therefore leaves it at 6 as far as this
                    ' handler goes. Code that reads this variable should not assume it matches the
                    ' game currently shown.
                    stringLotteryDisplayedName = "Powerball"
                    int32LargestOf5 = 59
                    int32LargestOf1 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.DeepPink
                    text2nd.ForeColor = Color.DeepPink
                    text3rd.ForeColor = Color.DeepPink
                    text4th.ForeColor = Color.DeepPink
                    text5th.ForeColor = Color.DeepPink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DarkRed
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' The labels read 45 five times, then 10 for the bonus.
                Case int32_CFR_Loto
                    ' Five plus one, with Red main fields, a Pink bonus and a Blue title.
                    ' int32_CFR_JokerPlus below is a separate seven-field row with every maximum
                    ' at 10. The two France rows write different variables: this one writes
                    ' int32LargestOf5 and int32LargestOf1, the other writes int32LargestOf7.
                    stringLotteryDisplayedName = "France Loto/SuperLoto"
                    int32LargestOf5 = 45
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Pink
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()


                ' The labels read 35 five times, then 10 for the bonus.
                Case int32_CTT_LottoPlus
                    ' LightSteelBlue main fields with a Gold bonus under a Red title. The Cash Pot
                    ' case later uses the same LightSteelBlue fields and Red title, but five plain
                    ' fields up to 20 and no bonus label.
                    stringLotteryDisplayedName = "Trinidad/Tobago Lotto Plus"
                    int32LargestOf5 = 35
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.LightSteelBlue
                    text2nd.ForeColor = Color.LightSteelBlue
                    text3rd.ForeColor = Color.LightSteelBlue
                    text4th.ForeColor = Color.LightSteelBlue
                    text5th.ForeColor = Color.LightSteelBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' This uses the six-field layout of the lotto games, but with 10 as the maximum,
                ' the same value used by Pick 3 and Pick 4.
                Case int32_CDE_Super6
                    ' The maximum 10 is stored in int32LargestOf6, not in int32LargestOf3 or
                    ' int32LargestOf4, so it leaves the Pick values alone. Six labels read 10,
                    ' DeepPink over Pink fields.
                    stringLotteryDisplayedName = "Germany Super 6"
                    int32LargestOf6 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DeepPink
                    text1st.ForeColor = Color.Pink
                    text2nd.ForeColor = Color.Pink
                    text3rd.ForeColor = Color.Pink
                    text4th.ForeColor = Color.Pink
                    text5th.ForeColor = Color.Pink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Pink
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Seven-field layout. text6th and text7th are both enabled, subDoFirst7Labels gets
                ' the maximum and subHide3Balls pairs with the seven fields, 7 + 3 = 10. Every
                ' field shows 10.
                Case int32_CFR_JokerPlus
                    ' int32LargestOf7 is written only by seven-field cases that share one range
                    ' across all seven fields. Euromillions, Euro Jackpot and Wild Card 2 also
                    ' call subDoFirst7Labels, but they pass int32LargestOf5 and leave
                    ' int32LargestOf7 holding its earlier value.
                    stringLotteryDisplayedName = "France Joker+"
                    int32LargestOf7 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    text7th.Enabled = True
                    text7th.ForeColor = Color.Gold
                    Call subDoFirst7Labels(int32LargestOf7.ToString)
                    ' subHide3Balls is called by every seven-field case except Wild Card 2, which
                    ' calls subHide1Ball instead.
                    Call subHide3Balls()

                ' This is the same seven-field layout as France Joker+, with 10 on every field.
                Case int32_CDE_Spiel77
                    ' This case is identical to France Joker+ except for the name, the DarkCyan
                    ' title and the LightSeaGreen fields. Seven labels read 10 and subHide3Balls
                    ' follows.
                    stringLotteryDisplayedName = "Germany Spiel77"
                    int32LargestOf7 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkCyan
                    text1st.ForeColor = Color.LightSeaGreen
                    text2nd.ForeColor = Color.LightSeaGreen
                    text3rd.ForeColor = Color.LightSeaGreen
                    text4th.ForeColor = Color.LightSeaGreen
                    text5th.ForeColor = Color.LightSeaGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightSeaGreen
                    text7th.Enabled = True
                    text7th.ForeColor = Color.LightSeaGreen
                    Call subDoFirst7Labels(int32LargestOf7.ToString)
                    Call subHide3Balls()

                ' The labels read 55 five times, then 10 for the bonus.
                Case int32_CPH_PowerLotto
                    ' Five main fields up to 55 and a bonus up to 10. The main fields are Pink,
                    ' the bonus Lavender and the title Black. Label6 is written after
                    ' subDoFirst5Labels, so "10" is the last value put into it.
                    stringLotteryDisplayedName = "Philippines PowerLotto"
                    int32LargestOf5 = 55
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Pink
                    text2nd.ForeColor = Color.Pink
                    text3rd.ForeColor = Color.Pink
                    text4th.ForeColor = Color.Pink
                    text5th.ForeColor = Color.Pink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Lavender
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()


                ' The labels read 45 five times, then 20 for the bonus.
                Case int32_CZA_PowerBall
                    ' The ranges, 45 and 20, match Greece Joker, so both cases end with identical
                    ' labels and differ only in name and colours. Here the main fields are
                    ' LightSteelBlue, the bonus Gold and the title SteelBlue.
                    stringLotteryDisplayedName = "South Africa Powerball"
                    int32LargestOf5 = 45
                    int32LargestOf1 = 20
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SteelBlue
                    text1st.ForeColor = Color.LightSteelBlue
                    text2nd.ForeColor = Color.LightSteelBlue
                    text3rd.ForeColor = Color.LightSteelBlue
                    text4th.ForeColor = Color.LightSteelBlue
                    text5th.ForeColor = Color.LightSteelBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()


                ' Six main fields plus a seventh bonus field. The main range sits in
                ' int32LargestOf6 even though seven fields are in use, and seven fields pair with
                ' subHide3Balls. The labels read 40 six times, then 20.
                Case int32_CAU_Powerball
                    ' text7th is the bonus field here and the only one coloured DodgerBlue. The
                    ' six main fields share SkyBlue under a SlateBlue title. int32LargestOf7 is
                    ' not written, so it keeps whatever the last seven-field case stored.
                    stringLotteryDisplayedName = "Australia Powerball"
                    int32LargestOf6 = 40
                    int32LargestOf1 = 20
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    text1st.ForeColor = Color.SkyBlue
                    text2nd.ForeColor = Color.SkyBlue
                    text3rd.ForeColor = Color.SkyBlue
                    text4th.ForeColor = Color.SkyBlue
                    text5th.ForeColor = Color.SkyBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.SkyBlue
                    text7th.Enabled = True
                    text7th.ForeColor = Color.DodgerBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    ' The bonus goes to Label7 because subDoFirst6Labels fills only the six main
                    ' labels.
                    Label7.Text = int32LargestOf1.ToString
                    Call subHide3Balls()


                ' The labels read 47 five times, then 27 for the bonus.
                Case int32_CA_SuperLOTTOPlus
                    ' Orange main fields with an OrangeRed bonus under a DodgerBlue title. The
                    ' bonus range 27 sits in int32LargestOf1 and reaches the screen only through
                    ' the Label6 write.
                    stringLotteryDisplayedName = "California SuperLOTTO Plus"
                    int32LargestOf5 = 47
                    int32LargestOf1 = 27
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.OrangeRed
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()


                ' The labels read 35 five times, then 5 for the bonus.
                Case int32_TN_TennesseeCash
                    ' Gold main fields, a LawnGreen bonus and a DodgerBlue title. ToString adds no
                    ' padding, so Label6 shows "5" while the five main labels show "35".
                    stringLotteryDisplayedName = "Tennessee CA$H"
                    int32LargestOf5 = 35
                    int32LargestOf1 = 5
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LawnGreen
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' The labels read 32 five times, then 25 for the bonus.
                Case int32_KS_SuperKansasCash
                    ' Five main fields up to 32 and a bonus up to 25, Gold and OrangeRed under
                    ' Red. The separate Label6 write is the only step that puts 25 on screen.
                    ' Without it, Label6 would keep whatever the five-label call left there.
                    stringLotteryDisplayedName = "Super Kansas CA$H"
                    int32LargestOf5 = 32
                    int32LargestOf1 = 25
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.OrangeRed
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' The labels read 54 five times, then 10 for the bonus.
                Case int32_CES_Sunday554
                    ' Pink main fields, a HotPink bonus and a Red title. The main range 54 is the
                    ' same number the six-field int32_TX_LottoTexas stores, but here it goes into
                    ' int32LargestOf5.
                    stringLotteryDisplayedName = "Spain Sunday 5/54 + 1"
                    int32LargestOf5 = 54
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Pink
                    text2nd.ForeColor = Color.Pink
                    text3rd.ForeColor = Color.Pink
                    text4th.ForeColor = Color.Pink
                    text5th.ForeColor = Color.Pink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.HotPink
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' Five fields up to 90, the same maximum as the Ghana 5/90 case further down.
                Case int32_CHU_Lotto590
                    ' Gold fields under a Green title. text6th is not touched, so it keeps the
                    ' Enabled state and colour of the last case that set it.
                    stringLotteryDisplayedName = "Hungary Lotto 5/90"
                    int32LargestOf5 = 90
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 36, LightGreen under LimeGreen, the same colours as Florida
                ' Lotto. int32_OK_Cash5 and int32_CRU_Gosloto536 also store 36 in int32LargestOf5.
                Case int32_FL_Fantasy5
                    stringLotteryDisplayedName = "Florida Fantasy 5"
                    int32LargestOf5 = 36
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, DarkMagenta under DarkCyan. 39 is the most frequent
                ' five-field maximum in this handler. Each case stores it separately, so changing
                ' it for all of them means editing each one.
                Case int32_NY_TakeFive
                    stringLotteryDisplayedName = "New York Take 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkCyan
                    text1st.ForeColor = Color.DarkMagenta
                    text2nd.ForeColor = Color.DarkMagenta
                    text3rd.ForeColor = Color.DarkMagenta
                    text4th.ForeColor = Color.DarkMagenta
                    text5th.ForeColor = Color.DarkMagenta
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, Gold under Purple. int32_OK_Cash5 and int32_NE_Pick5 use
                ' the same Purple title and Gold fields, with maxima of 36 and 38.
                Case int32_NC_Cash5
                    stringLotteryDisplayedName = "Carolina Cash 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 37, DarkOrange under MediumBlue. int32_TX_CashFive,
                ' int32_LA_Easy5 and int32_MT_Cash also store 37 in int32LargestOf5.
                Case int32_NM_RoadrunnerCash
                    stringLotteryDisplayedName = "New Mexico Roadrunner Cash"
                    int32LargestOf5 = 37
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.MediumBlue
                    text1st.ForeColor = Color.DarkOrange
                    text2nd.ForeColor = Color.DarkOrange
                    text3rd.ForeColor = Color.DarkOrange
                    text4th.ForeColor = Color.DarkOrange
                    text5th.ForeColor = Color.DarkOrange
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 37 under a LawnGreen title. The field colours are set in two
                ' groups, as described further down.
                Case int32_TX_CashFive
                    stringLotteryDisplayedName = "Texas Cash Five"
                    int32LargestOf5 = 37
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LawnGreen
                    text1st.ForeColor = Color.DarkSlateBlue
                    text2nd.ForeColor = Color.DarkSlateBlue
                    text3rd.ForeColor = Color.DarkSlateBlue
                    ' Only the colour changes from the fourth field on. All five fields share the
                    ' same maximum of 37.
                    text4th.ForeColor = Color.DarkSlateGray
                    text5th.ForeColor = Color.DarkSlateGray
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 35, Gold under LawnGreen. Worked example: "35" reaches
                ' subDoFirst5Labels and subHideTop5Balls follows, while labels 6 to 10 stay blank
                ' from the reset.
                Case int32_RI_WildMoney
                    stringLotteryDisplayedName = "Rhode Island Wild Money"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LawnGreen
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 38, Gold under DodgerBlue. Nebraska Pick 5 also writes 38 into
                ' int32LargestOf5.
                Case int32_SC_PalmettoCash5
                    stringLotteryDisplayedName = "South Carolina Palmetto Cash 5"
                    int32LargestOf5 = 38
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, Red under DodgerBlue. As in every plain five-field case,
                ' text6th is not touched, so its Enabled state and colour carry over from the
                ' previous case.
                Case int32_AR_NSJ
                    stringLotteryDisplayedName = "AR Natural State Jackpot"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 36, Gold under Purple. These are the same colours as Carolina
                ' Cash 5, which stores 39.
                Case int32_OK_Cash5
                    stringLotteryDisplayedName = "Oklahoma Cash 5"
                    int32LargestOf5 = 36
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 38, Gold under Purple. This case stores its maximum in
                ' int32LargestOf5 and shares nothing with the Pick 3 and Pick 4 cases, which use
                ' 10.
                Case int32_NE_Pick5
                    stringLotteryDisplayedName = "Nebraska Pick 5"
                    int32LargestOf5 = 38
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, Gold under Red. No bonus label is written, so Label6 stays
                ' blank from the reset.
                Case int32_MD_BonusMatch5
                    stringLotteryDisplayedName = "Maryland Bonus Match 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 37, DeepPink under Purple. These are the same colours as
                ' Louisiana Lotto, which uses six fields up to 40.
                Case int32_LA_Easy5
                    stringLotteryDisplayedName = "Louisiana Easy 5"
                    int32LargestOf5 = 37
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    text1st.ForeColor = Color.DeepPink
                    text2nd.ForeColor = Color.DeepPink
                    text3rd.ForeColor = Color.DeepPink
                    text4th.ForeColor = Color.DeepPink
                    text5th.ForeColor = Color.DeepPink
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 31, with the title and the fields all Red.
                ' int32_MN_NorthStarCash also stores 31 in int32LargestOf5, and the Kentucky
                ' CashBall case uses 31 as its bonus in int32LargestOf1.
                Case int32_WI_Badger5
                    stringLotteryDisplayedName = "Wisconsin Badger 5"
                    int32LargestOf5 = 31
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 32, IndianRed under SlateBlue. int32WeeklyGrand is four plus
                ' one with 35 and 35. This row has no bonus field, so the two cases write
                ' different variables.
                Case int32_ID_WeeklyGrand
                    stringLotteryDisplayedName = "Idaho Weekly Grand"
                    int32LargestOf5 = 32
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    text1st.ForeColor = Color.IndianRed
                    text2nd.ForeColor = Color.IndianRed
                    text3rd.ForeColor = Color.IndianRed
                    text4th.ForeColor = Color.IndianRed
                    text5th.ForeColor = Color.IndianRed
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 35, Gold under SeaGreen. The dollar sign and comma in the name
                ' are ordinary characters in the string and appear only in labelTitle.
                Case int32_IA_100KCash
                    stringLotteryDisplayedName = "Iowa $100,000 Cash Game"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SeaGreen
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 33, Gold under Green. Wild Card 2 also uses 33, but as the
                ' main range of a five plus two layout.
                Case int32_DE_Cash5
                    stringLotteryDisplayedName = "Delaware Cash 5"
                    int32LargestOf5 = 33
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 35, Gold under Red. Worked example: the labels read 35 five
                ' times and Label6 to Label10 stay blank.
                Case int32_SD_DakotaCash
                    stringLotteryDisplayedName = "Dakota Cash"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 32, Olive fields under a SlateBlue title, the reverse of
                ' Colorado Lotto's Olive title and SlateBlue fields. The name string is shown
                ' exactly as typed, including its lowercase word.
                Case int32_CO_Cash5
                    stringLotteryDisplayedName = "Colorado cash 5"
                    int32LargestOf5 = 32
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    text1st.ForeColor = Color.Olive
                    text2nd.ForeColor = Color.Olive
                    text3rd.ForeColor = Color.Olive
                    text4th.ForeColor = Color.Olive
                    text5th.ForeColor = Color.Olive
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 41, LightGreen under SlateBlue. 41 is also the main range of
                ' int32MegaBucks, which adds a bonus label.
                Case int32_AZ_Fantasy5
                    stringLotteryDisplayedName = "Arizona Fantasy 5"
                    int32LargestOf5 = 41
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, DeepSkyBlue under Coral. The same Coral title colour
                ' appears on the Decades of Dollars and Win For Life rows.
                Case int32_GA_Fantasy5
                    stringLotteryDisplayedName = "Georgia Fantasy 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Coral
                    text1st.ForeColor = Color.DeepSkyBlue
                    text2nd.ForeColor = Color.DeepSkyBlue
                    text3rd.ForeColor = Color.DeepSkyBlue
                    text4th.ForeColor = Color.DeepSkyBlue
                    text5th.ForeColor = Color.DeepSkyBlue
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 45, Red under Black. These are the same colours as Illinois
                ' Lotto, which uses six fields up to 52.
                Case int32_IL_LuckyDayLotto
                    stringLotteryDisplayedName = "Illinois Lucky Day Lotto"
                    int32LargestOf5 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, Orange under DodgerBlue. These are the same colours as
                ' California SuperLOTTO Plus, without its OrangeRed bonus field.
                Case int32_CA_Fantasy5
                    stringLotteryDisplayedName = "California Fantasy 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 35, SlateBlue under Red. Connecticut Lotto further down uses
                ' the same Red title, but with Red fields and six fields up to 44.
                Case int32_CT_Cash5
                    stringLotteryDisplayedName = "Connecticut Cash 5"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.SlateBlue
                    text2nd.ForeColor = Color.SlateBlue
                    text3rd.ForeColor = Color.SlateBlue
                    text4th.ForeColor = Color.SlateBlue
                    text5th.ForeColor = Color.SlateBlue
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, DodgerBlue under Green. The Ohio Classic Lotto row uses
                ' six fields instead, so picking one after the other changes which int32LargestOf
                ' variable is written.
                Case int32_OH_RollingCash5
                    stringLotteryDisplayedName = "Ohio Rolling Cash 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.DodgerBlue
                    text2nd.ForeColor = Color.DodgerBlue
                    text3rd.ForeColor = Color.DodgerBlue
                    text4th.ForeColor = Color.DodgerBlue
                    text5th.ForeColor = Color.DodgerBlue
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 40, LightGreen under Purple. Here 40 goes into
                ' int32LargestOf5, the same number several six-field cases store in
                ' int32LargestOf6.
                Case int32_NJ_Cash5
                    stringLotteryDisplayedName = "New Jersey Cash 5"
                    int32LargestOf5 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, Gold under Green. This matches Indiana Hoosier Lotto in
                ' nothing but state, since that row uses six fields up to 48.
                Case int32_IN_Cash5
                    stringLotteryDisplayedName = "Indiana Cash 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 34, OrangeRed under Green. The only other case that uses 34 is
                ' Norway Lotto, as its seven-field maximum.
                Case int32_VA_Cash5
                    stringLotteryDisplayedName = "Virginia Cash 5"
                    int32LargestOf5 = 34
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.OrangeRed
                    text2nd.ForeColor = Color.OrangeRed
                    text3rd.ForeColor = Color.OrangeRed
                    text4th.ForeColor = Color.OrangeRed
                    text5th.ForeColor = Color.OrangeRed
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 35, Orange under Red. No separate bonus label is written, so
                ' all five fields share the one maximum.
                Case int32_VA_MoneyBall
                    stringLotteryDisplayedName = "Virginia Money Ball"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 50, Plum under DarkOrange. 50 matches the Euromillions main
                ' range, but here it is plain five fields with no star labels.
                Case int32_IN_MixMatch
                    stringLotteryDisplayedName = "Indiana Mix & Match"
                    int32LargestOf5 = 50
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkOrange
                    text1st.ForeColor = Color.Plum
                    text2nd.ForeColor = Color.Plum
                    text3rd.ForeColor = Color.Plum
                    text4th.ForeColor = Color.Plum
                    text5th.ForeColor = Color.Plum
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 43, Gold under HotPink. Pennsylvania Match 6 uses the same
                ' title and field colours.
                Case int32_PA_Cash5
                    stringLotteryDisplayedName = "Pennsylvania Cash 5"
                    int32LargestOf5 = 43
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.HotPink
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 30, with Black fields under a Gold title, the reverse of the
                ' many cases that put Gold on the fields. 30 appears in no other case.
                Case int32_PA_TreasureHunt
                    stringLotteryDisplayedName = "Pennsylvania Treasure Hunt"
                    int32LargestOf5 = 30
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Gold
                    text1st.ForeColor = Color.Black
                    text2nd.ForeColor = Color.Black
                    text3rd.ForeColor = Color.Black
                    text4th.ForeColor = Color.Black
                    text5th.ForeColor = Color.Black
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 10, the smallest maximum among the five-field cases.
                Case int32_PA_Quinto
                    ' Black fields under a SeaGreen title. With 10 as the maximum, this case gives
                    ' each field the same range as the Pick cases, but through int32LargestOf5.
                    stringLotteryDisplayedName = "Pennsylvania QUINTO"
                    int32LargestOf5 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SeaGreen
                    text1st.ForeColor = Color.Black
                    text2nd.ForeColor = Color.Black
                    text3rd.ForeColor = Color.Black
                    text4th.ForeColor = Color.Black
                    text5th.ForeColor = Color.Black
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, Gold under Red.
                Case int32_MI_Fantasy5
                    stringLotteryDisplayedName = "Michigan Fantasy 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()


                ' Five fields up to 39, LightGreen under OliveDrab.
                Case int32_WA_Hit5
                    stringLotteryDisplayedName = "Washington Hit 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OliveDrab
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Montana Cash sets int32LotteryBallsToPick to 5, matching its five fields.
                Case int32_MT_Cash
                    ' The value stays at 5 after other games are picked, until the Powerball or
                    ' New Zealand Powerball case overwrites it.
                    int32LotteryBallsToPick = 5
                    stringLotteryDisplayedName = "Montana Cash"
                    int32LargestOf5 = 37
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.YellowGreen
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 47, LightBlue under Salmon. Hot Lotto and California
                ' SuperLOTTO Plus also use 47 as a five-field main range.
                Case int32_MN_Gopher5
                    stringLotteryDisplayedName = "Minnesota Gopher 5"
                    int32LargestOf5 = 47
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Salmon
                    text1st.ForeColor = Color.LightBlue
                    text2nd.ForeColor = Color.LightBlue
                    text3rd.ForeColor = Color.LightBlue
                    text4th.ForeColor = Color.LightBlue
                    text5th.ForeColor = Color.LightBlue
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 31, Gold under DodgerBlue.
                Case int32_MN_NorthStarCash
                    stringLotteryDisplayedName = "Minnesota Northstar Cash"
                    int32LargestOf5 = 31
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, Red under MediumBlue.
                Case int32_MO_ShowMeCash
                    stringLotteryDisplayedName = "Missouri Show Me CA$H"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.MediumBlue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 45, LightGreen under Orange. Ukraine Super Loto, further down,
                ' uses the same Orange title with six Gold fields up to 52.
                Case int32_CUA_LotoMaxima
                    stringLotteryDisplayedName = "Ukraine Loto Maxima"
                    int32LargestOf5 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Orange
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 50, LawnGreen under DodgerBlue.
                Case int32_CGB_HealthLottery
                    stringLotteryDisplayedName = "U. K. Health Lottery"
                    int32LargestOf5 = 50
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.LawnGreen
                    text2nd.ForeColor = Color.LawnGreen
                    text3rd.ForeColor = Color.LawnGreen
                    text4th.ForeColor = Color.LawnGreen
                    text5th.ForeColor = Color.LawnGreen
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 49, Orange under Red. 49 is a common six-field maximum, but
                ' here it goes into int32LargestOf5, so int32LargestOf6 is left unchanged.
                Case int32_CGB_LottoHotPicks
                    stringLotteryDisplayedName = "U. K. Lotto Hotpicks"
                    int32LargestOf5 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 36, SpringGreen under Red.
                Case int32_CRU_Gosloto536
                    stringLotteryDisplayedName = "Russia Gosloto 5/36"
                    int32LargestOf5 = 36
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.SpringGreen
                    text2nd.ForeColor = Color.SpringGreen
                    text3rd.ForeColor = Color.SpringGreen
                    text4th.ForeColor = Color.SpringGreen
                    text5th.ForeColor = Color.SpringGreen
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 42, Gold under DeepSkyBlue, the same colours as Poland Lotto,
                ' which uses six fields up to 49.
                Case int32_CPL_MiniLotto
                    stringLotteryDisplayedName = "Poland Mini Lotto"
                    int32LargestOf5 = 42
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DeepSkyBlue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 20.
                Case int32_CTT_CashPot
                    ' The title is Red and the fields LightSteelBlue, matching the Lotto Plus main
                    ' fields but without its Gold bonus field.
                    stringLotteryDisplayedName = "Trinidad/Tobago Cash Pot"
                    int32LargestOf5 = 20
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.LightSteelBlue
                    text2nd.ForeColor = Color.LightSteelBlue
                    text3rd.ForeColor = Color.LightSteelBlue
                    text4th.ForeColor = Color.LightSteelBlue
                    text5th.ForeColor = Color.LightSteelBlue
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' This is the four plus one layout again. The labels read 47 four times, then 17
                ' for the bonus.
                Case int32_FL_LuckyMoney
                    ' Both int32LargestOf4 and int32LargestOf1 change here, so the 10 from Pick 4
                    ' or the 50 from Arizona no longer sits in int32LargestOf4 afterwards. The
                    ' bonus field text5th is LimeGreen, matching the title rather than the
                    ' LightGreen main fields.
                    stringLotteryDisplayedName = "Florida Lucky Money"
                    int32LargestOf4 = 47
                    int32LargestOf1 = 17
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LimeGreen
                    Call subDoFirst4Labels(int32LargestOf4.ToString)
                    Label5.Text = int32LargestOf1.ToString
                    Call subHideTop5Balls()

                ' Six fields up to 44, DeepPink under MediumBlue. int32_CT_Lotto and
                ' int32_AZ_ThePick also store 44.
                Case int32_MO_Lotto
                    stringLotteryDisplayedName = "Missouri Lotto"
                    int32LargestOf6 = 44
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.MediumBlue
                    text1st.ForeColor = Color.DeepPink
                    text2nd.ForeColor = Color.DeepPink
                    text3rd.ForeColor = Color.DeepPink
                    text4th.ForeColor = Color.DeepPink
                    text5th.ForeColor = Color.DeepPink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DeepPink
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()


                ' Six fields up to 52, Gold under Orange. int32_CMY_MegaTOTO and int32_IL_Lotto
                ' also store 52.
                Case int32_CUA_SuperLoto
                    stringLotteryDisplayedName = "Ukraine Super Loto"
                    int32LargestOf6 = 52
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Orange
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, Orange under OrangeRed, the same colours as the Taiwan 5/39
                ' case further down.
                Case int32_CTW_Lotto649
                    stringLotteryDisplayedName = "Taiwan Lottery 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Orange
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, Gold under SlateGray.
                Case int32_CZA_Lotto649
                    stringLotteryDisplayedName = "South Africa Lotto 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateGray
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, with the title and all six fields Red.
                Case int32_CGB_UKLotto
                    stringLotteryDisplayedName = "U. K. Lotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 44, Gold under Brown.
                Case int32_AZ_ThePick
                    stringLotteryDisplayedName = "Arizona The Pick"
                    int32LargestOf6 = 44
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Brown
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 25, the lowest maximum among the plain six-field cases.
                Case int32_WV_Cash25
                    ' Plum title and LightGreen fields. The 25 in the name and the stored 25 are
                    ' typed separately.
                    stringLotteryDisplayedName = "West Virginia Cash 25"
                    int32LargestOf6 = 25
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Plum
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 35, Red under Black.
                Case int32_DE_MultiWin
                    stringLotteryDisplayedName = "Delaware MULTI-WIN LOTTO"
                    int32LargestOf6 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 47, LightGreen under Coral. int32WinForLife below shares the
                ' Coral title, with SpringGreen fields and 42.
                Case int32DecadesOfDollars
                    stringLotteryDisplayedName = "AR/GA/KY/VA Decades of Dollars"
                    int32LargestOf6 = 47
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Coral
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 42. The name string contains doubled spaces, and labelTitle
                ' shows it exactly as written.
                Case int32WinForLife
                    stringLotteryDisplayedName = "GA / KY / VA  Win For Life"
                    int32LargestOf6 = 42
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Coral
                    text1st.ForeColor = Color.SpringGreen
                    text2nd.ForeColor = Color.SpringGreen
                    text3rd.ForeColor = Color.SpringGreen
                    text4th.ForeColor = Color.SpringGreen
                    text5th.ForeColor = Color.SpringGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.SpringGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, Red under Blue. New York Lotto uses the same colours with
                ' 59. Canada Quebec 49 uses the same colours and the same 49.
                Case int32_OH_ClassicLotto
                    stringLotteryDisplayedName = "Ohio Classic Lotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 39, Aquamarine under OrangeRed.
                Case int32_WI_SuperCash
                    stringLotteryDisplayedName = "Wisconsin SuperCash"
                    int32LargestOf6 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    text1st.ForeColor = Color.Aquamarine
                    text2nd.ForeColor = Color.Aquamarine
                    text3rd.ForeColor = Color.Aquamarine
                    text4th.ForeColor = Color.Aquamarine
                    text5th.ForeColor = Color.Aquamarine
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Aquamarine
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 39, Green under Black, the same maximum as Wisconsin SuperCash
                ' above.
                Case int32_WI_Megabucks
                    stringLotteryDisplayedName = "Wisconsin Megabucks"
                    int32LargestOf6 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Green
                    text2nd.ForeColor = Color.Green
                    text3rd.ForeColor = Color.Green
                    text4th.ForeColor = Color.Green
                    text5th.ForeColor = Color.Green
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Green
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, Gold under Red. Germany Super 6 and Spiel77 are separate
                ' rows that store 10.
                Case int32_CDE_Lotto649
                    stringLotteryDisplayedName = "Germany LOTTO 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, LightGreen under Green.
                Case int32_CES_Spanish649
                    stringLotteryDisplayedName = "Spanish and Daily 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()


                ' Six fields up to 59. Worked example: 59 becomes "59" for all six labels. That
                ' matches the five main labels of Powerball, which stores 59 in int32LargestOf5
                ' instead.
                Case int32_NY_Lotto
                    stringLotteryDisplayedName = "New York Lotto"
                    int32LargestOf6 = 59
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 40, LightGreen under Blue.
                Case int32_NY_SweetMillion
                    stringLotteryDisplayedName = "New York Sweet Million"
                    int32LargestOf6 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightGreen
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 52, Red under Black.
                Case int32_IL_Lotto
                    stringLotteryDisplayedName = "Illinois Lotto"
                    int32LargestOf6 = 52
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 44, with the title and the fields Red.
                Case int32_CT_Lotto
                    stringLotteryDisplayedName = "Connecticut Lotto"
                    int32LargestOf6 = 44
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, LightBlue under DodgerBlue. These are the same colours as
                ' Mass Cash, which uses five fields up to 35 and disables text6th.
                Case int32_MA_MegaBucks
                    stringLotteryDisplayedName = "Massachusetts Megabuck$"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.LightBlue
                    text2nd.ForeColor = Color.LightBlue
                    text3rd.ForeColor = Color.LightBlue
                    text4th.ForeColor = Color.LightBlue
                    text5th.ForeColor = Color.LightBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()


                ' Six fields up to 47, Gold under DodgerBlue.
                Case int32_MI_Lotto47
                    stringLotteryDisplayedName = "Michigan LOTTO47"
                    int32LargestOf6 = 47
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, Gold under HotPink.
                Case int32_PA_Match6
                    stringLotteryDisplayedName = "Pennsylvania Match 6"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.HotPink
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, Gold under DodgerBlue. This case uses the six-field layout,
                ' not the Pick 3 or Pick 4 one.
                Case int32_NJ_Pick6Lotto
                    stringLotteryDisplayedName = "New Jersey Pick 6 Lotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 45, DarkOrange under Red.
                Case int32_CCA_Lottario
                    stringLotteryDisplayedName = "Ontario Canada Lottario"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.DarkOrange
                    text2nd.ForeColor = Color.DarkOrange
                    text3rd.ForeColor = Color.DarkOrange
                    text4th.ForeColor = Color.DarkOrange
                    text5th.ForeColor = Color.DarkOrange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DarkOrange
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, DodgerBlue under Red.
                Case int32_CCA_Lotto649
                    stringLotteryDisplayedName = "Canada Lotto 649"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.DodgerBlue
                    text2nd.ForeColor = Color.DodgerBlue
                    text3rd.ForeColor = Color.DodgerBlue
                    text4th.ForeColor = Color.DodgerBlue
                    text5th.ForeColor = Color.DodgerBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DodgerBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()

                ' Six fields up to 49, Red under Blue, the same values as Ohio Classic Lotto apart
                ' from the name. Here subHide4Balls is called before subDoFirst6Labels, the
                ' reverse of every other six-field case. Merging the two cases gives the same end
                ' state only if neither sub depends on the other's work.
                Case int32_CCA_Quebec49
                    stringLotteryDisplayedName = "Canada Quebec 49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    Call subHide4Balls()
                    Call subDoFirst6Labels(int32LargestOf6.ToString)

                ' Five fields up to 40, LawnGreen under Red, the same colours as Romania 6/49.
                Case int32_CRO_Lotto540
                    stringLotteryDisplayedName = "Romania Lotto 5/40"
                    int32LargestOf5 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.LawnGreen
                    text2nd.ForeColor = Color.LawnGreen
                    text3rd.ForeColor = Color.LawnGreen
                    text4th.ForeColor = Color.LawnGreen
                    text5th.ForeColor = Color.LawnGreen
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 39, Orange under OrangeRed.
                Case int32_CTW_Lotto539
                    stringLotteryDisplayedName = "Taiwan Lottery 5/39"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 40, Gold under Red.
                Case int32_CIS_Lotto
                    stringLotteryDisplayedName = "Iceland Lotto"
                    int32LargestOf5 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Five fields up to 35, DarkSalmon under Red.
                Case int32_CLV_LatLoto
                    stringLotteryDisplayedName = "Latvia LatLoto"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.DarkSalmon
                    text2nd.ForeColor = Color.DarkSalmon
                    text3rd.ForeColor = Color.DarkSalmon
                    text4th.ForeColor = Color.DarkSalmon
                    text5th.ForeColor = Color.DarkSalmon
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()


                ' Only this case and Mass Cash set text6th.Enabled to False. Every other case that
                ' touches text6th sets it to True. The field also gets the system highlight-text
                ' colour.
                Case int32Millionaires
                    ' Five fields up to 52. KnownColor.HighlightText is a system colour, so the
                    ' disabled text6th takes whatever colour the current Windows settings give it
                    ' rather than a fixed value.
                    stringLotteryDisplayedName = "Monopoly Millionaires' Club"
                    int32LargestOf5 = 52
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = False
                    text6th.ForeColor = Color.FromKnownColor(KnownColor.HighlightText)
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()

                ' Like Monopoly Millionaires' Club, this case disables text6th explicitly before
                ' filling five labels.
                Case int32_MA_MassCash
                    ' Five fields up to 35, LightBlue under DodgerBlue. Worked example: after
                    ' Powerball enables text6th, picking this row disables it again. Picking most
                    ' other five-field rows would leave it enabled, as far as this handler goes.
                    stringLotteryDisplayedName = "Massachusetts Mass Cash"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.LightBlue
                    text2nd.ForeColor = Color.LightBlue
                    text3rd.ForeColor = Color.LightBlue
                    text4th.ForeColor = Color.LightBlue
                    text5th.ForeColor = Color.LightBlue
                    text6th.Enabled = False
                    text6th.ForeColor = Color.FromKnownColor(KnownColor.HighlightText)
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()


                ' The labels read 39 five times, then 14 for the bonus.
                Case int32_CGB_Thunderball
                    ' Five main fields up to 39 in Fuchsia, with a Red bonus field and a Red
                    ' title. Label6 gets "14".
                    stringLotteryDisplayedName = "U. K. Thunderball"
                    int32LargestOf5 = 39
                    int32LargestOf1 = 14
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Fuchsia
                    text2nd.ForeColor = Color.Fuchsia
                    text3rd.ForeColor = Color.Fuchsia
                    text4th.ForeColor = Color.Fuchsia
                    text5th.ForeColor = Color.Fuchsia
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' The labels read 47 five times, then 19 for the bonus.
                Case int32HotLotto
                    ' The main range is 47 and the bonus 19. The title and the bonus field share
                    ' OrangeRed, while the main fields are DarkOrange.
                    stringLotteryDisplayedName = "Hot Lotto"
                    int32LargestOf5 = 47
                    int32LargestOf1 = 19
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    text1st.ForeColor = Color.DarkOrange
                    text2nd.ForeColor = Color.DarkOrange
                    text3rd.ForeColor = Color.DarkOrange
                    text4th.ForeColor = Color.DarkOrange
                    text5th.ForeColor = Color.DarkOrange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.OrangeRed
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()


                ' The labels read 41 five times, then 6 for the bonus.
                Case int32MegaBucks
                    ' The main range is 41 and the bonus 6, with Orange main fields, an OrangeRed
                    ' bonus and a Blue title. int32_OR_Megabucks and int32_WI_Megabucks are
                    ' separate six-field rows that write int32LargestOf6 instead.
                    stringLotteryDisplayedName = "Megabucks"
                    int32LargestOf5 = 41
                    int32LargestOf1 = 6
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.OrangeRed
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' The labels read 75 five times, then 15 for the bonus.
                Case int32MegaMillions
                    ' The main range is 75 and the bonus 15. 75 is the largest main range among
                    ' the five plus one cases. It goes into int32LargestOf5, so picking this row
                    ' after Powerball replaces the 59 stored there.
                    stringLotteryDisplayedName = "Mega Millions"
                    int32LargestOf5 = 75
                    int32LargestOf1 = 15
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.LightBlue
                    text2nd.ForeColor = Color.LightBlue
                    text3rd.ForeColor = Color.LightBlue
                    text4th.ForeColor = Color.LightBlue
                    text5th.ForeColor = Color.LightBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DodgerBlue
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf1.ToString
                    Call subHide4Balls()

                ' Six plus one layout. The labels read 42 six times, then 6 for the bonus in
                ' Label7.
                Case int32_CCH_SwissLotto
                    ' Red main fields and a DodgerBlue bonus in text7th, under a Blue title.
                    ' int32LargestOf1 goes to Label7, not Label6, because in this layout the sixth
                    ' field belongs to the main range.
                    stringLotteryDisplayedName = "Swiss Lotto"
                    int32LargestOf6 = 42
                    int32LargestOf1 = 6
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    text7th.Enabled = True
                    text7th.ForeColor = Color.DodgerBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Label7.Text = int32LargestOf1.ToString
                    Call subHide3Balls()

                ' The labels read 33 six times, then 16 for the bonus.
                Case int32_CCN_Welfare
                    ' Six Red main fields up to 33 and a DodgerBlue bonus. The title is Red too,
                    ' so only text7th stands out.
                    stringLotteryDisplayedName = "China Welfare Lottery"
                    int32LargestOf6 = 33
                    int32LargestOf1 = 16
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    text7th.Enabled = True
                    text7th.ForeColor = Color.DodgerBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Label7.Text = int32LargestOf1.ToString
                    Call subHide3Balls()

                ' Both ranges are 90, but the seventh field is still written on its own through
                ' Label7 and coloured Gold to set it apart.
                Case int32_CIT_SuperEnalotto
                    ' DeepPink main fields under a Green title. int32LargestOf1 is set to 90 in
                    ' its own assignment, so changing the bonus range later means editing only
                    ' that line.
                    stringLotteryDisplayedName = "Italy SuperEnalotto w/ SuperStar"
                    int32LargestOf6 = 90
                    int32LargestOf1 = 90
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.DeepPink
                    text2nd.ForeColor = Color.DeepPink
                    text3rd.ForeColor = Color.DeepPink
                    text4th.ForeColor = Color.DeepPink
                    text5th.ForeColor = Color.DeepPink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DeepPink
                    text7th.Enabled = True
                    text7th.ForeColor = Color.Gold
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Label7.Text = int32LargestOf1.ToString
                    Call subHide3Balls()

                ' The labels read 37 six times, then 7 for the bonus.
                Case int32_CIL_NewLotto
                    ' Red main fields, a DodgerBlue bonus and a SlateBlue title. int32LargestOf1 =
                    ' 7 replaces whatever bonus range the previous bonus game left.
                    stringLotteryDisplayedName = "Israel New Lotto"
                    int32LargestOf6 = 37
                    int32LargestOf1 = 7
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    text7th.Enabled = True
                    text7th.ForeColor = Color.DodgerBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Label7.Text = int32LargestOf1.ToString
                    Call subHide3Balls()


                ' int32LotteryBallsToPick is set to 7, matching six main fields plus one bonus.
                ' The labels read 40 six times, then 10.
                Case int32_CNZ_Powerball
                    ' Gold main fields and a DodgerBlue bonus under DarkOrange. Of the three cases
                    ' that set int32LotteryBallsToPick, this is the only one with seven fields.
                    int32LotteryBallsToPick = 7
                    stringLotteryDisplayedName = "New Zealand Powerball"
                    int32LargestOf6 = 40
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkOrange
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    text7th.Enabled = True
                    text7th.ForeColor = Color.DodgerBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Label7.Text = int32LargestOf1.ToString
                    Call subHide3Balls()

                ' The labels read 50 six times, then 2 for the bonus.
                Case int32_CNZ_BigWednesday
                    ' Gold main fields, a DodgerBlue bonus and a Purple title. The bonus range 2
                    ' is the smallest in any bonus case, so Label7 shows "2".
                    stringLotteryDisplayedName = "New Zealand Big Wednesday"
                    int32LargestOf6 = 50
                    int32LargestOf1 = 2
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    text7th.Enabled = True
                    text7th.ForeColor = Color.DodgerBlue
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Label7.Text = int32LargestOf1.ToString
                    Call subHide3Balls()


                ' The labels read 45 six times, then 6 for the bonus.
                Case int32_CNL_Lotto
                    ' Gray main fields under a Black title. text7th is enabled, but this case
                    ' gives it no colour, so it keeps whatever ForeColor it had before.
                    stringLotteryDisplayedName = "Netherlands Lotto"
                    int32LargestOf6 = 45
                    int32LargestOf1 = 6
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Gray
                    text2nd.ForeColor = Color.Gray
                    text3rd.ForeColor = Color.Gray
                    text4th.ForeColor = Color.Gray
                    text5th.ForeColor = Color.Gray
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gray
                    text7th.Enabled = True
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Label7.Text = int32LargestOf1.ToString
                    Call subHide3Balls()

                ' Seven fields, all sharing one maximum of 49.
                Case int32_CCA_LottoMax
                    ' LightGreen fields under LimeGreen, the same colours as Florida Lotto. Worked
                    ' example: "49" goes to subDoFirst7Labels, then subHide3Balls runs.
                    stringLotteryDisplayedName = "Canada LOTTO MAX"
                    int32LargestOf7 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    text1st.ForeColor = Color.LightGreen
                    text2nd.ForeColor = Color.LightGreen
                    text3rd.ForeColor = Color.LightGreen
                    text4th.ForeColor = Color.LightGreen
                    text5th.ForeColor = Color.LightGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LightGreen
                    text7th.Enabled = True
                    text7th.ForeColor = Color.LightGreen
                    Call subDoFirst7Labels(int32LargestOf7.ToString)
                    Call subHide3Balls()

                ' Seven fields up to 39, Red under Black. Finland Lotto also stores 39 in
                ' int32LargestOf7.
                Case int32_CHR_Loto739
                    stringLotteryDisplayedName = "Croatia LOTO7-39"
                    int32LargestOf7 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Red
                    text7th.Enabled = True
                    text7th.ForeColor = Color.Red
                    Call subDoFirst7Labels(int32LargestOf7.ToString)
                    Call subHide3Balls()

                ' Seven fields up to 36, DeepPink under Red, the same colours as Denmark Wednesday
                ' Lotto.
                Case int32_CDK_SaturdayLotto
                    stringLotteryDisplayedName = "Denmark Saturday Lotto"
                    int32LargestOf7 = 36
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.DeepPink
                    text2nd.ForeColor = Color.DeepPink
                    text3rd.ForeColor = Color.DeepPink
                    text4th.ForeColor = Color.DeepPink
                    text5th.ForeColor = Color.DeepPink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DeepPink
                    text7th.Enabled = True
                    text7th.ForeColor = Color.DeepPink
                    Call subDoFirst7Labels(int32LargestOf7.ToString)
                    Call subHide3Balls()

                ' Seven fields up to 45, Gold under Green.
                Case int32_CAU_OzLotto
                    stringLotteryDisplayedName = "Australia Oz Lotto"
                    int32LargestOf7 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    text7th.Enabled = True
                    text7th.ForeColor = Color.Gold
                    Call subDoFirst7Labels(int32LargestOf7.ToString)
                    Call subHide3Balls()


                ' Seven fields up to 49, DodgerBlue under Red, the same maximum as Canada LOTTO
                ' MAX.
                Case int32_CRU_Gosloto749
                    stringLotteryDisplayedName = "Russia Gosloto 7/49"
                    int32LargestOf7 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.DodgerBlue
                    text2nd.ForeColor = Color.DodgerBlue
                    text3rd.ForeColor = Color.DodgerBlue
                    text4th.ForeColor = Color.DodgerBlue
                    text5th.ForeColor = Color.DodgerBlue
                    text6th.Enabled = True
                    text6th.ForeColor = Color.DodgerBlue
                    text7th.Enabled = True
                    text7th.ForeColor = Color.DodgerBlue
                    Call subDoFirst7Labels(int32LargestOf7.ToString)
                    Call subHide3Balls()

                ' Second of Luck assigns no int32LargestOf variable and calls no
                ' subDoFirstNLabels. Only labels 2, 4 and 6 get text, so labels 1, 3 and 5 stay
                ' blank from the clearing at the top. The six coloured fields pair with
                ' subHide4Balls, 6 + 4 = 10. The colours run in pairs: fields 1 and 2 LimeGreen, 3
                ' and 4 OrangeRed, 5 and 6 Gold.
                Case int32_CUA_SecondOfLuck     ' For 60 second and maybe extended to 24 second
                    ' No int32LargestOf variable is written, so each keeps the value of the last
                    ' game that set it. Code that reads int32LargestOf6 after this pick sees that
                    ' earlier value, not the 60 shown in the labels.
                    stringLotteryDisplayedName = "Ukraine Second of Luck"
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    text1st.ForeColor = Color.LimeGreen
                    text2nd.ForeColor = Color.LimeGreen
                    text3rd.ForeColor = Color.OrangeRed
                    text4th.ForeColor = Color.OrangeRed
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    ' Label2, Label4 and Label6 each close one colour pair, so the maxima read
                    ' blank, 24, blank, 60, blank, 60 across the six fields.
                    Label2.Text = "24"
                    Label4.Text = "60"
                    Label6.Text = "60"
                    Call subHide4Balls()

                ' Five plus two layout. subDoFirst7Labels is handed the main maximum for all seven
                ' labels. Then Label6 and Label7 are written with the star maximum. Worked
                ' example: the labels read 50, 50, 50, 50, 50, 11, 11.
                Case int32_EU_Euromillions
                    ' int32LargestOf2 is written only by the three five plus two cases, so it
                    ' holds 11, 8 or 4 depending on which of them ran last.
                    stringLotteryDisplayedName = "Europe Euromillions"
                    int32LargestOf5 = 50
                    int32LargestOf2 = 11
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Brown
                    text1st.ForeColor = Color.Goldenrod
                    text2nd.ForeColor = Color.Goldenrod
                    text3rd.ForeColor = Color.Goldenrod
                    text4th.ForeColor = Color.Goldenrod
                    text5th.ForeColor = Color.Goldenrod
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Brown
                    text7th.Enabled = True
                    text7th.ForeColor = Color.Brown
                    Call subDoFirst7Labels(int32LargestOf5.ToString)
                    ' These two writes come after the sub call so they replace whatever it left in
                    ' Label6 and Label7. Moving them above the call would give up that guarantee.
                    Label6.Text = int32LargestOf2.ToString
                    Label7.Text = int32LargestOf2.ToString
                    Call subHide3Balls()

                ' This is the same five plus two layout as Euromillions. The labels read 50 five
                ' times, then 8 and 8.
                Case int32_EU_EuroJackpot
                    ' Peru main fields and Goldenrod stars under SaddleBrown. The star range 8
                    ' replaces the 11 that Euromillions stores in int32LargestOf2.
                    stringLotteryDisplayedName = "Europe Euro Jackpot"
                    int32LargestOf5 = 50
                    int32LargestOf2 = 8
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SaddleBrown
                    text1st.ForeColor = Color.Peru
                    text2nd.ForeColor = Color.Peru
                    text3rd.ForeColor = Color.Peru
                    text4th.ForeColor = Color.Peru
                    text5th.ForeColor = Color.Peru
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Goldenrod
                    text7th.Enabled = True
                    text7th.ForeColor = Color.Goldenrod
                    Call subDoFirst7Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf2.ToString
                    Label7.Text = int32LargestOf2.ToString
                    Call subHide3Balls()


                ' Seven fields up to 34, Red under Blue. Unlike most seven-field cases, this one
                ' colours text6th and text7th without setting Enabled, so those two fields keep
                ' the Enabled state left by earlier code.
                Case int32_CNO_Lotto
                    stringLotteryDisplayedName = "Norway Lotto"
                    int32LargestOf7 = 34
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    text1st.ForeColor = Color.Red
                    text2nd.ForeColor = Color.Red
                    text3rd.ForeColor = Color.Red
                    text4th.ForeColor = Color.Red
                    text5th.ForeColor = Color.Red
                    text6th.ForeColor = Color.Red
                    text7th.ForeColor = Color.Red
                    Call subDoFirst7Labels(int32LargestOf7.ToString)
                    Call subHide3Balls()


                ' Seven fields up to 35, Gold under DodgerBlue. As in Norway Lotto, text6th and
                ' text7th get a colour but no Enabled assignment.
                Case int32_CSE_Lotto
                    stringLotteryDisplayedName = "Sweden Lotto"
                    int32LargestOf7 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.ForeColor = Color.Gold
                    text7th.ForeColor = Color.Gold
                    Call subDoFirst7Labels(int32LargestOf7.ToString)
                    Call subHide3Balls()


                ' Seven fields up to 39, OrangeRed under Black. The Enabled state of text6th and
                ' text7th is left as it was.
                Case int32_CFI_Lotto
                    stringLotteryDisplayedName = "Finland Lotto"
                    int32LargestOf7 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    text1st.ForeColor = Color.OrangeRed
                    text2nd.ForeColor = Color.OrangeRed
                    text3rd.ForeColor = Color.OrangeRed
                    text4th.ForeColor = Color.OrangeRed
                    text5th.ForeColor = Color.OrangeRed
                    text6th.ForeColor = Color.OrangeRed
                    text7th.ForeColor = Color.OrangeRed
                    Call subDoFirst7Labels(int32LargestOf7.ToString)
                    Call subHide3Balls()

                ' This uses the same five plus two label writes as Euromillions, reading 33 five
                ' times, then 4 and 4. Here they are paired with subHide1Ball.
                Case int32WildCard2
                    ' Peru main fields and White stars under a Red title. Every other seven-field
                    ' case calls subHide3Balls, so this case shows a different number of balls
                    ' even though the same seven labels are written.
                    stringLotteryDisplayedName = "Wild Card 2"
                    int32LargestOf5 = 33
                    int32LargestOf2 = 4
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Peru
                    text2nd.ForeColor = Color.Peru
                    text3rd.ForeColor = Color.Peru
                    text4th.ForeColor = Color.Peru
                    text5th.ForeColor = Color.Peru
                    text6th.Enabled = True
                    text6th.ForeColor = Color.White
                    text7th.Enabled = True
                    text7th.ForeColor = Color.White
                    Call subDoFirst7Labels(int32LargestOf5.ToString)
                    Label6.Text = int32LargestOf2.ToString
                    Label7.Text = int32LargestOf2.ToString
                    Call subHide1Ball()

                ' Six fields up to 45, Pink under HotPink. Germany Super 6 uses the same Pink
                ' fields under a DeepPink title.
                Case int32_CSG_TOTO645
                    stringLotteryDisplayedName = "Singapore TOTO 6/45"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.HotPink
                    text1st.ForeColor = Color.Pink
                    text2nd.ForeColor = Color.Pink
                    text3rd.ForeColor = Color.Pink
                    text4th.ForeColor = Color.Pink
                    text5th.ForeColor = Color.Pink
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Pink
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()


                ' Six fields up to 45, Orange under Purple.
                Case int32_CAU_Lotto645
                    stringLotteryDisplayedName = "Australia 6/45"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Orange
                    Call subDoFirst6Labels(int32LargestOf6.ToString)
                    Call subHide4Balls()


                ' Five fields up to 90, laid out like Hungary Lotto 5/90.
                Case int32_CGH_GhanaNatLottery
                    ' HotPink fields under a Red title. text6th is left untouched, as in most
                    ' five-field cases.
                    stringLotteryDisplayedName = "Ghana National Lottery 5/90"
                    int32LargestOf5 = 90
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.HotPink
                    text2nd.ForeColor = Color.HotPink
                    text3rd.ForeColor = Color.HotPink
                    text4th.ForeColor = Color.HotPink
                    text5th.ForeColor = Color.HotPink
                    Call subDoFirst5Labels(int32LargestOf5.ToString)
                    Call subHideTop5Balls()


                ' Ten-field layout. text6th to text10th are all enabled, subDoFirst10Labels gets
                ' the maximum and subHideNoBalls pairs with all ten fields, 10 + 0 = 10. Every
                ' field shows 70.
                Case int32_CCA_Banco
                    ' Orange fields under a Red title. int32LargestOf10 is written only by the
                    ' four ten-field cases.
                    stringLotteryDisplayedName = "Canada Quebec Banco"
                    int32LargestOf10 = 70
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    text1st.ForeColor = Color.Orange
                    text2nd.ForeColor = Color.Orange
                    text3rd.ForeColor = Color.Orange
                    text4th.ForeColor = Color.Orange
                    text5th.ForeColor = Color.Orange
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Orange
                    text7th.Enabled = True
                    text7th.ForeColor = Color.Orange
                    text8th.Enabled = True
                    text8th.ForeColor = Color.Orange
                    text9th.Enabled = True
                    text9th.ForeColor = Color.Orange
                    text10th.Enabled = True
                    text10th.ForeColor = Color.Orange
                    Call subDoFirst10Labels(int32LargestOf10.ToString)
                    ' The ten-field cases are the only callers of subHideNoBalls.
                    Call subHideNoBalls()

                ' This is the ten-field layout with 80 on every field. Montana 10 SPOT and
                ' Washington Daily Keno below use the same values.
                Case int32_IN_QuickDraw
                    ' LimeGreen fields under a SlateBlue title. No other layout disables text8th
                    ' to text10th, so they stay enabled after a ten-field game, as far as this
                    ' handler goes.
                    stringLotteryDisplayedName = "Indiana Quick Draw"
                    int32LargestOf10 = 80
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    text1st.ForeColor = Color.LimeGreen
                    text2nd.ForeColor = Color.LimeGreen
                    text3rd.ForeColor = Color.LimeGreen
                    text4th.ForeColor = Color.LimeGreen
                    text5th.ForeColor = Color.LimeGreen
                    text6th.Enabled = True
                    text6th.ForeColor = Color.LimeGreen
                    text7th.Enabled = True
                    text7th.ForeColor = Color.LimeGreen
                    text8th.Enabled = True
                    text8th.ForeColor = Color.LimeGreen
                    text9th.Enabled = True
                    text9th.ForeColor = Color.LimeGreen
                    text10th.Enabled = True
                    text10th.ForeColor = Color.LimeGreen
                    Call subDoFirst10Labels(int32LargestOf10.ToString)
                    Call subHideNoBalls()


                ' Ten fields up to 80, Gold under OrangeRed.
                Case int32_MT_10Spot
                    stringLotteryDisplayedName = "Montana 10 SPOT"
                    int32LargestOf10 = 80
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    text1st.ForeColor = Color.Gold
                    text2nd.ForeColor = Color.Gold
                    text3rd.ForeColor = Color.Gold
                    text4th.ForeColor = Color.Gold
                    text5th.ForeColor = Color.Gold
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Gold
                    text7th.Enabled = True
                    text7th.ForeColor = Color.Gold
                    text8th.Enabled = True
                    text8th.ForeColor = Color.Gold
                    text9th.Enabled = True
                    text9th.ForeColor = Color.Gold
                    text10th.Enabled = True
                    text10th.ForeColor = Color.Gold
                    Call subDoFirst10Labels(int32LargestOf10.ToString)
                    Call subHideNoBalls()

                ' Ten fields up to 80, Moccasin under Brown.
                Case int32_WA_DailyKeno
                    stringLotteryDisplayedName = "Washington Daily Keno"
                    int32LargestOf10 = 80
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Brown
                    text1st.ForeColor = Color.Moccasin
                    text2nd.ForeColor = Color.Moccasin
                    text3rd.ForeColor = Color.Moccasin
                    text4th.ForeColor = Color.Moccasin
                    text5th.ForeColor = Color.Moccasin
                    text6th.Enabled = True
                    text6th.ForeColor = Color.Moccasin
                    text7th.Enabled = True
                    text7th.ForeColor = Color.Moccasin
                    text8th.Enabled = True
                    text8th.ForeColor = Color.Moccasin
                    text9th.Enabled = True
                    text9th.ForeColor = Color.Moccasin
                    text10th.Enabled = True
                    text10th.ForeColor = Color.Moccasin
                    Call subDoFirst10Labels(int32LargestOf10.ToString)
                    Call subHideNoBalls()

                ' Header rows such as this one and the three below only set the title and call
                ' subInitBalls. They assign no maximum and do not set stringLotteryDisplayedName,
                ' which keeps the value from the last game picked.
                Case int32_XX_Pick_3_4
                    ' subInitBalls is called here in place of the hide call a game case makes. The
                    ' ball layout for a header row therefore comes from the show call above plus
                    ' this sub. No text field colour is set, so the fields keep the last game's
                    ' colours.
                    labelTitle.ForeColor = Color.LimeGreen
                    labelTitle.Text = "Lottra Pick 3 and Pick 4"
                    Call subInitBalls()

                ' This header row writes only the title and its colour. It sets no maximum and no
                ' field colour.
                Case int32_US_StateLotteries         ' "US State Lotteries"
                    labelTitle.ForeColor = Color.LimeGreen
                    labelTitle.Text = "Lottra U.S. State Lotteries"
                    Call subInitBalls()

                ' This row follows the same pattern as the one above, with a different title.
                Case int32_US_MultiStateLotteries     '"US Multi-State Lotteries"
                    labelTitle.ForeColor = Color.LimeGreen
                    labelTitle.Text = "Lottra Multi-State Lotteries"
                    Call subInitBalls()

                ' All four header cases share LimeGreen and subInitBalls, so a change to header
                ' styling has to be made in each of them.
                Case int32_World_Lotteries
                    labelTitle.ForeColor = Color.LimeGreen
                    labelTitle.Text = "Lottra World Lotteries"
                    Call subInitBalls()


            End Select

        End If

        ' Generation is turned off only for the three region header rows. The Pick 3 and Pick 4
        ' header row is not in this test, so the button is enabled for it just as for every game.
        ' This test sits outside the selection check above, so it runs on every click.
        If int32LottoType = int32_US_StateLotteries Or int32LottoType = int32_US_MultiStateLotteries Or int32LottoType = int32_World_Lotteries Then
            ' Disabling this button is the only step this handler takes for header rows beyond
            ' setting the title. stringLotteryDisplayedName and the int32LargestOf variables still
            ' hold the last game's values.
            buttonGenNums.Enabled = False
        Else
            ' Every other int32LottoType value enables the button, including one that matched no
            ' case in the Select above.
            buttonGenNums.Enabled = True
        End If

        ' The instructions label is hidden after any click on the list, including clicks on header
        ' rows.
        labelSimpleInstructions.Visible = False

    End Sub

End Class
End Namespace
