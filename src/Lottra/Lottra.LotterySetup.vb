Namespace Lottra
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form

#Region " Form Events "

#Region " Menu Stuff "

    ''' <summary>
    ''' Click handler for listviewLotteryType, and the only place in this file where a game is set
    ''' up. It stores the clicked row in int32LottoType and clears the numbers and range labels. One
    ''' Case then writes the display name and a range field, colours the title and the boxes it
    ''' uses, and calls a subShowNBalls routine with the range as text. Some cases then overwrite
    ''' one or two range labels. Last, buttonGenNums.Enabled is set from int32LottoType and
    ''' labelSimpleInstructions is hidden.
    ''' </summary>
    Private Sub listviewLotteryType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listviewLotteryType.Click

        ' The clicked item's position in the list is what every Case below is compared against.
        ' Each int32_ constant must therefore equal the position of its game in
        ' listviewLotteryType. Inserting, removing or reordering list items moves every later game
        ' onto another game's settings. A click that leaves no item selected keeps the last game.
        If listviewLotteryType.SelectedIndices.Count > 0 Then int32LottoType = listviewLotteryType.SelectedItems(0).Index
        ' Both clears run before the Select. Any range text a case writes below, such as "SUM" on
        ' labelRange7, is therefore written after the clear and is what stays on screen.
        subClearAllLotteryNumbers()
        ' Both clears sit outside the selection test on the next line, so even a click that
        ' selects nothing blanks the numbers and the range labels. On that path labelTitle, the
        ' box colours and int32LottoType stay as the previous selection left them.
        subClearAllRangeLabels()
        ' The selection is tested a second time instead of wrapping everything in the first If,
        ' because the two clears must run between reading the index and setting up the game. With
        ' no selection the whole Select is skipped, and the button logic below works on the
        ' int32LottoType kept from the earlier click.
        If listviewLotteryType.SelectedIndices.Count > 0 Then
            ' "Case Is = X" is a plain equality test, so only the first Case whose constant equals
            ' the index runs. Two constants with the same value would make the later game
            ' unreachable. An index that matches no Case changes no game settings but still
            ' reaches the button logic after End Select. The int32LargestOfN fields,
            ' stringLotteryDisplayedName and int32LotteryBallsToPick are assigned only by the
            ' cases that use them. Any field a case does not assign keeps the value left by the
            ' previous selection.
            Select Case int32LottoType
                'setup lottery numbers/balls to right
                Case Is = int32_XX_Pick2
                    ' Two digit boxes, 5 and 6, each with largest 10. The range reaches
                    ' subShow2Balls as the string "10".
                    stringLotteryDisplayedName = "Pick 2"
                    ' The value goes into the field first and is turned into text only on the show
                    ' line. subShow2Balls therefore sees just the string "10", and the range it
                    ' gets follows this assignment and nothing else in the case.
                    int32LargestOf2 = 10
                    ' labelTitle reads the name assigned just above, so the name must be set
                    ' before this line in every case.
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    ' This case sets ForeColor only on boxes 5 and 6. Nothing on this path gives
                    ' any other box a new colour, so their colours stay as an earlier selection
                    ' set them.
                    subShow2Balls(int32LargestOf2.ToString)

                ' Pick 3 calls subShow4Balls, the same call Pick 4 uses, and colours boxes 4 to 7.
                ' The red box 7 and the SUM label written after the call are what set it apart
                ' from Pick 4.
                Case Is = int32_XX_Pick3
                    stringLotteryDisplayedName = " Pick 3 (with SUM)"
                    ' int32LargestOf3 is written only in this case, so no other selection can
                    ' change the value this case passes. The value 10 reaches subShow4Balls as
                    ' "10".
                    int32LargestOf3 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.Red
                    ' Pick 3 shows four boxes: three digits in boxes 4–6 and a red fourth box in 7
                    ' for the sum. subShow4Balls receives the digit range "10".
                    subShow4Balls(int32LargestOf3.ToString)
                    ' Written after subShow4Balls, so box 7's label reads SUM instead of the digit
                    ' range passed to the call.
                    labelRange7.Text = "SUM"

                Case Is = int32_XX_Pick4
                    stringLotteryDisplayedName = "Pick 4"
                    ' int32LargestOf4 is shared with int32_AZ_WeeklyWinnings (50) and the
                    ' four-plus-one cases (35, 35, 33, 47, 28). Pick 4 writes 10 back on every
                    ' selection, so a value left by one of those games never reaches this show
                    ' call.
                    int32LargestOf4 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    ' Four digit boxes, 4 to 7, each with largest 10.
                    subShow4Balls(int32LargestOf4.ToString)
                Case Is = int32_XX_Pick5
                    stringLotteryDisplayedName = "Pick 5"
                    ' int32LargestOf5 is written by most five-number and five-plus-one cases, with
                    ' values from 10 up to 90. Pick 5 resets it to 10 each time, so "10" is what
                    ' subShow5Balls receives however wide the previous game was.
                    int32LargestOf5 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    ' Five digit boxes, 3 to 7, each with largest 10.
                    subShow5Balls(int32LargestOf5.ToString)

                ' Same four boxes and the same subShow4Balls call as Pick 4. The two differ only
                ' in range (50 against 10), the DarkBlue title and the Red boxes. Neither case
                ' writes a range label after its call.
                Case Is = int32_AZ_WeeklyWinnings
                    ''Arizona Cash games with 4 numbers drawn
                    stringLotteryDisplayedName = "Arizona Weekly Winnings"
                    ' Four numbers with largest 50, all drawn from one range, so the four boxes
                    ' 4–7 share one colour and one maximum.
                    int32LargestOf4 = 50
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkBlue
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    ' The value 50 reaches subShow4Balls as "50". Boxes 2, 3 and 8 get no colour
                    ' in this case and keep whatever an earlier game gave them.
                    subShow4Balls(int32LargestOf4.ToString)

                ' Six-number games colour boxes 3 to 8 alike and pass their single maximum to
                ' subShow6Balls as text. Here 53 becomes "53".
                Case Is = int32_FL_FloridaLotto
                    ' First of the plain six-number cases: name, int32LargestOf6, title colours,
                    ' six box colours from 3 to 8, one subShow6Balls call, and no label written
                    ' afterwards. The later cases of this shape differ only in those values.
                    stringLotteryDisplayedName = "Florida Lotto"
                    int32LargestOf6 = 53
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    textboxBall8.ForeColor = Color.LightGreen
                    ' Boxes 1, 2, 9 and 10 get no ForeColor here, so after a seven-box or ten-box
                    ' game they keep that game's colour.
                    subShow6Balls(int32LargestOf6.ToString)
                ' 40 here. int32_CMU_Loto640 further down writes the same 40 but with a
                ' DarkSlateBlue title and Red boxes. Each case writes its own literal, so changing
                ' one leaves the other alone.
                Case Is = int32_LA_Lotto
                    stringLotteryDisplayedName = "Louisiana Lotto"
                    int32LargestOf6 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    textboxBall3.ForeColor = Color.DeepPink
                    textboxBall4.ForeColor = Color.DeepPink
                    textboxBall5.ForeColor = Color.DeepPink
                    textboxBall6.ForeColor = Color.DeepPink
                    textboxBall7.ForeColor = Color.DeepPink
                    textboxBall8.ForeColor = Color.DeepPink
                    subShow6Balls(int32LargestOf6.ToString)
                ' 49 is a range that many six-number cases share. They differ only in name and
                ' colours, and here the pair is a Teal title with LightGreen boxes.
                Case Is = int32_WA_Lotto
                    stringLotteryDisplayedName = "Washington Lotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Teal
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    textboxBall8.ForeColor = Color.LightGreen
                    subShow6Balls(int32LargestOf6.ToString)
                ' 43, the same value int32_CJP_Loto6 writes. Here the title is DeepPink and the
                ' boxes Gold, where that case uses DarkBlue and DarkOrange.
                Case Is = int32_MD_MultiMatch
                    stringLotteryDisplayedName = "Maryland Multi-Match"
                    int32LargestOf6 = 43
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DeepPink
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 48, shared with int32_EU_VikingLotto and int32_CDK_WednesdayLotto. This case
                ' pairs a Red title with LightBlue boxes.
                Case Is = int32_OR_Megabucks
                    stringLotteryDisplayedName = "Oregon Megabucks"
                    int32LargestOf6 = 48
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.LightBlue
                    textboxBall4.ForeColor = Color.LightBlue
                    textboxBall5.ForeColor = Color.LightBlue
                    textboxBall6.ForeColor = Color.LightBlue
                    textboxBall7.ForeColor = Color.LightBlue
                    textboxBall8.ForeColor = Color.LightBlue
                    subShow6Balls(int32LargestOf6.ToString)

                ' 46 reaches subShow6Balls as "46". The Red title with Orange boxes is the same
                ' pair int32_TX_LottoTexas uses with 54.
                Case Is = int32_IN_HoosierLotto
                    stringLotteryDisplayedName = "Indiana Hoosier Lotto"
                    int32LargestOf6 = 46
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    textboxBall8.ForeColor = Color.Orange
                    subShow6Balls(int32LargestOf6.ToString)

                ' 42, also written by int32_CPH_Lotto642 and int32WinForLife. Colours here are an
                ' Olive title with SlateBlue boxes.
                Case Is = int32_CO_Lotto
                    stringLotteryDisplayedName = "Colorado Lotto"
                    int32LargestOf6 = 42
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Olive
                    textboxBall3.ForeColor = Color.SlateBlue
                    textboxBall4.ForeColor = Color.SlateBlue
                    textboxBall5.ForeColor = Color.SlateBlue
                    textboxBall6.ForeColor = Color.SlateBlue
                    textboxBall7.ForeColor = Color.SlateBlue
                    textboxBall8.ForeColor = Color.SlateBlue
                    subShow6Balls(int32LargestOf6.ToString)

                ' 54, the same value int32_CTR_SuperLoto writes. Colours match the Hoosier case: a
                ' Red title with Orange boxes.
                Case Is = int32_TX_LottoTexas
                    stringLotteryDisplayedName = "Lotto Texas"
                    int32LargestOf6 = 54
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    textboxBall8.ForeColor = Color.Orange
                    subShow6Balls(int32LargestOf6.ToString)

                ' 48 again, with a DarkRed title and IndianRed boxes. Like the other plain
                ' six-number cases, it leaves int32LargestOf5 and int32LargestOf1 untouched.
                Case Is = int32_EU_VikingLotto
                    stringLotteryDisplayedName = "Scandinavia Viking Lotto"
                    int32LargestOf6 = 48
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkRed
                    textboxBall3.ForeColor = Color.IndianRed
                    textboxBall4.ForeColor = Color.IndianRed
                    textboxBall5.ForeColor = Color.IndianRed
                    textboxBall6.ForeColor = Color.IndianRed
                    textboxBall7.ForeColor = Color.IndianRed
                    textboxBall8.ForeColor = Color.IndianRed
                    subShow6Balls(int32LargestOf6.ToString)

                ' 60 reaches subShow6Balls as "60". The title is Green and boxes 3 to 8 are
                ' GreenYellow.
                Case Is = int32_CBR_MegaSena
                    stringLotteryDisplayedName = "Brazil Mega Sena"
                    int32LargestOf6 = 60
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.GreenYellow
                    textboxBall4.ForeColor = Color.GreenYellow
                    textboxBall5.ForeColor = Color.GreenYellow
                    textboxBall6.ForeColor = Color.GreenYellow
                    textboxBall7.ForeColor = Color.GreenYellow
                    textboxBall8.ForeColor = Color.GreenYellow
                    subShow6Balls(int32LargestOf6.ToString)

                ' A five-number case placed among the six-number ones. It writes int32LargestOf5
                ' and calls subShow5Balls, and it colours boxes 3 to 7 only. Box 8 therefore keeps
                ' the colour set by the game before.
                Case Is = int32_CBR_Quina
                    stringLotteryDisplayedName = "Brazil Quina"
                    ' Five numbers on boxes 3–7 with largest 80, passed as "80".
                    int32LargestOf5 = 80
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.BlueViolet
                    textboxBall3.ForeColor = Color.Violet
                    textboxBall4.ForeColor = Color.Violet
                    textboxBall5.ForeColor = Color.Violet
                    textboxBall6.ForeColor = Color.Violet
                    textboxBall7.ForeColor = Color.Violet
                    subShow5Balls(int32LargestOf5.ToString)

                ' 45, one of several six-number cases with that range. Colours are a Black title
                ' with Gold boxes.
                Case Is = int32_CHR_Loto645
                    stringLotteryDisplayedName = "Croatia Loto 6/45"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a Green title and Gold boxes. The value turns into the text "49" at the
                ' show call.
                Case Is = int32_CIN_SuperLotto
                    stringLotteryDisplayedName = "India SuperLotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 43, as in int32_MD_MultiMatch, with a DarkBlue title and DarkOrange boxes.
                Case Is = int32_CJP_Loto6
                    stringLotteryDisplayedName = "Japan Loto 6"
                    int32LargestOf6 = 43
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkBlue
                    textboxBall3.ForeColor = Color.DarkOrange
                    textboxBall4.ForeColor = Color.DarkOrange
                    textboxBall5.ForeColor = Color.DarkOrange
                    textboxBall6.ForeColor = Color.DarkOrange
                    textboxBall7.ForeColor = Color.DarkOrange
                    textboxBall8.ForeColor = Color.DarkOrange
                    subShow6Balls(int32LargestOf6.ToString)

                ' 47, also written by int32_GA_JumboBucks, int32DecadesOfDollars and
                ' int32_MI_Lotto47. Colours are ForestGreen for the title and LawnGreen for the
                ' boxes.
                Case Is = int32_CIE_IrishLotto
                    stringLotteryDisplayedName = "Ireland Irish Lotto"
                    int32LargestOf6 = 47
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.ForestGreen
                    textboxBall3.ForeColor = Color.LawnGreen
                    textboxBall4.ForeColor = Color.LawnGreen
                    textboxBall5.ForeColor = Color.LawnGreen
                    textboxBall6.ForeColor = Color.LawnGreen
                    textboxBall7.ForeColor = Color.LawnGreen
                    textboxBall8.ForeColor = Color.LawnGreen
                    subShow6Balls(int32LargestOf6.ToString)

                ' 39 reaches subShow6Balls as "39". int32_WI_SuperCash writes the same 39 with
                ' other colours.
                Case Is = int32_CIE_DailyMillion
                    stringLotteryDisplayedName = "Ireland Daily Million"
                    int32LargestOf6 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkTurquoise
                    textboxBall3.ForeColor = Color.YellowGreen
                    textboxBall4.ForeColor = Color.YellowGreen
                    textboxBall5.ForeColor = Color.YellowGreen
                    textboxBall6.ForeColor = Color.YellowGreen
                    textboxBall7.ForeColor = Color.YellowGreen
                    textboxBall8.ForeColor = Color.YellowGreen
                    subShow6Balls(int32LargestOf6.ToString)

                ' 55, also written by int32_CMY_PowerTOTO. The title is Red and the boxes Gold.
                Case Is = int32_CPH_GrandLotto
                    stringLotteryDisplayedName = "Philippines GrandLotto 6/55"
                    int32LargestOf6 = 55
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 40, the same as int32_LA_Lotto. Colours are a DarkSlateBlue title with Red
                ' boxes.
                Case Is = int32_CMU_Loto640
                    stringLotteryDisplayedName = "Mauritius Loto 6/40"
                    int32LargestOf6 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkSlateBlue
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    subShow6Balls(int32LargestOf6.ToString)

                ' 42 with a Black title and Red boxes. int32_CO_Lotto and int32WinForLife write
                ' the same 42.
                Case Is = int32_CPH_Lotto642
                    stringLotteryDisplayedName = "Philippines Lotto 6/42"
                    int32LargestOf6 = 42
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    subShow6Balls(int32LargestOf6.ToString)

                ' 45 with a DarkOrange title and Gold boxes.
                Case Is = int32_CPH_MegaLotto
                    stringLotteryDisplayedName = "Philippines MegaLotto 6/45"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkOrange
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a DarkSlateBlue title and DeepPink boxes.
                Case Is = int32_CPH_SuperLotto
                    stringLotteryDisplayedName = "Philippines SuperLotto 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkSlateBlue
                    textboxBall3.ForeColor = Color.DeepPink
                    textboxBall4.ForeColor = Color.DeepPink
                    textboxBall5.ForeColor = Color.DeepPink
                    textboxBall6.ForeColor = Color.DeepPink
                    textboxBall7.ForeColor = Color.DeepPink
                    textboxBall8.ForeColor = Color.DeepPink
                    subShow6Balls(int32LargestOf6.ToString)

                ' 48, shared with int32_OR_Megabucks and int32_EU_VikingLotto. The Red title with
                ' DeepPink boxes is the same pair int32_CZM_Lotto uses with 36.
                Case Is = int32_CDK_WednesdayLotto
                    stringLotteryDisplayedName = "Denmark Wednesday Lotto"
                    int32LargestOf6 = 48
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.DeepPink
                    textboxBall4.ForeColor = Color.DeepPink
                    textboxBall5.ForeColor = Color.DeepPink
                    textboxBall6.ForeColor = Color.DeepPink
                    textboxBall7.ForeColor = Color.DeepPink
                    textboxBall8.ForeColor = Color.DeepPink
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a Red title and LawnGreen boxes, the same colours as int32_CRO_Lotto540,
                ' which is a five-number case with 40.
                Case Is = int32_CRO_Lotto649
                    stringLotteryDisplayedName = "Romania Lotto 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.LawnGreen
                    textboxBall4.ForeColor = Color.LawnGreen
                    textboxBall5.ForeColor = Color.LawnGreen
                    textboxBall6.ForeColor = Color.LawnGreen
                    textboxBall7.ForeColor = Color.LawnGreen
                    textboxBall8.ForeColor = Color.LawnGreen
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a Blue title and Gold boxes.
                Case Is = int32_CGR_GreekLotto
                    stringLotteryDisplayedName = "Greece Lotto 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 45 with a DeepPink title and Gold boxes, the same colours as
                ' int32_MD_MultiMatch.
                Case Is = int32_CHU_HatosLotto
                    stringLotteryDisplayedName = "Hungary HatosLotto"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DeepPink
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a Red title and OrangeRed boxes.
                Case Is = int32_CCN_MarkSix
                    stringLotteryDisplayedName = "China Mark Six"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.OrangeRed
                    textboxBall4.ForeColor = Color.OrangeRed
                    textboxBall5.ForeColor = Color.OrangeRed
                    textboxBall6.ForeColor = Color.OrangeRed
                    textboxBall7.ForeColor = Color.OrangeRed
                    textboxBall8.ForeColor = Color.OrangeRed
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a DeepSkyBlue title and Gold boxes. int32_CPL_MiniLotto uses the same
                ' pair for its five numbers with 42.
                Case Is = int32_CPL_Lotto
                    stringLotteryDisplayedName = "Poland Lotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DeepSkyBlue
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 45 with a Red title and Gold boxes.
                Case Is = int32_CRU_Gosloto645
                    stringLotteryDisplayedName = "Russia Gosloto 6/45"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)


                ' 49 with a Red title and LightBlue boxes.
                Case Is = int32_CTR_SayisalLoto
                    stringLotteryDisplayedName = "Turkey Sayisal Loto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.LightBlue
                    textboxBall4.ForeColor = Color.LightBlue
                    textboxBall5.ForeColor = Color.LightBlue
                    textboxBall6.ForeColor = Color.LightBlue
                    textboxBall7.ForeColor = Color.LightBlue
                    textboxBall8.ForeColor = Color.LightBlue
                    subShow6Balls(int32LargestOf6.ToString)

                ' 54, as in int32_TX_LottoTexas, here with a Red title and DodgerBlue boxes.
                Case Is = int32_CTR_SuperLoto
                    stringLotteryDisplayedName = "Turkey Super Loto"
                    int32LargestOf6 = 54
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.DodgerBlue
                    textboxBall4.ForeColor = Color.DodgerBlue
                    textboxBall5.ForeColor = Color.DodgerBlue
                    textboxBall6.ForeColor = Color.DodgerBlue
                    textboxBall7.ForeColor = Color.DodgerBlue
                    textboxBall8.ForeColor = Color.DodgerBlue
                    subShow6Balls(int32LargestOf6.ToString)

                ' 36 reaches subShow6Balls as "36". Among the cases that pass int32LargestOf6 to
                ' subShow6Balls, only int32_WV_Cash25 (25) and int32_CDE_Super6 (10) pass a
                ' smaller value.
                Case Is = int32_CZM_Lotto
                    stringLotteryDisplayedName = "Zambia Lotto"
                    int32LargestOf6 = 36
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.DeepPink
                    textboxBall4.ForeColor = Color.DeepPink
                    textboxBall5.ForeColor = Color.DeepPink
                    textboxBall6.ForeColor = Color.DeepPink
                    textboxBall7.ForeColor = Color.DeepPink
                    textboxBall8.ForeColor = Color.DeepPink
                    subShow6Balls(int32LargestOf6.ToString)

                ' 63 is the largest int32LargestOf6 among the cases that pass that field to
                ' subShow6Balls. Colours are a SaddleBrown title with Brown boxes.
                Case Is = int32_CMY_GrandTOTO
                    stringLotteryDisplayedName = "Malaysia Grand TOTO"
                    int32LargestOf6 = 63
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SaddleBrown
                    textboxBall3.ForeColor = Color.Brown
                    textboxBall4.ForeColor = Color.Brown
                    textboxBall5.ForeColor = Color.Brown
                    textboxBall6.ForeColor = Color.Brown
                    textboxBall7.ForeColor = Color.Brown
                    textboxBall8.ForeColor = Color.Brown
                    subShow6Balls(int32LargestOf6.ToString)

                ' 55, the same as int32_CPH_GrandLotto. Colours are a Green title with LawnGreen
                ' boxes.
                Case Is = int32_CMY_PowerTOTO
                    stringLotteryDisplayedName = "Malaysia Power TOTO"
                    int32LargestOf6 = 55
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.LawnGreen
                    textboxBall4.ForeColor = Color.LawnGreen
                    textboxBall5.ForeColor = Color.LawnGreen
                    textboxBall6.ForeColor = Color.LawnGreen
                    textboxBall7.ForeColor = Color.LawnGreen
                    textboxBall8.ForeColor = Color.LawnGreen
                    subShow6Balls(int32LargestOf6.ToString)

                ' 58 with a Red title and Firebrick boxes.
                Case Is = int32_CMY_SupremeTOTO
                    stringLotteryDisplayedName = "Malaysia Supreme TOTO"
                    int32LargestOf6 = 58
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Firebrick
                    textboxBall4.ForeColor = Color.Firebrick
                    textboxBall5.ForeColor = Color.Firebrick
                    textboxBall6.ForeColor = Color.Firebrick
                    textboxBall7.ForeColor = Color.Firebrick
                    textboxBall8.ForeColor = Color.Firebrick
                    subShow6Balls(int32LargestOf6.ToString)

                ' Five main numbers with largest 40 on boxes 3–7 (Pink) and a bonus with largest
                ' 15 in box 8 (DeepPink). subShow6Balls is handed only the main range.
                Case Is = int32_PR_Loto
                    stringLotteryDisplayedName = "Puerto Rico Loto Plus"
                    int32LargestOf5 = 40
                    ' The bonus range goes into int32LargestOf1, a field the five-plus-one,
                    ' four-plus-one and seven-box cases also write. It is set before the show call
                    ' but only used on the labelRange8 line after it.
                    int32LargestOf1 = 15
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall3.ForeColor = Color.Pink
                    textboxBall4.ForeColor = Color.Pink
                    textboxBall5.ForeColor = Color.Pink
                    textboxBall6.ForeColor = Color.Pink
                    textboxBall7.ForeColor = Color.Pink
                    textboxBall8.ForeColor = Color.DeepPink
                    subShow6Balls(int32LargestOf5.ToString)
                    ' Set after subShow6Balls, so box 8's label ends as the bonus maximum 15 while
                    ' the five main boxes use 40. The same order holds in every five-plus-one case
                    ' below.
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_TX_TexasTwoStep
                    ' 1 drawing, (4 Numbers,Texas 2 Step) draws 4 numbers during week, 5th number drawn on Saturday.
                    stringLotteryDisplayedName = "Texas Two Step"
                    ' Box 7 takes the fifth number. The colours give DodgerBlue to boxes 3 to 6
                    ' and Red to box 7, and only box 7's label is rewritten after the call.
                    int32LargestOf4 = 35
                    int32LargestOf1 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.DodgerBlue
                    textboxBall4.ForeColor = Color.DodgerBlue
                    textboxBall5.ForeColor = Color.DodgerBlue
                    textboxBall6.ForeColor = Color.DodgerBlue
                    textboxBall7.ForeColor = Color.Red
                    ' subShow5Balls receives the four-number range "35". All five four-plus-one
                    ' cases pass int32LargestOf4 to subShow5Balls and then set labelRange7, where
                    ' the five-plus-one cases use subShow6Balls and labelRange8.
                    subShow5Balls(int32LargestOf4.ToString)
                    labelRange7.Text = int32LargestOf1.ToString

                Case Is = int32WeeklyGrand
                    '1 drawing, 4 of 5 numbers drawn on Wednesday, last number drawn on Sunday
                    stringLotteryDisplayedName = "Weekly Grand Extra (Multi-state)"

                    ' Both ranges are 35, but they are kept in separate fields so either can
                    ' change without touching the other.
                    int32LargestOf4 = 35
                    ' Written before the show call but read only when labelRange7 is set
                    ' afterwards. With both fields at 35, box 7 ends with the text "35" either
                    ' way.
                    int32LargestOf1 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.LimeGreen
                    textboxBall4.ForeColor = Color.LimeGreen
                    textboxBall5.ForeColor = Color.LimeGreen
                    textboxBall6.ForeColor = Color.LimeGreen
                    textboxBall7.ForeColor = Color.Red
                    ' Same call and label order as the case above. Boxes 3 to 6 are LimeGreen and
                    ' box 7 is Red, and box 8 is not coloured here.
                    subShow5Balls(int32LargestOf4.ToString)
                    labelRange7.Text = int32LargestOf1.ToString

                ' Four numbers with largest 33 on boxes 3–6 and a fifth with largest 31 in box 7.
                ' subShow5Balls is given the four-number range, and labelRange7 is overwritten
                ' afterwards.
                Case Is = int32_KY_CashBall
                    stringLotteryDisplayedName = "Kentucky CashBall"
                    ' 33 goes to subShow5Balls as "33", then labelRange7 is set to "31" from
                    ' int32LargestOf1. Box 7 is DodgerBlue against Red for boxes 3 to 6.
                    int32LargestOf4 = 33
                    int32LargestOf1 = 31
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.DodgerBlue
                    subShow5Balls(int32LargestOf4.ToString)
                    labelRange7.Text = int32LargestOf1.ToString

                Case Is = int32Cash4Life
                    ''5 Numbers,60 Balls,1 Range ; 1 Number,4 Balls,1 Range
                    stringLotteryDisplayedName = "Cash4Life (Multi-state)"
                    ' The main range 60 and the extra range 4 give subShow6Balls "60". labelRange8
                    ' is then set to "4". Boxes 3 to 7 are Black and box 8 is LawnGreen.
                    int32LargestOf5 = 60
                    int32LargestOf1 = 4
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.Black
                    textboxBall4.ForeColor = Color.Black
                    textboxBall5.ForeColor = Color.Black
                    textboxBall6.ForeColor = Color.Black
                    textboxBall7.ForeColor = Color.Black
                    textboxBall8.ForeColor = Color.LawnGreen
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32LuckyForLife
                    ''5 Numbers,48 Balls,1 Range ; 1 Bonus Ball,18 Numbers,1 Range 
                    stringLotteryDisplayedName = "Lucky for Life (Multi-state)"
                    ' The main range is 48 and the extra range 18. subShow6Balls receives "48",
                    ' then box 8's label becomes "18". Box 8 is DeepPink against LightGreen.
                    int32LargestOf5 = 48
                    int32LargestOf1 = 18
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    textboxBall8.ForeColor = Color.DeepPink
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Main and bonus both have largest 35 here. Box 8 is still relabelled after the
                ' call, so changing the bonus field alone changes only box 8.
                Case Is = int32_CVI_SuperLotto
                    stringLotteryDisplayedName = "Caribbean Super Lotto"
                    ' With both values at 35, box 8's label reads "35" either way after the call.
                    ' Box 8 is DodgerBlue against DarkOrange for boxes 3 to 7.
                    int32LargestOf5 = 35
                    int32LargestOf1 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.DarkOrange
                    textboxBall4.ForeColor = Color.DarkOrange
                    textboxBall5.ForeColor = Color.DarkOrange
                    textboxBall6.ForeColor = Color.DarkOrange
                    textboxBall7.ForeColor = Color.DarkOrange
                    textboxBall8.ForeColor = Color.DodgerBlue
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Five numbers with largest 45 on boxes 3–7 and one with largest 20 in box 8.
                Case Is = int32_CGR_GreekJoker
                    stringLotteryDisplayedName = "Greece Joker Lotto"
                    ' Main 45, extra 20. subShow6Balls gets "45" and labelRange8 is then set to
                    ' "20". Box 8 is LightBlue against Gold.
                    int32LargestOf5 = 45
                    int32LargestOf1 = 20
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkSlateBlue
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.LightBlue
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32Powerball
                    ''5 Numbers,69 Balls,1 Range ; 1 Bonus Ball,26 Numbers,1 Range
                    int32LotteryBallsToPick = 6
                    stringLotteryDisplayedName = "Powerball (Multi-state)"
                    int32LargestOf5 = 69
                    int32LargestOf1 = 26
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.DeepPink
                    textboxBall4.ForeColor = Color.DeepPink
                    textboxBall5.ForeColor = Color.DeepPink
                    textboxBall6.ForeColor = Color.DeepPink
                    textboxBall7.ForeColor = Color.DeepPink
                    textboxBall8.ForeColor = Color.DarkRed
                    ' subShow6Balls gets "69", the value of int32LargestOf5. The next line then
                    ' sets box 8's label to "26". Box 8 is DarkRed against DeepPink.
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Five numbers with largest 45 and one with largest 10 in box 8 (Pink against
                ' Red).
                Case Is = int32_CFR_Loto
                    stringLotteryDisplayedName = "France Loto/SuperLoto"
                    int32LargestOf5 = 45
                    ' Main 45, extra 10, so the show call gets "45" and labelRange8 becomes "10".
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Pink
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Five numbers with largest 35 and one with largest 10 in box 8 (Gold).
                Case Is = int32_CTT_LottoPlus
                    stringLotteryDisplayedName = "Trinidad/Tobago Lotto Plus"
                    int32LargestOf5 = 35
                    ' Main 35, extra 10. Boxes 3 to 7 are LightSteelBlue and box 8 is Gold. Labels
                    ' end as "35" from the call and "10" on box 8.
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.LightSteelBlue
                    textboxBall4.ForeColor = Color.LightSteelBlue
                    textboxBall5.ForeColor = Color.LightSteelBlue
                    textboxBall6.ForeColor = Color.LightSteelBlue
                    textboxBall7.ForeColor = Color.LightSteelBlue
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_CDE_Super6
                    stringLotteryDisplayedName = "Germany Super 6"
                    ' Six digit boxes, 3 to 8, each with largest 10.
                    int32LargestOf6 = 10
                    ' Unlike the five-plus-one cases, nothing is written to a range label after
                    ' the show call, so all six boxes keep the single range "10".
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DeepPink
                    textboxBall3.ForeColor = Color.Pink
                    textboxBall4.ForeColor = Color.Pink
                    textboxBall5.ForeColor = Color.Pink
                    textboxBall6.ForeColor = Color.Pink
                    textboxBall7.ForeColor = Color.Pink
                    textboxBall8.ForeColor = Color.Pink
                    subShow6Balls(int32LargestOf6.ToString)


                Case Is = int32_CFR_JokerPlus
                    stringLotteryDisplayedName = "France Joker+"
                    ' Seven boxes, 2 to 8, each with largest 10.
                    int32LargestOf7 = 10
                    ' int32LargestOf7 is shared with the single-range seven-number cases further
                    ' down (49, 55, 39, 36, 45, 49, 34, 35, 39). Each of them assigns it before
                    ' its own call, so no case sees another's value.
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall2.ForeColor = Color.Gold
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow7Balls(int32LargestOf7.ToString)

                ' Same field, same value 10 and same subShow7Balls call as the case above. Only
                ' the name and the DarkCyan / LightSeaGreen colours differ.
                Case Is = int32_CDE_Spiel77
                    stringLotteryDisplayedName = "Germany Spiel77"
                    ' Seven boxes, 2 to 8, each with largest 10, like France Joker+.
                    int32LargestOf7 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkCyan
                    textboxBall2.ForeColor = Color.LightSeaGreen
                    textboxBall3.ForeColor = Color.LightSeaGreen
                    textboxBall4.ForeColor = Color.LightSeaGreen
                    textboxBall5.ForeColor = Color.LightSeaGreen
                    textboxBall6.ForeColor = Color.LightSeaGreen
                    textboxBall7.ForeColor = Color.LightSeaGreen
                    textboxBall8.ForeColor = Color.LightSeaGreen
                    ' Seven boxes from 2 to 8 are coloured here, one more than the six-number
                    ' cases colour. subShow7Balls receives "10".
                    subShow7Balls(int32LargestOf7.ToString)

                ' Five numbers with largest 55 and one with largest 10 in box 8.
                Case Is = int32_CPH_PowerLotto
                    stringLotteryDisplayedName = "Philippines PowerLotto"
                    ' Main 55, extra 10. Box 8 is Lavender against Pink and ends labelled "10"
                    ' after the call.
                    int32LargestOf5 = 55
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall3.ForeColor = Color.Pink
                    textboxBall4.ForeColor = Color.Pink
                    textboxBall5.ForeColor = Color.Pink
                    textboxBall6.ForeColor = Color.Pink
                    textboxBall7.ForeColor = Color.Pink
                    textboxBall8.ForeColor = Color.Lavender
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_CZA_PowerBall
                    ' Main 45, extra 20, the same pair int32_CGR_GreekJoker writes. Here box 8 is
                    ' Gold against LightSteelBlue under a SteelBlue title.
                    stringLotteryDisplayedName = "South Africa Powerball"
                    int32LargestOf5 = 45
                    int32LargestOf1 = 20
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SteelBlue
                    textboxBall3.ForeColor = Color.LightSteelBlue
                    textboxBall4.ForeColor = Color.LightSteelBlue
                    textboxBall5.ForeColor = Color.LightSteelBlue
                    textboxBall6.ForeColor = Color.LightSteelBlue
                    textboxBall7.ForeColor = Color.LightSteelBlue
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_CAU_Powerball
                    stringLotteryDisplayedName = "Australia Powerball"
                    int32LargestOf6 = 40
                    int32LargestOf1 = 20
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    textboxBall2.ForeColor = Color.SkyBlue
                    textboxBall3.ForeColor = Color.SkyBlue
                    textboxBall4.ForeColor = Color.SkyBlue
                    textboxBall5.ForeColor = Color.SkyBlue
                    textboxBall6.ForeColor = Color.SkyBlue
                    textboxBall7.ForeColor = Color.SkyBlue
                    textboxBall8.ForeColor = Color.DodgerBlue
                    ' Australia Powerball passes the six-number maximum 40 to subShow7Balls, then
                    ' relabels box 8 with the Powerball maximum 20. Boxes 2–7 share SkyBlue for
                    ' the main numbers, and box 8 is DodgerBlue.
                    subShow7Balls(int32LargestOf6.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Five numbers with largest 47 on boxes 3–7 and one with largest 27 in box 8.
                Case Is = int32_CA_SuperLOTTOPlus
                    stringLotteryDisplayedName = "California SuperLOTTO Plus"
                    ' subShow6Balls receives "47" and labelRange8 then becomes "27". Box 8 is
                    ' OrangeRed against Orange.
                    int32LargestOf5 = 47
                    int32LargestOf1 = 27
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    textboxBall8.ForeColor = Color.OrangeRed
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Five numbers with largest 35 and one with largest 5 in box 8.
                Case Is = int32_TN_TennesseeCash
                    stringLotteryDisplayedName = "Tennessee CA$H"
                    ' Main 35, extra 5. The extra range 5 reaches labelRange8 as "5".
                    int32LargestOf5 = 35
                    int32LargestOf1 = 5
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.LawnGreen
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Five numbers with largest 32 and one with largest 25 in box 8.
                Case Is = int32_KS_SuperKansasCash
                    stringLotteryDisplayedName = "Super Kansas CA$H"
                    ' Main 32, extra 25. subShow6Balls gets "32" and box 8 is then relabelled
                    ' "25".
                    int32LargestOf5 = 32
                    int32LargestOf1 = 25
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.OrangeRed
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Five numbers with largest 54 and one with largest 10 in box 8.
                Case Is = int32_CES_Sunday554
                    stringLotteryDisplayedName = "Spain Sunday 5/54 + 1"
                    ' Main 54, extra 10. Box 8 is HotPink against Pink for boxes 3 to 7.
                    int32LargestOf5 = 54
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Pink
                    textboxBall4.ForeColor = Color.Pink
                    textboxBall5.ForeColor = Color.Pink
                    textboxBall6.ForeColor = Color.Pink
                    textboxBall7.ForeColor = Color.Pink
                    textboxBall8.ForeColor = Color.HotPink
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString
                Case Is = int32_CHU_Lotto590
                    stringLotteryDisplayedName = "Hungary Lotto 5/90"
                    ' Five numbers with largest 90, the widest five-number range in this list,
                    ' shared with Ghana.
                    int32LargestOf5 = 90
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    ' subShow5Balls receives "90". Boxes 3 to 7 are Gold under a Green title, and
                    ' box 8 gets no colour in this case.
                    subShow5Balls(int32LargestOf5.ToString)

                ' Five-number games colour boxes 3 to 7 alike and pass their single maximum to
                ' subShow5Balls. Here 36 becomes "36".
                Case Is = int32_FL_Fantasy5
                    stringLotteryDisplayedName = "Florida Fantasy 5"
                    ' 36 becomes "36" at the call. The LimeGreen title with LightGreen boxes is
                    ' the pair the Pick cases use.
                    int32LargestOf5 = 36
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    subShow5Balls(int32LargestOf5.ToString)

                ' 39 with a DarkCyan title and DarkMagenta boxes. Like every plain five-number
                ' case, it writes int32LargestOf5 only and leaves int32LargestOf6 and
                ' int32LargestOf1 as they were.
                Case Is = int32_NY_TakeFive
                    stringLotteryDisplayedName = "New York Take 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkCyan
                    textboxBall3.ForeColor = Color.DarkMagenta
                    textboxBall4.ForeColor = Color.DarkMagenta
                    textboxBall5.ForeColor = Color.DarkMagenta
                    textboxBall6.ForeColor = Color.DarkMagenta
                    textboxBall7.ForeColor = Color.DarkMagenta
                    subShow5Balls(int32LargestOf5.ToString)

                ' 41 with a Purple title and Gold boxes, the same pair int32_OK_Cash5 and
                ' int32_NE_Pick5 use with 36 and 38.
                Case Is = int32_NC_Cash5
                    stringLotteryDisplayedName = "Carolina Cash 5"
                    int32LargestOf5 = 41
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 45 with a DarkGoldenrod title and SaddleBrown boxes.
                Case Is = int32_WY_CowboyDraw
                    stringLotteryDisplayedName = "Wyoming Cowboy Draw"
                    int32LargestOf5 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkGoldenrod
                    textboxBall3.ForeColor = Color.SaddleBrown
                    textboxBall4.ForeColor = Color.SaddleBrown
                    textboxBall5.ForeColor = Color.SaddleBrown
                    textboxBall6.ForeColor = Color.SaddleBrown
                    textboxBall7.ForeColor = Color.SaddleBrown
                    subShow5Balls(int32LargestOf5.ToString)

                ' 37 with a MediumBlue title and DarkOrange boxes.
                Case Is = int32_NM_RoadrunnerCash
                    stringLotteryDisplayedName = "New Mexico Roadrunner Cash"
                    int32LargestOf5 = 37
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.MediumBlue
                    textboxBall3.ForeColor = Color.DarkOrange
                    textboxBall4.ForeColor = Color.DarkOrange
                    textboxBall5.ForeColor = Color.DarkOrange
                    textboxBall6.ForeColor = Color.DarkOrange
                    textboxBall7.ForeColor = Color.DarkOrange
                    subShow5Balls(int32LargestOf5.ToString)

                ' 37, the same as the case above. Its colours do not form one block like most
                ' five-number cases.
                Case Is = int32_TX_CashFive
                    stringLotteryDisplayedName = "Texas Cash Five"
                    int32LargestOf5 = 37
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LawnGreen
                    textboxBall3.ForeColor = Color.DarkSlateBlue
                    textboxBall4.ForeColor = Color.DarkSlateBlue
                    textboxBall5.ForeColor = Color.DarkSlateBlue
                    ' Boxes 3 to 5 are DarkSlateBlue and boxes 6 and 7 DarkSlateGray. Each box is
                    ' written once, so this split is what stays.
                    textboxBall6.ForeColor = Color.DarkSlateGray
                    textboxBall7.ForeColor = Color.DarkSlateGray
                    subShow5Balls(int32LargestOf5.ToString)

                ' 35 with a LawnGreen title and Gold boxes.
                Case Is = int32_RI_WildMoney
                    stringLotteryDisplayedName = "Rhode Island Wild Money"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LawnGreen
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 38 with a DodgerBlue title and Gold boxes.
                Case Is = int32_SC_PalmettoCash5
                    stringLotteryDisplayedName = "South Carolina Palmetto Cash 5"
                    int32LargestOf5 = 38
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 39 with a DodgerBlue title and Red boxes.
                Case Is = int32_AR_NSJ
                    stringLotteryDisplayedName = "AR Natural State Jackpot"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    subShow5Balls(int32LargestOf5.ToString)

                ' 36, the same value int32_FL_Fantasy5 writes. Colours are a Purple title with
                ' Gold boxes.
                Case Is = int32_OK_Cash5
                    stringLotteryDisplayedName = "Oklahoma Cash 5"
                    int32LargestOf5 = 36
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 38 under the same Purple / Gold pair as int32_OK_Cash5. Only the name and the
                ' range, 38 against 36, tell the two apart.
                Case Is = int32_NE_Pick5
                    stringLotteryDisplayedName = "Nebraska Pick 5"
                    int32LargestOf5 = 38
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 39 with a Red title and Gold boxes.
                Case Is = int32_MD_BonusMatch5
                    stringLotteryDisplayedName = "Maryland Bonus Match 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 37 with a Purple title and DeepPink boxes.
                Case Is = int32_LA_Easy5
                    stringLotteryDisplayedName = "Louisiana Easy 5"
                    int32LargestOf5 = 37
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    textboxBall3.ForeColor = Color.DeepPink
                    textboxBall4.ForeColor = Color.DeepPink
                    textboxBall5.ForeColor = Color.DeepPink
                    textboxBall6.ForeColor = Color.DeepPink
                    textboxBall7.ForeColor = Color.DeepPink
                    subShow5Balls(int32LargestOf5.ToString)

                ' 31, also written by int32_MN_NorthStarCash. Title and boxes are all Red.
                Case Is = int32_WI_Badger5
                    stringLotteryDisplayedName = "Wisconsin Badger 5"
                    int32LargestOf5 = 31
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    subShow5Balls(int32LargestOf5.ToString)

                ' 32 with a SlateBlue title and IndianRed boxes.
                Case Is = int32_ID_WeeklyGrand
                    stringLotteryDisplayedName = "Idaho Weekly Grand"
                    int32LargestOf5 = 32
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    textboxBall3.ForeColor = Color.IndianRed
                    textboxBall4.ForeColor = Color.IndianRed
                    textboxBall5.ForeColor = Color.IndianRed
                    textboxBall6.ForeColor = Color.IndianRed
                    textboxBall7.ForeColor = Color.IndianRed
                    subShow5Balls(int32LargestOf5.ToString)

                ' 35 with a SeaGreen title and Gold boxes.
                Case Is = int32_IA_100KCash
                    stringLotteryDisplayedName = "Iowa $100,000 Cash Game"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SeaGreen
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 33 with a Green title and Gold boxes.
                Case Is = int32_DE_Cash5
                    stringLotteryDisplayedName = "Delaware Cash 5"
                    int32LargestOf5 = 33
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 35 with a Red title and Gold boxes.
                Case Is = int32_SD_DakotaCash
                    stringLotteryDisplayedName = "Dakota Cash"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 32, the same as int32_ID_WeeklyGrand, with a SlateBlue title and Olive boxes.
                Case Is = int32_CO_Cash5
                    stringLotteryDisplayedName = "Colorado cash 5"
                    int32LargestOf5 = 32
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    textboxBall3.ForeColor = Color.Olive
                    textboxBall4.ForeColor = Color.Olive
                    textboxBall5.ForeColor = Color.Olive
                    textboxBall6.ForeColor = Color.Olive
                    textboxBall7.ForeColor = Color.Olive
                    subShow5Balls(int32LargestOf5.ToString)

                ' 41 with a SlateBlue title and LightGreen boxes.
                Case Is = int32_AZ_Fantasy5
                    stringLotteryDisplayedName = "Arizona Fantasy 5"
                    int32LargestOf5 = 41
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    subShow5Balls(int32LargestOf5.ToString)

                ' 39 with a Coral title and DeepSkyBlue boxes.
                Case Is = int32_GA_Fantasy5
                    stringLotteryDisplayedName = "Georgia Fantasy 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Coral
                    textboxBall3.ForeColor = Color.DeepSkyBlue
                    textboxBall4.ForeColor = Color.DeepSkyBlue
                    textboxBall5.ForeColor = Color.DeepSkyBlue
                    textboxBall6.ForeColor = Color.DeepSkyBlue
                    textboxBall7.ForeColor = Color.DeepSkyBlue
                    subShow5Balls(int32LargestOf5.ToString)

                ' A six-number case inside the run of five-number cases. It writes int32LargestOf6
                ' and colours box 8 as well, and it leaves int32LargestOf5 at the previous game's
                ' value.
                Case Is = int32_GA_JumboBucks
                    stringLotteryDisplayedName = "Georgia Jumbo Bucks Lotto"
                    int32LargestOf6 = 47
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    textboxBall3.ForeColor = Color.DarkOrange
                    textboxBall4.ForeColor = Color.DarkOrange
                    textboxBall5.ForeColor = Color.DarkOrange
                    textboxBall6.ForeColor = Color.DarkOrange
                    textboxBall7.ForeColor = Color.DarkOrange
                    textboxBall8.ForeColor = Color.DarkOrange
                    subShow6Balls(int32LargestOf6.ToString)

                ' 45 with a Black title and Red boxes, the pair int32Millionaires uses with 52.
                Case Is = int32_IL_LuckyDayLotto
                    stringLotteryDisplayedName = "Illinois Lucky Day Lotto"
                    int32LargestOf5 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    subShow5Balls(int32LargestOf5.ToString)

                ' 39 with a DodgerBlue title and Orange boxes, the same colours as the main boxes
                ' of int32_CA_SuperLOTTOPlus.
                Case Is = int32_CA_Fantasy5
                    stringLotteryDisplayedName = "California Fantasy 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    subShow5Balls(int32LargestOf5.ToString)

                ' 35 with a Red title and SlateBlue boxes.
                Case Is = int32_CT_Cash5
                    stringLotteryDisplayedName = "Connecticut Cash 5"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.SlateBlue
                    textboxBall4.ForeColor = Color.SlateBlue
                    textboxBall5.ForeColor = Color.SlateBlue
                    textboxBall6.ForeColor = Color.SlateBlue
                    textboxBall7.ForeColor = Color.SlateBlue
                    subShow5Balls(int32LargestOf5.ToString)

                ' 39 with a Green title and DodgerBlue boxes.
                Case Is = int32_OH_RollingCash5
                    stringLotteryDisplayedName = "Ohio Rolling Cash 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.DodgerBlue
                    textboxBall4.ForeColor = Color.DodgerBlue
                    textboxBall5.ForeColor = Color.DodgerBlue
                    textboxBall6.ForeColor = Color.DodgerBlue
                    textboxBall7.ForeColor = Color.DodgerBlue
                    subShow5Balls(int32LargestOf5.ToString)

                ' 40 with a Purple title and LightGreen boxes.
                Case Is = int32_NJ_Cash5
                    stringLotteryDisplayedName = "New Jersey Cash 5"
                    int32LargestOf5 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    subShow5Balls(int32LargestOf5.ToString)

                ' 41 with a Green title and Gold boxes.
                Case Is = int32_IN_Cash5
                    stringLotteryDisplayedName = "Indiana Cash 5"
                    int32LargestOf5 = 41
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 34 reaches subShow5Balls as "34". Colours are a Green title with OrangeRed
                ' boxes.
                Case Is = int32_VA_Cash5
                    stringLotteryDisplayedName = "Virginia Cash 5"
                    int32LargestOf5 = 34
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.OrangeRed
                    textboxBall4.ForeColor = Color.OrangeRed
                    textboxBall5.ForeColor = Color.OrangeRed
                    textboxBall6.ForeColor = Color.OrangeRed
                    textboxBall7.ForeColor = Color.OrangeRed
                    subShow5Balls(int32LargestOf5.ToString)

                ' 35 with a Red title and Orange boxes.
                Case Is = int32_VA_MoneyBall
                    stringLotteryDisplayedName = "Virginia Money Ball"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    subShow5Balls(int32LargestOf5.ToString)

                ' 50 with a DarkOrange title and Plum boxes. int32_CGB_HealthLottery writes the
                ' same 50.
                Case Is = int32_IN_MixMatch
                    stringLotteryDisplayedName = "Indiana Mix & Match"
                    int32LargestOf5 = 50
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkOrange
                    textboxBall3.ForeColor = Color.Plum
                    textboxBall4.ForeColor = Color.Plum
                    textboxBall5.ForeColor = Color.Plum
                    textboxBall6.ForeColor = Color.Plum
                    textboxBall7.ForeColor = Color.Plum
                    subShow5Balls(int32LargestOf5.ToString)

                ' 43 with a HotPink title and Gold boxes.
                Case Is = int32_PA_Cash5
                    stringLotteryDisplayedName = "Pennsylvania Cash 5"
                    int32LargestOf5 = 43
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.HotPink
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 30 with a Gold title and Black boxes.
                Case Is = int32_PA_TreasureHunt
                    stringLotteryDisplayedName = "Pennsylvania Treasure Hunt"
                    int32LargestOf5 = 30
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Gold
                    textboxBall3.ForeColor = Color.Black
                    textboxBall4.ForeColor = Color.Black
                    textboxBall5.ForeColor = Color.Black
                    textboxBall6.ForeColor = Color.Black
                    textboxBall7.ForeColor = Color.Black
                    subShow5Balls(int32LargestOf5.ToString)

                ' Like Pick 5, this writes 10 to int32LargestOf5 and calls subShow5Balls. The two
                ' cases differ only in name and colours (SeaGreen / Black here).
                Case Is = int32_PA_Quinto
                    stringLotteryDisplayedName = "Pennsylvania QUINTO"
                    ' Five boxes, each with largest 10.
                    int32LargestOf5 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SeaGreen
                    textboxBall3.ForeColor = Color.Black
                    textboxBall4.ForeColor = Color.Black
                    textboxBall5.ForeColor = Color.Black
                    textboxBall6.ForeColor = Color.Black
                    textboxBall7.ForeColor = Color.Black
                    subShow5Balls(int32LargestOf5.ToString)

                Case Is = int32_MI_Fantasy5
                    stringLotteryDisplayedName = "Michigan Fantasy 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    ' Boxes are written in the order 5, 6, 7, 3, 4. All five end Gold, so the
                    ' order of these writes has no effect.
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 39 with an OliveDrab title and LightGreen boxes.
                Case Is = int32_WA_Hit5
                    stringLotteryDisplayedName = "Washington Hit 5"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OliveDrab
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    subShow5Balls(int32LargestOf5.ToString)

                ' The explicit count set in this case stays in int32LotteryBallsToPick after the
                ' user moves to a five-number case that does not write it.
                Case Is = int32_MT_Cash
                    ' Five numbers and no bonus, so 5. Unlike most five-number games, this case
                    ' sets the count explicitly.
                    int32LotteryBallsToPick = 5
                    stringLotteryDisplayedName = "Montana Cash"
                    int32LargestOf5 = 37
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.YellowGreen
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 47 with a Salmon title and LightBlue boxes.
                Case Is = int32_MN_Gopher5
                    stringLotteryDisplayedName = "Minnesota Gopher 5"
                    int32LargestOf5 = 47
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Salmon
                    textboxBall3.ForeColor = Color.LightBlue
                    textboxBall4.ForeColor = Color.LightBlue
                    textboxBall5.ForeColor = Color.LightBlue
                    textboxBall6.ForeColor = Color.LightBlue
                    textboxBall7.ForeColor = Color.LightBlue
                    subShow5Balls(int32LargestOf5.ToString)

                ' 31, the same as int32_WI_Badger5. Colours are a DodgerBlue title with Gold
                ' boxes.
                Case Is = int32_MN_NorthStarCash
                    stringLotteryDisplayedName = "Minnesota Northstar Cash"
                    int32LargestOf5 = 31
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)

                ' 39 with a MediumBlue title and Red boxes.
                Case Is = int32_MO_ShowMeCash
                    stringLotteryDisplayedName = "Missouri Show Me CA$H"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.MediumBlue
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    subShow5Balls(int32LargestOf5.ToString)

                ' 45 with an Orange title and LightGreen boxes.
                Case Is = int32_CUA_LotoMaxima
                    stringLotteryDisplayedName = "Ukraine Loto Maxima"
                    int32LargestOf5 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Orange
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    subShow5Balls(int32LargestOf5.ToString)


                ' 50 with a DodgerBlue title and LawnGreen boxes.
                Case Is = int32_CGB_HealthLottery
                    stringLotteryDisplayedName = "U. K. Health Lottery"
                    int32LargestOf5 = 50
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.LawnGreen
                    textboxBall4.ForeColor = Color.LawnGreen
                    textboxBall5.ForeColor = Color.LawnGreen
                    textboxBall6.ForeColor = Color.LawnGreen
                    textboxBall7.ForeColor = Color.LawnGreen
                    subShow5Balls(int32LargestOf5.ToString)


                ' 49 goes to subShow5Balls as "49". Colours are a Red title with Orange boxes.
                Case Is = int32_CGB_LottoHotPicks
                    stringLotteryDisplayedName = "U. K. Lotto Hotpicks"
                    int32LargestOf5 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    subShow5Balls(int32LargestOf5.ToString)


                ' 36 with a Red title and SpringGreen boxes.
                Case Is = int32_CRU_Gosloto536
                    stringLotteryDisplayedName = "Russia Gosloto 5/36"
                    int32LargestOf5 = 36
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.SpringGreen
                    textboxBall4.ForeColor = Color.SpringGreen
                    textboxBall5.ForeColor = Color.SpringGreen
                    textboxBall6.ForeColor = Color.SpringGreen
                    textboxBall7.ForeColor = Color.SpringGreen
                    subShow5Balls(int32LargestOf5.ToString)


                ' 42 with the DeepSkyBlue / Gold pair that int32_CPL_Lotto uses for its six
                ' numbers with 49.
                Case Is = int32_CPL_MiniLotto
                    stringLotteryDisplayedName = "Poland Mini Lotto"
                    int32LargestOf5 = 42
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DeepSkyBlue
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)


                ' 20 reaches subShow5Balls as "20", the smallest int32LargestOf5 apart from the 10
                ' of the digit games.
                Case Is = int32_CTT_CashPot
                    stringLotteryDisplayedName = "Trinidad/Tobago Cash Pot"
                    int32LargestOf5 = 20
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.LightSteelBlue
                    textboxBall4.ForeColor = Color.LightSteelBlue
                    textboxBall5.ForeColor = Color.LightSteelBlue
                    textboxBall6.ForeColor = Color.LightSteelBlue
                    textboxBall7.ForeColor = Color.LightSteelBlue
                    subShow5Balls(int32LargestOf5.ToString)
                ' Four numbers with largest 47 on boxes 3–6 and a fifth with largest 17 in box 7.
                ' labelRange7 is written after subShow5Balls.
                Case Is = int32_FL_LuckyMoney
                    stringLotteryDisplayedName = "Florida Lucky Money"
                    ' subShow5Balls gets "47", then labelRange7 becomes "17". Box 7 is Lime
                    ' against LightGreen.
                    int32LargestOf4 = 47
                    int32LargestOf1 = 17
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.Lime
                    subShow5Balls(int32LargestOf4.ToString)
                    labelRange7.Text = int32LargestOf1.ToString
                ' Four numbers with largest 28 on boxes 3–6 and a fifth with largest 17 in box 7
                ' (Violet).
                Case Is = int32_MT_BigSky
                    stringLotteryDisplayedName = "Montana Big Sky Bonus"
                    ' 28 goes to the call and 17 to box 7's label. The value 17 matches the case
                    ' above, but each case writes its own literal.
                    int32LargestOf4 = 28
                    int32LargestOf1 = 17
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkOrange
                    textboxBall3.ForeColor = Color.Blue
                    textboxBall4.ForeColor = Color.Blue
                    textboxBall5.ForeColor = Color.Blue
                    textboxBall6.ForeColor = Color.Blue
                    textboxBall7.ForeColor = Color.Violet
                    subShow5Balls(int32LargestOf4.ToString)
                    labelRange7.Text = int32LargestOf1.ToString

                ' 44, also written by int32_AZ_ThePick and int32_CT_Lotto. Colours are a
                ' MediumBlue title with DeepPink boxes.
                Case Is = int32_MO_Lotto
                    stringLotteryDisplayedName = "Missouri Lotto"
                    int32LargestOf6 = 44
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.MediumBlue
                    textboxBall3.ForeColor = Color.DeepPink
                    textboxBall4.ForeColor = Color.DeepPink
                    textboxBall5.ForeColor = Color.DeepPink
                    textboxBall6.ForeColor = Color.DeepPink
                    textboxBall7.ForeColor = Color.DeepPink
                    textboxBall8.ForeColor = Color.DeepPink
                    subShow6Balls(int32LargestOf6.ToString)

                ' 52, the same as int32_IL_Lotto. Colours are an Orange title with Gold boxes.
                Case Is = int32_CUA_SuperLoto
                    stringLotteryDisplayedName = "Ukraine Super Loto"
                    int32LargestOf6 = 52
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Orange
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)


                ' 49 with an OrangeRed title and Orange boxes, the same colours int32_CTW_Lotto539
                ' uses with 39.
                Case Is = int32_CTW_Lotto649
                    stringLotteryDisplayedName = "Taiwan Lottery 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    textboxBall8.ForeColor = Color.Orange
                    subShow6Balls(int32LargestOf6.ToString)


                ' 49 with a SlateGray title and Gold boxes.
                Case Is = int32_CZA_Lotto649
                    stringLotteryDisplayedName = "South Africa Lotto 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateGray
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)


                ' 59 reaches subShow6Balls as "59". Title and boxes are all Red.
                Case Is = int32_CGB_UKLotto
                    stringLotteryDisplayedName = "U. K. Lotto"
                    int32LargestOf6 = 59
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    subShow6Balls(int32LargestOf6.ToString)


                ' 44 with a Brown title and Gold boxes.
                Case Is = int32_AZ_ThePick
                    stringLotteryDisplayedName = "Arizona The Pick"
                    int32LargestOf6 = 44
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Brown
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold

                    subShow6Balls(int32LargestOf6.ToString)


                ' 25, the smallest int32LargestOf6 any lotto case here passes to subShow6Balls.
                ' Colours are a Plum title with LightGreen boxes.
                Case Is = int32_WV_Cash25
                    stringLotteryDisplayedName = "West Virginia Cash 25"
                    int32LargestOf6 = 25
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Plum
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    textboxBall8.ForeColor = Color.LightGreen
                    subShow6Balls(int32LargestOf6.ToString)

                ' 35 with a Black title and Red boxes.
                Case Is = int32_DE_MultiWin
                    stringLotteryDisplayedName = "Delaware MULTI-WIN LOTTO"
                    int32LargestOf6 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    subShow6Balls(int32LargestOf6.ToString)
                ' 47 with a Coral title and LightGreen boxes.
                Case Is = int32DecadesOfDollars
                    stringLotteryDisplayedName = "Decades of Dollars (Multi-state)"
                    int32LargestOf6 = 47
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Coral
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    textboxBall8.ForeColor = Color.LightGreen
                    subShow6Balls(int32LargestOf6.ToString)
                ' 42 with the same Coral title as the case above, but SpringGreen boxes.
                Case Is = int32WinForLife
                    stringLotteryDisplayedName = "Win For Life (Multi-state)"
                    int32LargestOf6 = 42
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Coral
                    textboxBall3.ForeColor = Color.SpringGreen
                    textboxBall4.ForeColor = Color.SpringGreen
                    textboxBall5.ForeColor = Color.SpringGreen
                    textboxBall6.ForeColor = Color.SpringGreen
                    textboxBall7.ForeColor = Color.SpringGreen
                    textboxBall8.ForeColor = Color.SpringGreen
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a Blue title and Red boxes, the pair int32_CCA_Quebec49 also uses.
                Case Is = int32_OH_ClassicLotto
                    stringLotteryDisplayedName = "Ohio Classic Lotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    subShow6Balls(int32LargestOf6.ToString)

                ' 39 with an OrangeRed title and Aquamarine boxes.
                Case Is = int32_WI_SuperCash
                    stringLotteryDisplayedName = "Wisconsin SuperCash"
                    int32LargestOf6 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    textboxBall3.ForeColor = Color.Aquamarine
                    textboxBall4.ForeColor = Color.Aquamarine
                    textboxBall5.ForeColor = Color.Aquamarine
                    textboxBall6.ForeColor = Color.Aquamarine
                    textboxBall7.ForeColor = Color.Aquamarine
                    textboxBall8.ForeColor = Color.Aquamarine
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a Black title and Green boxes.
                Case Is = int32_WI_Megabucks
                    stringLotteryDisplayedName = "Wisconsin Megabucks"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall3.ForeColor = Color.Green
                    textboxBall4.ForeColor = Color.Green
                    textboxBall5.ForeColor = Color.Green
                    textboxBall6.ForeColor = Color.Green
                    textboxBall7.ForeColor = Color.Green
                    textboxBall8.ForeColor = Color.Green
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a Red title and Gold boxes.
                Case Is = int32_CDE_Lotto649
                    stringLotteryDisplayedName = "Germany LOTTO 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a Green title and LightGreen boxes.
                Case Is = int32_CES_Spanish649
                    stringLotteryDisplayedName = "Spanish and Daily 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    textboxBall8.ForeColor = Color.LightGreen
                    subShow6Balls(int32LargestOf6.ToString)

                ' 59, as in int32_CGB_UKLotto. Colours here are a Blue title with Red boxes.
                Case Is = int32_NY_Lotto
                    stringLotteryDisplayedName = "New York Lotto"
                    int32LargestOf6 = 59
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    subShow6Balls(int32LargestOf6.ToString)

                ' 52 with a Black title and Red boxes.
                Case Is = int32_IL_Lotto
                    stringLotteryDisplayedName = "Illinois Lotto"
                    int32LargestOf6 = 52
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    subShow6Balls(int32LargestOf6.ToString)

                ' 44 with Red for both title and boxes.
                Case Is = int32_CT_Lotto
                    stringLotteryDisplayedName = "Connecticut Lotto"
                    int32LargestOf6 = 44
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a DodgerBlue title and LightBlue boxes, the same colours
                ' int32_MA_MassCash uses for its five numbers with 35.
                Case Is = int32_MA_MegaBucks
                    stringLotteryDisplayedName = "Massachusetts Megabuck$"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.LightBlue
                    textboxBall4.ForeColor = Color.LightBlue
                    textboxBall5.ForeColor = Color.LightBlue
                    textboxBall6.ForeColor = Color.LightBlue
                    textboxBall7.ForeColor = Color.LightBlue
                    textboxBall8.ForeColor = Color.LightBlue
                    subShow6Balls(int32LargestOf6.ToString)

                ' 47 with a DodgerBlue title and Gold boxes.
                Case Is = int32_MI_Lotto47
                    stringLotteryDisplayedName = "Michigan LOTTO47"
                    int32LargestOf6 = 47
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a HotPink title and Gold boxes.
                Case Is = int32_PA_Match6
                    stringLotteryDisplayedName = "Pennsylvania Match 6"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.HotPink
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 49 with a DodgerBlue title and Gold boxes.
                Case Is = int32_NJ_Pick6Lotto
                    stringLotteryDisplayedName = "New Jersey Pick 6 Lotto"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    subShow6Balls(int32LargestOf6.ToString)

                ' 45 with a Red title and DarkOrange boxes.
                Case Is = int32_CCA_Lottario
                    stringLotteryDisplayedName = "Ontario Canada Lottario"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.DarkOrange
                    textboxBall4.ForeColor = Color.DarkOrange
                    textboxBall5.ForeColor = Color.DarkOrange
                    textboxBall6.ForeColor = Color.DarkOrange
                    textboxBall7.ForeColor = Color.DarkOrange
                    textboxBall8.ForeColor = Color.DarkOrange
                    subShow6Balls(int32LargestOf6.ToString)


                ' 49 with a Red title and DodgerBlue boxes.
                Case Is = int32_CCA_Lotto649
                    stringLotteryDisplayedName = "Canada Lotto 649"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.DodgerBlue
                    textboxBall4.ForeColor = Color.DodgerBlue
                    textboxBall5.ForeColor = Color.DodgerBlue
                    textboxBall6.ForeColor = Color.DodgerBlue
                    textboxBall7.ForeColor = Color.DodgerBlue
                    textboxBall8.ForeColor = Color.DodgerBlue
                    subShow6Balls(int32LargestOf6.ToString)


                ' 49 with a Blue title and Red boxes.
                Case Is = int32_CCA_Quebec49
                    stringLotteryDisplayedName = "Canada Quebec 49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    subShow6Balls(int32LargestOf6.ToString)

                ' 28 reaches subShow5Balls as "28". Colours are a Red title with DarkOrange boxes.
                Case Is = int32_CMX_Chispazo
                    stringLotteryDisplayedName = "Mexico Chispazo"
                    int32LargestOf5 = 28
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.DarkOrange
                    textboxBall4.ForeColor = Color.DarkOrange
                    textboxBall5.ForeColor = Color.DarkOrange
                    textboxBall6.ForeColor = Color.DarkOrange
                    textboxBall7.ForeColor = Color.DarkOrange
                    subShow5Balls(int32LargestOf5.ToString)


                ' 40 with a Red title and LawnGreen boxes.
                Case Is = int32_CRO_Lotto540
                    stringLotteryDisplayedName = "Romania Lotto 5/40"
                    int32LargestOf5 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.LawnGreen
                    textboxBall4.ForeColor = Color.LawnGreen
                    textboxBall5.ForeColor = Color.LawnGreen
                    textboxBall6.ForeColor = Color.LawnGreen
                    textboxBall7.ForeColor = Color.LawnGreen
                    subShow5Balls(int32LargestOf5.ToString)


                ' 39 with an OrangeRed title and Orange boxes.
                Case Is = int32_CTW_Lotto539
                    stringLotteryDisplayedName = "Taiwan Lottery 5/39"
                    int32LargestOf5 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    subShow5Balls(int32LargestOf5.ToString)


                ' 40 with a Red title and Gold boxes.
                Case Is = int32_CIS_Lotto
                    stringLotteryDisplayedName = "Iceland Lotto"
                    int32LargestOf5 = 40
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    subShow5Balls(int32LargestOf5.ToString)


                ' 35 with a Red title and DarkSalmon boxes.
                Case Is = int32_CLV_LatLoto
                    stringLotteryDisplayedName = "Latvia LatLoto"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.DarkSalmon
                    textboxBall4.ForeColor = Color.DarkSalmon
                    textboxBall5.ForeColor = Color.DarkSalmon
                    textboxBall6.ForeColor = Color.DarkSalmon
                    textboxBall7.ForeColor = Color.DarkSalmon
                    subShow5Balls(int32LargestOf5.ToString)

                ' 52 with a Black title and Red boxes.
                Case Is = int32Millionaires
                    stringLotteryDisplayedName = "Millionaires' Club (Multi-state)"
                    int32LargestOf5 = 52
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    subShow5Balls(int32LargestOf5.ToString)

                ' 35 with a DodgerBlue title and LightBlue boxes.
                Case Is = int32_MA_MassCash
                    stringLotteryDisplayedName = "Massachusetts Mass Cash"
                    int32LargestOf5 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.LightBlue
                    textboxBall4.ForeColor = Color.LightBlue
                    textboxBall5.ForeColor = Color.LightBlue
                    textboxBall6.ForeColor = Color.LightBlue
                    textboxBall7.ForeColor = Color.LightBlue
                    subShow5Balls(int32LargestOf5.ToString)

                ' Five numbers with largest 39 go on boxes 3 to 7 (Fuchsia), and one with largest
                ' 14 goes in box 8 (Red). subShow6Balls receives "39", and labelRange8 is set to
                ' "14" after it.
                Case Is = int32_CGB_Thunderball
                    stringLotteryDisplayedName = "U. K. Thunderball"
                    int32LargestOf5 = 39
                    int32LargestOf1 = 14
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Fuchsia
                    textboxBall4.ForeColor = Color.Fuchsia
                    textboxBall5.ForeColor = Color.Fuchsia
                    textboxBall6.ForeColor = Color.Fuchsia
                    textboxBall7.ForeColor = Color.Fuchsia
                    textboxBall8.ForeColor = Color.Red
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Five numbers with largest 47 and one with largest 19 in box 8.
                Case Is = int32HotLotto
                    stringLotteryDisplayedName = "Hot Lotto (Multi-state)"
                    ' subShow6Balls gets "47" and labelRange8 becomes "19". Box 8 is OrangeRed
                    ' against DarkOrange.
                    int32LargestOf5 = 47
                    int32LargestOf1 = 19
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    textboxBall3.ForeColor = Color.DarkOrange
                    textboxBall4.ForeColor = Color.DarkOrange
                    textboxBall5.ForeColor = Color.DarkOrange
                    textboxBall6.ForeColor = Color.DarkOrange
                    textboxBall7.ForeColor = Color.DarkOrange
                    textboxBall8.ForeColor = Color.OrangeRed
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Five numbers with largest 41 and one with largest 6 in box 8.
                Case Is = int32MegaBucks
                    stringLotteryDisplayedName = "Megabucks (Multi-state)"
                    ' The extra range 6 is the same value the Swiss and Netherlands cases write to
                    ' int32LargestOf1. Here it follows a main range of 41.
                    int32LargestOf5 = 41
                    int32LargestOf1 = 6
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    textboxBall8.ForeColor = Color.OrangeRed
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Five numbers with largest 75 on boxes 3–7 and one with largest 15 in box 8.
                Case Is = int32MegaMillions
                    stringLotteryDisplayedName = "Mega Millions (Multi-state)"
                    ' 75 is the largest value any case passes to subShow6Balls. It reaches the
                    ' call as "75", and box 8 is then relabelled "15".
                    int32LargestOf5 = 75
                    int32LargestOf1 = 15
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall3.ForeColor = Color.LightBlue
                    textboxBall4.ForeColor = Color.LightBlue
                    textboxBall5.ForeColor = Color.LightBlue
                    textboxBall6.ForeColor = Color.LightBlue
                    textboxBall7.ForeColor = Color.LightBlue
                    textboxBall8.ForeColor = Color.DodgerBlue
                    subShow6Balls(int32LargestOf5.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Swiss is the first case that passes int32LargestOf6 to subShow7Balls instead of
                ' subShow6Balls. Seven boxes, 2 to 8, are coloured, and box 8's label is rewritten
                ' afterwards.
                Case Is = int32_CCH_SwissLotto
                    stringLotteryDisplayedName = "Swiss Lotto"
                    int32LargestOf6 = 42
                    int32LargestOf1 = 6
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall2.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    ' Nothing in this handler sets Enabled to False on box 7. This line can only
                    ' undo a change made elsewhere, and cases without it leave box 7's Enabled
                    ' state as it was.
                    textboxBall7.Enabled = True
                    ' This is the second write to box 8's ForeColor in this case. It follows the
                    ' Red above, so box 8 ends DodgerBlue against Red on boxes 2 to 7.
                    textboxBall8.ForeColor = Color.DodgerBlue
                    ' Six numbers with largest 42 on boxes 2–7 and one extra number with largest 6
                    ' in box 8. The box 8 label is written after subShow7Balls so it ends as 6.
                    subShow7Balls(int32LargestOf6.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_CCN_Welfare
                    stringLotteryDisplayedName = "China Welfare Lottery"
                    int32LargestOf6 = 33
                    int32LargestOf1 = 16
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall2.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    ' Same Enabled reset as in the Swiss case, placed here before box 7's colour
                    ' instead of after it.
                    textboxBall7.Enabled = True

                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.DodgerBlue
                    ' Six numbers with largest 33 and one with largest 16 in box 8. Passing 33 to
                    ' subShow7Balls and then relabelling box 8 gives the split 33 / 16.
                    subShow7Balls(int32LargestOf6.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_CMX_Melate
                    stringLotteryDisplayedName = "Mexico Melate"
                    int32LargestOf6 = 56
                    int32LargestOf1 = 56
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall2.ForeColor = Color.DeepPink
                    textboxBall3.ForeColor = Color.DeepPink
                    textboxBall4.ForeColor = Color.DeepPink
                    textboxBall5.ForeColor = Color.DeepPink
                    textboxBall6.ForeColor = Color.DeepPink
                    textboxBall7.ForeColor = Color.DeepPink
                    textboxBall8.ForeColor = Color.DeepPink
                    textboxBall7.Enabled = True
                    ' Box 8 was set DeepPink two lines up. This later write is the one that stays,
                    ' so box 8 ends SlateBlue against DeepPink on boxes 2 to 7.
                    textboxBall8.ForeColor = Color.SlateBlue

                    ' Melate gives subShow7Balls the main range "56", then writes labelRange2 and
                    ' labelRange8 after the call. Boxes 2 and 8 therefore end up labelled 56
                    ' whatever the call wrote there. Main and bonus share the largest value 56 but
                    ' are kept in separate fields, so either can change alone.
                    subShow7Balls(int32LargestOf6.ToString)
                    labelRange2.Text = int32LargestOf6.ToString
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_CIT_SuperEnalotto
                    ' 6 numbers + 1 bonus
                    stringLotteryDisplayedName = "Italy SuperEnalotto w/ SuperStar"
                    int32LargestOf6 = 90
                    int32LargestOf1 = 90
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall2.ForeColor = Color.DeepPink
                    textboxBall3.ForeColor = Color.DeepPink
                    textboxBall4.ForeColor = Color.DeepPink
                    textboxBall5.ForeColor = Color.DeepPink
                    textboxBall6.ForeColor = Color.DeepPink
                    textboxBall7.ForeColor = Color.DeepPink
                    textboxBall8.ForeColor = Color.DeepPink
                    textboxBall7.Enabled = True
                    ' As in the case above, box 8 is written twice. Gold, the later value, is the
                    ' one that stays, against DeepPink for boxes 2 to 7.
                    textboxBall8.ForeColor = Color.Gold

                    ' Same layout as Melate, with 90 for both the six numbers and the SuperStar.
                    ' labelRange2 and labelRange8 are written after subShow7Balls, so both read
                    ' 90.
                    subShow7Balls(int32LargestOf6.ToString)
                    labelRange2.Text = int32LargestOf6.ToString
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_CIL_NewLotto
                    ' 6 Numbers and 1 Strong Number drawn
                    stringLotteryDisplayedName = "Israel New Lotto"
                    int32LargestOf6 = 37
                    int32LargestOf1 = 7
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    textboxBall2.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.DodgerBlue
                    ' Six numbers with largest 37 and a strong number with largest 7 in box 8.
                    ' Written after the call, labelRange2 reads 37 and labelRange8 reads 7.
                    subShow7Balls(int32LargestOf6.ToString)
                    ' labelRange2 is given 37, the same value that was passed to subShow7Balls.
                    ' labelRange8 is then set to 7 from int32LargestOf1.
                    labelRange2.Text = int32LargestOf6.ToString
                    labelRange8.Text = int32LargestOf1.ToString
                Case Is = int32_CNZ_Powerball
                    ' 40 Numbers , 1 Power Number
                    int32LotteryBallsToPick = 7
                    stringLotteryDisplayedName = "New Zealand Powerball"
                    int32LargestOf6 = 40
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DarkOrange
                    textboxBall2.ForeColor = Color.Gold
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.DodgerBlue
                    ' Box 8 ends labelled 10 while boxes 2–7 carry the 40 passed to subShow7Balls.
                    subShow7Balls(int32LargestOf6.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_CKE_Lotto
                    ' 49 numbers , 1 power number
                    int32LotteryBallsToPick = 7
                    stringLotteryDisplayedName = "Kenya Lotto"
                    int32LargestOf6 = 49
                    int32LargestOf1 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall2.ForeColor = Color.SteelBlue
                    textboxBall3.ForeColor = Color.SteelBlue
                    textboxBall4.ForeColor = Color.SteelBlue
                    textboxBall5.ForeColor = Color.SteelBlue
                    textboxBall6.ForeColor = Color.SteelBlue
                    textboxBall7.ForeColor = Color.SteelBlue
                    textboxBall8.ForeColor = Color.Red
                    ' Box 8 ends labelled 10 while boxes 2–7 carry 49.
                    subShow7Balls(int32LargestOf6.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_CNZ_BigWednesday
                    ''6 Numbers,50 Balls,1 Range ; 1 Number,2 Balls,1 Range
                    stringLotteryDisplayedName = "New Zealand Big Wednesday"
                    int32LargestOf6 = 50
                    ' 2 is the smallest value any case writes to int32LargestOf1. It reaches
                    ' labelRange8 as "2" after the call.
                    int32LargestOf1 = 2
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    textboxBall2.ForeColor = Color.Gold
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.Enabled = True
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.DodgerBlue
                    ' Box 8 ends labelled 2 while boxes 2–7 carry 50. The extra number is written
                    ' after the call so it is not replaced by the main range.
                    subShow7Balls(int32LargestOf6.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                Case Is = int32_CNL_Lotto
                    ' 45 Numbers , 1 Power Number
                    stringLotteryDisplayedName = "Netherlands Lotto"
                    int32LargestOf6 = 45
                    int32LargestOf1 = 6
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall2.ForeColor = Color.Gray
                    textboxBall3.ForeColor = Color.Gray
                    textboxBall4.ForeColor = Color.Gray
                    textboxBall5.ForeColor = Color.Gray
                    textboxBall6.ForeColor = Color.Gray
                    textboxBall7.ForeColor = Color.Gray
                    textboxBall8.ForeColor = Color.Gray
                    ' Box 7 was set Gray two lines up, together with the other boxes. This later
                    ' write leaves box 7 Black and boxes 2 to 6 and 8 Gray.
                    textboxBall7.ForeColor = Color.Black
                    ' Six numbers with largest 45 on boxes 2–7, and box 8 relabelled to 6 after
                    ' subShow7Balls.
                    subShow7Balls(int32LargestOf6.ToString)
                    labelRange8.Text = int32LargestOf1.ToString

                ' Seven numbers from one range with largest 49 on boxes 2–8.
                Case Is = int32_CCA_LottoMax
                    ' Single range 49 in int32LargestOf7. No label is rewritten after
                    ' subShow7Balls.
                    stringLotteryDisplayedName = "Canada LOTTO MAX"
                    int32LargestOf7 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.LimeGreen
                    textboxBall2.ForeColor = Color.LightGreen
                    textboxBall3.ForeColor = Color.LightGreen
                    textboxBall4.ForeColor = Color.LightGreen
                    textboxBall5.ForeColor = Color.LightGreen
                    textboxBall6.ForeColor = Color.LightGreen
                    textboxBall7.ForeColor = Color.LightGreen
                    textboxBall8.ForeColor = Color.LightGreen
                    textboxBall7.Enabled = True
                    textboxBall8.ForeColor = Color.LightGreen
                    subShow7Balls(int32LargestOf7.ToString)

                ' Seven numbers from one range with largest 55 on boxes 2–8.
                Case Is = int32_TX_TripleChance
                    ' 55 reaches subShow7Balls as "55". Boxes 2 to 8 are DarkOrange under a Blue
                    ' title.
                    stringLotteryDisplayedName = "Texas Triple Chance"
                    int32LargestOf7 = 55
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall2.ForeColor = Color.DarkOrange
                    textboxBall3.ForeColor = Color.DarkOrange
                    textboxBall4.ForeColor = Color.DarkOrange
                    textboxBall5.ForeColor = Color.DarkOrange
                    textboxBall6.ForeColor = Color.DarkOrange
                    textboxBall7.ForeColor = Color.DarkOrange
                    textboxBall8.ForeColor = Color.DarkOrange
                    subShow7Balls(int32LargestOf7.ToString)

                ' Seven numbers with largest 39 on boxes 2–8.
                Case Is = int32_CHR_Loto739
                    ' 39, the same int32LargestOf7 as int32_CFI_Lotto. Title Black, boxes Red.
                    stringLotteryDisplayedName = "Croatia LOTO7-39"
                    int32LargestOf7 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall2.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    subShow7Balls(int32LargestOf7.ToString)

                Case Is = int32_CDK_SaturdayLotto
                    stringLotteryDisplayedName = "Denmark Saturday Lotto"
                    int32LargestOf7 = 36
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.DeepPink
                    textboxBall4.ForeColor = Color.DeepPink
                    textboxBall5.ForeColor = Color.DeepPink
                    textboxBall6.ForeColor = Color.DeepPink
                    textboxBall7.ForeColor = Color.DeepPink
                    textboxBall8.ForeColor = Color.DeepPink
                    textboxBall7.Enabled = True
                    ' Box 2 is coloured after the Enabled line instead of first. Each of boxes 2
                    ' to 8 is written once, so all seven end DeepPink.
                    textboxBall2.ForeColor = Color.DeepPink

                    subShow7Balls(int32LargestOf7.ToString)

                ' Seven numbers with largest 45 on boxes 2–8.
                Case Is = int32_CAU_OzLotto
                    stringLotteryDisplayedName = "Australia Oz Lotto"
                    int32LargestOf7 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Green
                    textboxBall2.ForeColor = Color.Gold
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    ' Same Enabled reset as in the Swiss case, before box 7's Gold.
                    textboxBall7.Enabled = True
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold

                    subShow7Balls(int32LargestOf7.ToString)

                ' Seven numbers with largest 49 on boxes 2–8.
                Case Is = int32_CRU_Gosloto749
                    ' 49, the same int32LargestOf7 as int32_CCA_LottoMax. Boxes here are
                    ' DodgerBlue under a Red title.
                    stringLotteryDisplayedName = "Russia Gosloto 7/49"
                    int32LargestOf7 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall2.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.DodgerBlue
                    textboxBall4.ForeColor = Color.DodgerBlue
                    textboxBall5.ForeColor = Color.DodgerBlue
                    textboxBall6.ForeColor = Color.DodgerBlue
                    textboxBall7.ForeColor = Color.DodgerBlue
                    textboxBall8.ForeColor = Color.DodgerBlue
                    subShow7Balls(int32LargestOf7.ToString)

                Case Is = int32_CUA_SecondOfLuck
                    stringLotteryDisplayedName = "Ukraine Second of Luck"
                    ' The title is OrangeRed, the same colour given to boxes 5 and 6 below.
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.OrangeRed
                    textboxBall3.ForeColor = Color.LimeGreen
                    textboxBall4.ForeColor = Color.LimeGreen
                    textboxBall5.ForeColor = Color.OrangeRed
                    textboxBall6.ForeColor = Color.OrangeRed
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    ' Second of Luck assigns no int32LargestOfN field and gives subShow6Balls no
                    ' range of its own, so all six range labels are written by hand afterwards.
                    ' The colours pair the boxes as 3–4, 5–6 and 7–8. Each pair shows its range
                    ' only on the second box (24, 60 and 60), and the first box of each pair is
                    ' left blank.
                    subShow6Balls("")
                    labelRange3.Text = ""
                    labelRange4.Text = "24"
                    labelRange5.Text = ""
                    labelRange6.Text = "60"
                    labelRange7.Text = ""
                    labelRange8.Text = "60"

                Case Is = int32_EU_Euromillions
                    stringLotteryDisplayedName = "Europe Euromillions"
                    int32LargestOf5 = 50
                    ' int32LargestOf2 holds the range of the two extra numbers here. Pick 2 uses
                    ' the same field for its digit range, so each selection overwrites the other's
                    ' value.
                    int32LargestOf2 = 12
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Brown
                    textboxBall2.ForeColor = Color.Goldenrod
                    textboxBall3.ForeColor = Color.Goldenrod
                    textboxBall4.ForeColor = Color.Goldenrod
                    textboxBall5.ForeColor = Color.Goldenrod
                    textboxBall6.ForeColor = Color.Goldenrod
                    ' Same Enabled reset as the other seven-box cases that carry it. It comes
                    ' before box 7 is coloured Brown.
                    textboxBall7.Enabled = True
                    textboxBall7.ForeColor = Color.Brown
                    textboxBall8.ForeColor = Color.Brown
                    ' Five numbers with largest 50 in boxes 2–6 (Goldenrod) and two stars with
                    ' largest 12 in boxes 7 and 8 (Brown). Both star labels are written after
                    ' subShow7Balls so they read 12, not 50.
                    subShow7Balls(int32LargestOf5.ToString)
                    labelRange7.Text = int32LargestOf2.ToString
                    labelRange8.Text = int32LargestOf2.ToString

                Case Is = int32_EU_EuroJackpot
                    stringLotteryDisplayedName = "Europe Euro Jackpot"
                    int32LargestOf5 = 50
                    ' int32LargestOf2 gets 10 here for the two extra numbers. Both labelRange7 and
                    ' labelRange8 read it after the call and end as "10".
                    int32LargestOf2 = 10
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SaddleBrown
                    textboxBall2.ForeColor = Color.Peru
                    textboxBall3.ForeColor = Color.Peru
                    textboxBall4.ForeColor = Color.Peru
                    textboxBall5.ForeColor = Color.Peru
                    textboxBall6.ForeColor = Color.Peru
                    textboxBall7.ForeColor = Color.Brown
                    textboxBall8.ForeColor = Color.Brown
                    ' Euro Jackpot passes the literal "50" rather than int32LargestOf5, so the
                    ' main range shown does not follow that field. Both hold 50 at present and
                    ' have to be changed together. The two extra numbers, with largest 10, go in
                    ' boxes 7 and 8, coloured Brown against Peru for boxes 2–6.
                    subShow7Balls("50")
                    labelRange7.Text = int32LargestOf2.ToString
                    labelRange8.Text = int32LargestOf2.ToString

                ' 34 reaches subShow7Balls as "34". All seven boxes are Red under a Blue title.
                Case Is = int32_CNO_Lotto
                    stringLotteryDisplayedName = "Norway Lotto"
                    int32LargestOf7 = 34
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Blue
                    textboxBall3.ForeColor = Color.Red
                    textboxBall4.ForeColor = Color.Red
                    textboxBall5.ForeColor = Color.Red
                    textboxBall6.ForeColor = Color.Red
                    textboxBall7.ForeColor = Color.Red
                    textboxBall8.ForeColor = Color.Red
                    ' Box 2 is written last. Order has no effect, since each box is written once
                    ' and all end Red.
                    textboxBall2.ForeColor = Color.Red
                    subShow7Balls(int32LargestOf7.ToString)

                ' 35 with a DodgerBlue title and Gold boxes. As in the case above, box 2 is
                ' coloured after boxes 3 to 8.
                Case Is = int32_CSE_Lotto
                    stringLotteryDisplayedName = "Sweden Lotto"
                    int32LargestOf7 = 35
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.DodgerBlue
                    textboxBall3.ForeColor = Color.Gold
                    textboxBall4.ForeColor = Color.Gold
                    textboxBall5.ForeColor = Color.Gold
                    textboxBall6.ForeColor = Color.Gold
                    textboxBall7.ForeColor = Color.Gold
                    textboxBall8.ForeColor = Color.Gold
                    textboxBall2.ForeColor = Color.Gold
                    subShow7Balls(int32LargestOf7.ToString)

                ' Seven numbers with largest 39 on boxes 2–8.
                Case Is = int32_CFI_Lotto
                    stringLotteryDisplayedName = "Finland Lotto"
                    ' 39, the same value int32_CHR_Loto739 writes. Colours are a Black title with
                    ' OrangeRed boxes.
                    int32LargestOf7 = 39
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Black
                    textboxBall2.ForeColor = Color.OrangeRed
                    textboxBall3.ForeColor = Color.OrangeRed
                    textboxBall4.ForeColor = Color.OrangeRed
                    textboxBall5.ForeColor = Color.OrangeRed
                    textboxBall6.ForeColor = Color.OrangeRed
                    textboxBall7.ForeColor = Color.OrangeRed
                    textboxBall8.ForeColor = Color.OrangeRed
                    textboxBall8.ForeColor = Color.OrangeRed
                    subShow7Balls(int32LargestOf7.ToString)

                ' A six-number case placed after the seven-number ones. It goes back to
                ' int32LargestOf6 and subShow6Balls, and it does not colour box 2, which keeps the
                ' colour the last seven-number game gave it.
                Case Is = int32_CSG_TOTO649
                    stringLotteryDisplayedName = "Singapore TOTO 6/49"
                    int32LargestOf6 = 49
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.HotPink
                    textboxBall3.ForeColor = Color.Pink
                    textboxBall4.ForeColor = Color.Pink
                    textboxBall5.ForeColor = Color.Pink
                    textboxBall6.ForeColor = Color.Pink
                    textboxBall7.ForeColor = Color.Pink
                    textboxBall8.ForeColor = Color.Pink
                    subShow6Balls(int32LargestOf6.ToString)


                ' 45 with a Purple title and Orange boxes.
                Case Is = int32_CAU_Lotto645
                    stringLotteryDisplayedName = "Australia 6/45"
                    int32LargestOf6 = 45
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Purple
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    textboxBall8.ForeColor = Color.Orange
                    subShow6Balls(int32LargestOf6.ToString)


                ' 90 reaches subShow5Balls as "90". Boxes 3 to 7 are HotPink under a Red title.
                Case Is = int32_CGH_GhanaNatLottery
                    stringLotteryDisplayedName = "Ghana National Lottery 5/90"
                    ' Five numbers with largest 90, as in Hungary Lotto 5/90.
                    int32LargestOf5 = 90
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall3.ForeColor = Color.HotPink
                    textboxBall4.ForeColor = Color.HotPink
                    textboxBall5.ForeColor = Color.HotPink
                    textboxBall6.ForeColor = Color.HotPink
                    textboxBall7.ForeColor = Color.HotPink
                    subShow5Balls(int32LargestOf5.ToString)


                Case Is = int32_CCA_Banco
                    stringLotteryDisplayedName = "Canada Quebec Banco"
                    ' Banco uses all ten boxes, 1 to 10, each with largest 70, passed to
                    ' subShow10Balls as "70".
                    int32LargestOf10 = 70
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Red
                    textboxBall1.ForeColor = Color.Orange
                    textboxBall2.ForeColor = Color.Orange
                    textboxBall3.ForeColor = Color.Orange
                    textboxBall4.ForeColor = Color.Orange
                    textboxBall5.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    textboxBall6.ForeColor = Color.Orange
                    textboxBall7.ForeColor = Color.Orange
                    textboxBall8.ForeColor = Color.Orange
                    textboxBall9.ForeColor = Color.Orange
                    textboxBall10.ForeColor = Color.Orange
                    ' int32LargestOf10 is written only by the three ten-box cases, each just
                    ' before its own subShow10Balls call: 70 here and 80 in the next two.
                    subShow10Balls(int32LargestOf10.ToString)

                ' 80 is passed as "80". Boxes 1 to 10 are LimeGreen under a SlateBlue title.
                Case Is = int32_IN_QuickDraw
                    stringLotteryDisplayedName = "Indiana Quick Draw"
                    ' Ten boxes, 1 to 10, each with largest 80.
                    int32LargestOf10 = 80
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.SlateBlue
                    textboxBall1.ForeColor = Color.LimeGreen
                    textboxBall2.ForeColor = Color.LimeGreen
                    textboxBall3.ForeColor = Color.LimeGreen
                    textboxBall4.ForeColor = Color.LimeGreen
                    textboxBall5.ForeColor = Color.LimeGreen
                    textboxBall6.ForeColor = Color.LimeGreen
                    textboxBall7.ForeColor = Color.LimeGreen
                    textboxBall8.ForeColor = Color.LimeGreen
                    textboxBall9.ForeColor = Color.LimeGreen
                    textboxBall10.ForeColor = Color.LimeGreen
                    subShow10Balls(int32LargestOf10.ToString)

                ' Moccasin boxes under a Brown title. Apart from the name and colours it is the
                ' same as the case above.
                Case Is = int32_WA_DailyKeno
                    stringLotteryDisplayedName = "Washington Daily Keno"
                    ' Same shape as Indiana Quick Draw: ten boxes with largest 80.
                    int32LargestOf10 = 80
                    labelTitle.Text = stringLotteryDisplayedName
                    labelTitle.ForeColor = Color.Brown
                    textboxBall1.ForeColor = Color.Moccasin
                    textboxBall2.ForeColor = Color.Moccasin
                    textboxBall3.ForeColor = Color.Moccasin
                    textboxBall4.ForeColor = Color.Moccasin
                    textboxBall5.ForeColor = Color.Moccasin
                    textboxBall6.ForeColor = Color.Moccasin
                    textboxBall7.ForeColor = Color.Moccasin
                    textboxBall8.ForeColor = Color.Moccasin
                    textboxBall9.ForeColor = Color.Moccasin
                    textboxBall10.ForeColor = Color.Moccasin
                    subShow10Balls(int32LargestOf10.ToString)

                ' Unlike the three other rows that call subDisplayLottra, this one is not in the
                ' test after End Select, so buttonGenNums is enabled after it.
                Case Is = int32_XX_Pick_2_3_4_5
                    labelTitle.ForeColor = Color.LimeGreen
                    labelTitle.Text = "Lottra Pick 2, 3, 4, 5"
                    ' Category entries set labelTitle directly and never assign
                    ' stringLotteryDisplayedName or any range field. Those keep the values of the
                    ' previous game.
                    subDisplayLottra()
                ' No box colours or range fields are written here. Only the title text and colour
                ' change before subDisplayLottra runs.
                Case Is = int32_US_StateLotteries
                    labelTitle.ForeColor = Color.LimeGreen
                    labelTitle.Text = "Lottra U.S. State Lotteries"
                    subDisplayLottra()
                ' Same shape as the row above: title text, LimeGreen title colour, then
                ' subDisplayLottra.
                Case Is = int32_US_MultiStateLotteries
                    labelTitle.ForeColor = Color.LimeGreen
                    labelTitle.Text = "Lottra Multi-State Lotteries"
                    subDisplayLottra()
                ' Last entry in the Select. Any index not matched by this or an earlier Case falls
                ' through with no game settings written.
                Case Is = int32_World_Lotteries
                    labelTitle.ForeColor = Color.LimeGreen
                    labelTitle.Text = "Lottra World Lotteries"
                    subDisplayLottra()
            End Select
        End If
        ' Only these three category indices turn number generation off. Every other index turns it
        ' on, including one that matched no Case above.
        If int32LottoType = int32_US_StateLotteries Or int32LottoType = int32_US_MultiStateLotteries Or int32LottoType = int32_World_Lotteries Then
            ' A disabled button cannot be clicked, so after one of these three rows no generation
            ' can start from buttonGenNums until a later click enables it again.
            buttonGenNums.Enabled = False
        Else
            ' Runs on every other click and undoes a disable left by a category row.
            buttonGenNums.Enabled = True
        End If
        ' Hidden on every click, whichever entry was chosen, including category entries.
        labelSimpleInstructions.Visible = False
    End Sub

#End Region

#End Region

End Class

End Namespace
