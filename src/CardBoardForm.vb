' Builds a line of up to five picture cards and speaks it aloud. Two identical pickers, each with
' a category row and a subcategory row, fill three card boxes apiece from image files named after
' the current selection. Choosing a card by click or digit key shows it large, plays its sound and
' appends it to the line. The fields card_select_1/2 and card_selectB_1/2 hold the left and right
' selections, and image and wav names are built from them, so a category click resets the
' subcategory to 1 before reloading the boxes. list_card is the one path that adds to the line,
' keeping the Image6 boxes, the card() keys and card_list_no in step for the delete, clear,
' play-all and print handlers.
Partial Friend Class CardBoardForm
    Inherits System.Windows.Forms.Form
    Dim inport As Short

    '選択されたカード(1)　行動
    Public card_select_1 As Short
    ''' <summary>
    ''' Left subcategory, 1 to 8 from the Command1 row. With card_select_1 (1 to 5 from Command3),
    ''' it forms the first two digits of every left-panel image and wav name.
    ''' </summary>
    Public card_select_2 As Short

    ''' <summary>
    ''' Right-panel counterparts of the left selection: category from the Command4_ row and
    ''' subcategory from the Command2_ row. They drive the Image2 boxes.
    ''' </summary>
    Public card_selectB_1 As Short
    Public card_selectB_2 As Short

    'カードリスト
    Public card_list_no As Short
    ''' <summary>
    ''' Five keys, indexes 0 to 4, matching the boxes Image6(0) to Image6(4). Only the first
    ''' card_list_no entries hold cards. Each key is a three-digit name such as 231, which playback
    ''' turns into wav231.wav.
    ''' </summary>
    Public card(4) As String
    ''' <summary>
    ''' Key of the card just chosen, set before list_card runs. list_card copies it into card() and
    ''' empties it once the card is actually added.
    ''' </summary>
    Public card_fname As String

    Public _selectionGroup As Short
    Public strAppPath As String
    ''' <summary>
    ''' imgPath and wavPath are the img and wav folders beside the executable, each ending in a
    ''' separator so a file name can be appended directly.
    ''' </summary>
    Public imgPath As String
    Public wavPath As String
    ''' <summary>
    ''' Puts both pickers on category 1, subcategory 1, empties the line and the large view, then
    ''' loads cards 111 to 113 into both panels to match that starting selection.
    ''' </summary>
    Private Sub つたえよう画面_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        strAppPath = My.Application.Info.DirectoryPath
        ' Paths below are built by plain concatenation, so strAppPath must end in the system's
        ' separator.
        If Strings.Right(strAppPath, 1) <> IO.Path.DirectorySeparatorChar Then strAppPath = strAppPath & IO.Path.DirectorySeparatorChar
        imgPath = strAppPath & "img" & IO.Path.DirectorySeparatorChar
        wavPath = strAppPath & "wav" & IO.Path.DirectorySeparatorChar
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        card_select_1 = 1
        ' The pink colour marks the selected button of a row. Command3(0) and Command1(0) start
        ' selected because both left selections start at 1.
        Command3(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        ' Both category rows take their captions from the same five settings, so the left and
        ' right pickers offer the same categories.
        Command3(0).Text = My.Settings.select1_0
        Command3(1).Text = My.Settings.select1_1
        Command3(2).Text = My.Settings.select1_2
        Command3(3).Text = My.Settings.select1_3
        Command3(4).Text = My.Settings.select1_4

        card_select_2 = 1
        Command1(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        card_selectB_1 = 1

        Command4_(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        Command4_(0).Text = My.Settings.select1_0
        Command4_(1).Text = My.Settings.select1_1
        Command4_(2).Text = My.Settings.select1_2
        Command4_(3).Text = My.Settings.select1_3
        Command4_(4).Text = My.Settings.select1_4
        card_selectB_2 = 1
        Command2_(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        ' Empties the line. card() and Image6 are cleared together so that index i of each
        ' describes the same card.
        card_list_no = 0
        card_fname = ""
        card(0) = ""
        card(1) = ""
        card(2) = ""
        card(3) = ""
        card(4) = ""
        Img2.Image = Nothing
        Image6(0).Image = Nothing
        Image6(1).Image = Nothing
        Image6(2).Image = Nothing
        Image6(3).Image = Nothing
        Image6(4).Image = Nothing

        Image1(0).Image = Nothing
        Image1(1).Image = Nothing
        Image1(2).Image = Nothing

        Image2(0).Image = Nothing
        Image2(1).Image = Nothing
        Image2(2).Image = Nothing
        ' A missing or unreadable image leaves its box at Nothing instead of stopping the load.
        ' The Nothing checks in the key and click handlers then ignore that card, which is why the
        ' boxes are cleared first.
        On Error Resume Next
        Image1(0).Image = System.Drawing.Image.FromFile(imgPath & "img111.jpg")
        Image1(1).Image = System.Drawing.Image.FromFile(imgPath & "img112.jpg")
        Image1(2).Image = System.Drawing.Image.FromFile(imgPath & "img113.jpg")

        Image2(0).Image = System.Drawing.Image.FromFile(imgPath & "img111.jpg")
        Image2(1).Image = System.Drawing.Image.FromFile(imgPath & "img112.jpg")
        Image2(2).Image = System.Drawing.Image.FromFile(imgPath & "img113.jpg")
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Only a close started by the user, such as the title-bar button or Alt+F4, is cancelled, so
    ''' the form stays alive to be shown again. Closes for other reasons, such as application exit
    ''' or Windows shutdown, go through.
    ''' </summary>
    Private Sub つたえよう画面_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Select Case eventArgs.CloseReason
            Case System.Windows.Forms.CloseReason.UserClosing
                eventArgs.Cancel = True
        End Select
    End Sub

    ''' <summary>
    ''' Keyboard path to the card boxes. Digits 1 to 3 choose the left panel's cards, 4 to 6 the
    ''' right panel's, and 9 plays the line, each doing what the matching click handler does.
    ''' </summary>
    Private Sub つたえよう画面_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Dim KeyChar As String
        KeyChar = Chr(KeyAscii)
        ' The one-character string is compared with numbers, so VB converts it: the key "2"
        ' matches Case 2.
        Select Case KeyChar
            Case 1
                If Image1(0).Image IsNot Nothing Then
                    Img2.Image = Image1(0).Image
                    ' Shorts concatenated as text. With left category 2 and subcategory 3, key 1
                    ' gives card_fname "231" and plays wav231.wav.
                    card_fname = card_select_1 & card_select_2 & "1"
                    On Error Resume Next
                    ' Background play returns immediately, so the card is added to the line while
                    ' its sound is still playing.
                    If IO.File.Exists(wavPath & "wav" & card_fname & ".wav") Then My.Computer.Audio.Play(wavPath & "wav" & card_fname & ".wav", AudioPlayMode.Background)
                    On Error GoTo 0
                    Call list_card()
                End If

            Case 2
                If Image1(1).Image IsNot Nothing Then
                    Img2.Image = Image1(1).Image
                    card_fname = card_select_1 & card_select_2 & "2"
                    On Error Resume Next
                    If IO.File.Exists(wavPath & "wav" & card_fname & ".wav") Then My.Computer.Audio.Play(wavPath & "wav" & card_fname & ".wav", AudioPlayMode.Background)
                    On Error GoTo 0
                    Call list_card()
                End If
            Case 3
                If Image1(2).Image IsNot Nothing Then
                    Img2.Image = Image1(2).Image
                    card_fname = card_select_1 & card_select_2 & "3"
                    On Error Resume Next
                    If IO.File.Exists(wavPath & "wav" & card_fname & ".wav") Then My.Computer.Audio.Play(wavPath & "wav" & card_fname & ".wav", AudioPlayMode.Background)
                    On Error GoTo 0
                    Call list_card()
                End If

            Case 4
                If Image2(0).Image IsNot Nothing Then
                    Img2.Image = Image2(0).Image
                    ' Right-panel keys build the name from the B selections. Key 4 picks box 0, so
                    ' the last digit is 1, as with key 1 on the left.
                    card_fname = card_selectB_1 & card_selectB_2 & "1"
                    On Error Resume Next
                    If IO.File.Exists(wavPath & "wav" & card_fname & ".wav") Then My.Computer.Audio.Play(wavPath & "wav" & card_fname & ".wav", AudioPlayMode.Background)
                    On Error GoTo 0
                    Call list_card()
                End If

            Case 5
                If Image2(1).Image IsNot Nothing Then
                    Img2.Image = Image2(1).Image
                    card_fname = card_selectB_1 & card_selectB_2 & "2"
                    On Error Resume Next
                    If IO.File.Exists(wavPath & "wav" & card_fname & ".wav") Then My.Computer.Audio.Play(wavPath & "wav" & card_fname & ".wav", AudioPlayMode.Background)
                    On Error GoTo 0
                    Call list_card()
                End If

            Case 6
                If Image2(2).Image IsNot Nothing Then
                    Img2.Image = Image2(2).Image
                    card_fname = card_selectB_1 & card_selectB_2 & "3"
                    On Error Resume Next
                    If IO.File.Exists(wavPath & "wav" & card_fname & ".wav") Then My.Computer.Audio.Play(wavPath & "wav" & card_fname & ".wav", AudioPlayMode.Background)
                    On Error GoTo 0
                    Call list_card()
                End If

            Case 9
                Dim i As Short
                ' Plays the line oldest first. WaitToComplete makes each sound finish before the
                ' next starts, holding the form until the last one ends. A file that fails to play
                ' is skipped and the loop goes on.
                For i = 0 To card_list_no - 1
                    On Error Resume Next
                    My.Computer.Audio.Play(wavPath & "wav" & card(i) & ".wav", AudioPlayMode.WaitToComplete)
                    On Error GoTo 0
                Next

            Case Else
        End Select
        ' KeyAscii is never changed, so the key goes back unchanged and Handled is set only for a
        ' character whose code is 0.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Choosing a left category resets the subcategory to 1 and loads that category's first three
    ''' cards. For example, category 3 loads img311, img312 and img313.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        Dim Index As Short = Command3.GetIndex(eventSender)
        card_select_1 = Index + 1
        ' Unselected category buttons take the system colour Control, so they follow the
        ' Windows theme. The literal colours here are in BGR order.
        Command3(0).BackColor = System.Drawing.SystemColors.Control
        Command3(1).BackColor = System.Drawing.SystemColors.Control
        Command3(2).BackColor = System.Drawing.SystemColors.Control
        Command3(3).BackColor = System.Drawing.SystemColors.Control
        Command3(4).BackColor = System.Drawing.SystemColors.Control
        ' Only the clicked button keeps the highlight.
        Command3(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        card_select_2 = 1
        ' The subcategory row is repainted light yellow and its first button highlighted, matching
        ' card_select_2 = 1 above.
        Command1(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(1).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(2).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(3).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(4).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(5).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(6).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(7).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        ' The boxes are emptied before loading so a missing file leaves Nothing rather than the
        ' previous category's picture.
        Image1(0).Image = Nothing
        Image1(1).Image = Nothing
        Image1(2).Image = Nothing
        On Error Resume Next
        ' Name pattern: img, then the category digit, then 11, 12 or 13 for the three cards of
        ' subcategory 1.
        Image1(0).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_select_1 & "11.jpg")
        Image1(1).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_select_1 & "12.jpg")
        Image1(2).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_select_1 & "13.jpg")
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Right-panel copy of Command3_Click, driving card_selectB_1, the Command2_ row and the Image2
    ''' boxes.
    ''' </summary>
    Private Sub Command4__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command4_.Click
        Dim Index As Short = Command4_.GetIndex(sender)
        card_selectB_1 = Index + 1
        Command4_(0).BackColor = System.Drawing.SystemColors.Control
        Command4_(1).BackColor = System.Drawing.SystemColors.Control
        Command4_(2).BackColor = System.Drawing.SystemColors.Control
        Command4_(3).BackColor = System.Drawing.SystemColors.Control
        Command4_(4).BackColor = System.Drawing.SystemColors.Control
        Command4_(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        card_selectB_2 = 1
        Command2_(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(1).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(2).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(3).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(4).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(5).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(6).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(7).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        Image2(0).Image = Nothing
        Image2(1).Image = Nothing
        Image2(2).Image = Nothing
        On Error Resume Next
        Image2(0).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_selectB_1 & "11.jpg")
        Image2(1).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_selectB_1 & "12.jpg")
        Image2(2).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_selectB_1 & "13.jpg")
        On Error GoTo 0

    End Sub

    ''' <summary>
    ''' Choosing a left subcategory keeps the category and reloads the three cards. For example,
    ''' category 2 with button index 4 gives card_select_2 = 5 and files img251 to img253.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Index As Short = Command1.GetIndex(eventSender)
        Command1(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(1).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(2).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(3).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(4).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(5).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(6).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(7).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command1(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        card_select_2 = Index + 1
        Image1(0).Image = Nothing
        Image1(1).Image = Nothing
        Image1(2).Image = Nothing
        On Error Resume Next
        Image1(0).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_select_1 & card_select_2 & "1.jpg")
        Image1(1).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_select_1 & card_select_2 & "2.jpg")
        Image1(2).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_select_1 & card_select_2 & "3.jpg")

        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Right-panel copy of Command1_Click, reloading Image2 from card_selectB_1 and the new
    ''' card_selectB_2.
    ''' </summary>
    Private Sub Command2__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2_.Click
        Dim Index As Short = Command2_.GetIndex(sender)
        Command2_(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(1).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(2).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(3).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(4).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(5).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(6).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(7).BackColor = System.Drawing.ColorTranslator.FromOle(&HCCFFFF) '明るい黄色
        Command2_(Index).BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0FF)
        card_selectB_2 = Index + 1
        Image2(0).Image = Nothing
        Image2(1).Image = Nothing
        Image2(2).Image = Nothing
        On Error Resume Next
        Image2(0).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_selectB_1 & card_selectB_2 & "1.jpg")
        Image2(1).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_selectB_1 & card_selectB_2 & "2.jpg")
        Image2(2).Image = System.Drawing.Image.FromFile(imgPath & "img" & card_selectB_1 & card_selectB_2 & "3.jpg")
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' Hides the form instead of closing it, so its line and selections remain when it is shown
    ''' again, and shows the スタート form.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Hide()
        スタート.Show()
    End Sub

    ''' <summary>
    ''' Click path for a left card, with the same checks, sound and list_card call as keys 1 to 3.
    ''' </summary>
    Private Sub Image1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image1.Click
        Dim Index As Short = Image1.GetIndex(eventSender)
        If Image1(Index).Image Is Nothing Then Exit Sub
        ' A missing wav is not played, since a background player may raise its error on another
        ' thread; other errors are ignored only while showing and playing, so the card is still
        ' added to the line.
        On Error Resume Next
        Img2.Image = Image1(Index).Image
        ' + binds tighter than &, so Index + 1 is added first. Box 2 with selections 1 and 4 gives
        ' "143".
        card_fname = card_select_1 & card_select_2 & Index + 1
        If IO.File.Exists(wavPath & "wav" & card_fname & ".wav") Then My.Computer.Audio.Play(wavPath & "wav" & card_fname & ".wav", AudioPlayMode.Background)
        On Error GoTo 0
        Call list_card()

    End Sub

    ''' <summary>
    ''' Same as Image1_Click for the right panel, keyed by the B selections.
    ''' </summary>
    Private Sub Image2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image2.Click
        Dim Index As Short = Image2.GetIndex(eventSender)
        If Image2(Index).Image Is Nothing Then Exit Sub
        On Error Resume Next
        Img2.Image = Image2(Index).Image
        card_fname = card_selectB_1 & card_selectB_2 & Index + 1
        If IO.File.Exists(wavPath & "wav" & card_fname & ".wav") Then My.Computer.Audio.Play(wavPath & "wav" & card_fname & ".wav", AudioPlayMode.Background)
        On Error GoTo 0
        Call list_card()
    End Sub

    ''' <summary>
    ''' Removes the last card of the line and does nothing on an empty line. The count is lowered
    ''' first so that it indexes the last filled slot: with 3 cards it becomes 2, and slot 2 is
    ''' cleared.
    ''' </summary>
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        If card_list_no = 0 Then Exit Sub
        card_list_no = card_list_no - 1
        Image6(card_list_no).Image = Nothing
        card(card_list_no) = ""
    End Sub

    ''' <summary>
    ''' Clears the whole line. The large view Img2 keeps its picture.
    ''' </summary>
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        card_list_no = 0
        Image6(0).Image = Nothing
        Image6(1).Image = Nothing
        Image6(2).Image = Nothing
        Image6(3).Image = Nothing
        Image6(4).Image = Nothing
        card(0) = ""
        card(1) = ""
        card(2) = ""
        card(3) = ""
        card(4) = ""

    End Sub

    ''' <summary>
    ''' Appends the card now in Img2, with its key in card_fname, to the line. Every key and click
    ''' handler comes through here.
    ''' </summary>
    Private Sub list_card()
        ' An empty line takes the card with no comparison.
        If card_list_no = 0 Then
            Image6(card_list_no).Image = Img2.Image
            card(0) = card_fname
            card_fname = ""
            card_list_no = card_list_no + 1
        ElseIf Not Image6(card_list_no - 1).Image.Equals(Img2.Image) Then
            ' A full line scrolls: each card moves one slot left, the oldest is dropped and the
            ' new card takes slot 4. The line A B C D E plus F becomes B C D E F, and the count
            ' stays 5.
            If card_list_no = 5 Then
                Image6(0).Image = Image6(1).Image
                Image6(1).Image = Image6(2).Image
                Image6(2).Image = Image6(3).Image
                Image6(3).Image = Image6(4).Image
                Image6(4).Image = Img2.Image
                card(0) = card(1)
                card(1) = card(2)
                card(2) = card(3)
                card(3) = card(4)
                card(4) = card_fname
                card_fname = ""
            Else
                ' Otherwise the card goes into the first free slot, the one numbered by the count,
                ' which then grows by one.
                Image6(card_list_no).Image = Img2.Image
                card(card_list_no) = card_fname
                card_fname = ""
                card_list_no = card_list_no + 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same playback as key 9: each card's wav in line order, one after another, with failures
    ''' skipped.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Short
        For i = 0 To card_list_no - 1
            On Error Resume Next
            My.Computer.Audio.Play(wavPath & "wav" & card(i) & ".wav", AudioPlayMode.WaitToComplete)
            On Error GoTo 0
        Next
    End Sub

    ''' <summary>
    ''' Draws one page: the date at the top, the form's title in small type lower right, and the
    ''' line's cards side by side at 1.5 times the on-screen box size.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim d As String
        ' Every printed card uses the size of Image6(0) scaled by 1.5; a 100 by 80 box prints as
        ' 150 by 120.
        Dim p_width As Integer = CInt(Image6(0).Width * 1.5)
        Dim p_height As Integer = CInt(Image6(0).Height * 1.5)
        Dim printDate As Date = Now '現在の日付と時刻を取得します
        ' Month and day numbers each followed by 月 and 日, then the weekday name as WeekdayName
        ' returns it for the current culture.
        d = Month(printDate) & "月  " & Day(printDate) & "日  " & WeekdayName(Weekday(printDate, vbSunday))

        ' Each page creates its own fonts, so they are disposed as soon as their text is drawn.
        Dim Font As New Font("ＭＳ ゴシック", 30)
        e.Graphics.DrawString(d, Font, Brushes.Black, 80, 100)
        Font.Dispose()

        Dim Font2 As New Font("ＭＳ ゴシック", 12)
        e.Graphics.DrawString("つたえよう", Font2, Brushes.Black, 1000, 700)
        Font2.Dispose()
        If card_list_no <> 0 Then

            For i As Short = 0 To card_list_no - 1

                ' Card i is drawn at x = 50 + (p_width + 30) * i, y = 200. With p_width 150, five
                ' cards start at x 50, 230, 410, 590 and 770.
                e.Graphics.DrawImage(Image6(i).Image, 20 + (p_width + 30) * i + 30, 200, p_width, p_height)
            Next
        End If
    End Sub


    ''' <summary>
    ''' Refuses to print an empty line. Otherwise it sets landscape and lets the user pick a
    ''' printer; only on OK does it open the preview, whose output comes from PrintPage.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If card_list_no = 0 Then
            MessageBox.Show("印刷する画像がありません")
            Exit Sub
        End If
        PrintDocument1.DefaultPageSettings.Landscape = True '印刷を横にする
        PrintPreviewDialog1.Document = PrintDocument1 '印刷イベント教えてます
        PrintDialog1.Document = PrintDocument1
        ' Cancelling the print dialog ends here, and no preview is shown.
        If PrintDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Img2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Img2.Click

    End Sub


End Class
