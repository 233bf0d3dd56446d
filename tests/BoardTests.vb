<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Parallelization is off because the tests share the current directory, the img files and the
''' My.Forms instances. A card jpg's width is its name, so the width of a slot's picture tells which
''' file it shows.
''' </summary>
Public Class BoardTests

    <Fact>
    Public Sub CardBoardAndVoiceOpen()
        ' Voice reads Card under the current directory.
        NewWorkingFolder()
        Using board As New CardBoardForm(), voice As New Voice()
            board.Show()
            voice.Show()
            Assert.True(board.Visible)
            Assert.True(voice.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EndHidesTheBoardAndStartShowsItAgain()
        ' These are the default instances, so Button1 of スタート shows this same CardBoardForm.
        Dim forms = つたえよう.My.MyProject.Forms
        forms.スタート.Show()
        forms.スタート.Button1.PerformClick()
        Dim board As CardBoardForm = forms.CardBoardForm
        Assert.True(board.Visible)
        Assert.False(forms.スタート.Visible)
        ' Category button 2 sets card_select_1 to 3, then Command2 hides the board and shows スタート.
        board.Command3(2).PerformClick()
        board.Command2.PerformClick()
        Assert.False(board.Visible)
        Assert.True(forms.スタート.Visible)
        forms.スタート.Button1.PerformClick()
        ' The instance is the same and the choice is kept, so hiding did not make a new board.
        Assert.Same(board, forms.CardBoardForm)
        Assert.True(board.Visible)
        Assert.Equal(3S, board.card_select_1)
        forms.スタート.Dispose()
        board.Dispose()
    End Sub

    <Fact>
    Public Sub PanelsLoadCardsByCategoryAndBlock()
        Using board As CardBoardForm = OpenBoard()
            ' A name's digits are category, block and place, so both panels start at category 1,
            ' block 1.
            Assert.Equal({111, 112, 113}, Widths(board.Image1, 3))
            Assert.Equal({111, 112, 113}, Widths(board.Image2, 3))
            ' Category button 2 loads category 3 into Image1 only, and the other category buttons
            ' go back to the system colour.
            board.Command3(2).PerformClick()
            Assert.Equal({311, 312, 313}, Widths(board.Image1, 3))
            Assert.All({0, 1, 3, 4}, Sub(i) Assert.Equal(SystemColors.Control, board.Command3(CShort(i)).BackColor))
            ' Block button 3 loads block 4, and the absent img342 leaves the middle slot empty.
            board.Command1(3).PerformClick()
            Assert.Equal({341, 0, 343}, Widths(board.Image1, 3))
            Assert.Equal({111, 112, 113}, Widths(board.Image2, 3))
            ' img342.jpg is missing: its slot is empty and a click on it does nothing.
            Click(board.Image1(1))
            Assert.Null(board.Img2.Image)
            Assert.Equal(0S, board.card_list_no)
        End Using
    End Sub

    <Fact>
    Public Sub PickingACardShowsItAndAddsItToTheLine()
        Using board As CardBoardForm = OpenBoard()
            ' Command4_(2) sets Image2 to category 3. Keys 1 to 3 pick Image1's slots and keys 4
            ' to 6 pick Image2's, so key 6 adds 313.
            board.Command4_(2).PerformClick()
            Click(board.Image1(0))
            Assert.Same(board.Image1(0).Image, board.Img2.Image)
            Press(board, "6"c)
            Assert.Same(board.Image2(2).Image, board.Img2.Image)
            Assert.Equal({"111", "313", "", "", ""}, board.card)
            Assert.Equal({111, 313, 0, 0, 0}, Widths(board.Image6, 5))
        End Using
    End Sub

    <Fact>
    Public Sub TrimAndClearTheLine()
        Using board As CardBoardForm = OpenBoard()
            ' Command4 drops the newest card, and Command5 empties the line and its count.
            Press(board, "1"c)
            Press(board, "2"c)
            board.Command4.PerformClick()
            Assert.Equal({"111", "", "", "", ""}, board.card)
            Assert.Equal({111, 0, 0, 0, 0}, Widths(board.Image6, 5))
            Press(board, "3"c)
            board.Command5.PerformClick()
            Assert.Equal(0S, board.card_list_no)
            Assert.Equal({"", "", "", "", ""}, board.card)
            Assert.Equal({0, 0, 0, 0, 0}, Widths(board.Image6, 5))
        End Using
    End Sub

    <Fact>
    Public Sub LineAddsARepeatOnceKeepsTheNewestFiveAndIgnoresTrimWhenEmpty()
        Using board As CardBoardForm = OpenBoard()
            board.Command4.PerformClick()
            Assert.Equal(0S, board.card_list_no)
            board.Command4_(2).PerformClick()
            ' The keys give 111, 111, 112, 113, 311, 312 and 313, and only the newest five stay.
            For Each key As Char In "1123456"
                Press(board, key)
            Next
            Assert.Equal(5S, board.card_list_no)
            Assert.Equal({"112", "113", "311", "312", "313"}, board.card)
            Assert.Equal({112, 113, 311, 312, 313}, Widths(board.Image6, 5))
        End Using
    End Sub

    <Fact>
    Public Sub ReplayPlaysTheLineAndLeavesIt()
        Using board As CardBoardForm = OpenBoard()
            ' wav113 is missing: replay skips it and plays the rest.
            For Each name As Integer In {111, 112}
                MakeWav(IO.Path.Combine(board.wavPath, "wav" & name & ".wav"))
            Next
            ' Key 9 picks no card, and replay leaves the line of three and its count as they were.
            For Each key As Char In "1239"
                Press(board, key)
            Next
            board.Button1.PerformClick()
            Assert.Equal(3S, board.card_list_no)
            Assert.Equal({"111", "112", "113", "", ""}, board.card)
        End Using
    End Sub

    <Fact>
    Public Sub PrintingDrawsTheLineOnThePage()
        Using board As CardBoardForm = OpenBoard()
            For Each key As Char In "12345"
                Press(board, key)
            Next
            ' This is taken before printing, so PDFs already in the folder are skipped.
            Dim since As Date = Date.Now
            board.PrintDocument1.DefaultPageSettings.Landscape = True
            board.PrintDocument1.Print()
            ' The cards are drawn from (50, 200), 1.5 times their slot's size and 30 apart, in
            ' hundredths of an inch.
            Dim page As Bitmap = PrintedPage(since)
            ' A 100 by 80 slot gives w = 150 and y = 260, the middle of the card row. The x points
            ' are 125, the first card's middle, and 50 + 180 * 4 + 145 = 915, just inside the
            ' fifth card's right edge at 920.
            Dim w As Double = board.Image6(0).Width * 1.5
            Dim y As Integer = CInt(200 + board.Image6(0).Height * 0.75)
            For Each x As Double In {50 + w / 2, 50 + (w + 30) * 4 + w - 5}
                Assert.InRange(CInt(x), 0, page.Width - 1)
                Dim card As Color = page.GetPixel(CInt(x), y)
                Assert.True(card.R > 200 AndAlso card.G < 60 AndAlso card.B < 60, card.ToString())
            Next
            ' The cards end at 1.5 times the slot's height, so 1.6 times is blank paper.
            Dim below As Color = page.GetPixel(CInt(50 + w / 2), CInt(200 + board.Image6(0).Height * 1.6))
            Assert.True(below.R > 200 AndAlso below.G > 200 AndAlso below.B > 200, below.ToString())
        End Using
    End Sub
End Class
