''' <summary>
''' Pictures made for the tests, and the clicks and keys that a person gives the forms.
''' </summary>
Friend Module TestData

    ''' <summary>
    ''' Writes a red jpg of the given size; the board's cards are w wide, where w is the card's
    ''' name, so a loaded picture tells which file it came from.
    ''' </summary>
    Public Sub MakeJpg(ByVal path As String, ByVal w As Integer, ByVal h As Integer)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        Using picture As New Bitmap(w, h)
            Using g As Graphics = Graphics.FromImage(picture)
                g.Clear(Color.Red)
            End Using
            picture.Save(path, Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    ''' <summary>
    ''' Writes a wav of a tenth of a second's silence: PCM, 8000 Hz, 16 bits, mono.
    ''' </summary>
    Public Sub MakeWav(ByVal path As String)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        Using wav As New IO.BinaryWriter(IO.File.Create(path))
            wav.Write(Text.Encoding.ASCII.GetBytes("RIFF"))
            wav.Write(36 + 1600)
            wav.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            wav.Write(16)
            wav.Write(1S)       ' PCM
            wav.Write(1S)       ' mono
            wav.Write(8000)
            wav.Write(16000)    ' bytes a second
            wav.Write(2S)       ' bytes a sample
            wav.Write(16S)      ' bits a sample
            wav.Write(Text.Encoding.ASCII.GetBytes("data"))
            wav.Write(1600)
            wav.Write(New Byte(1599) {})
        End Using
    End Sub

    ''' <summary>
    ''' Makes img111 to img113, img311 to img313, img341 and img343 (not img342) beside the
    ''' program, where the board reads them, and opens the board.
    ''' </summary>
    Public Function OpenBoard() As CardBoardForm
        Dim img As String = IO.Path.Combine(つたえよう.My.Application.Info.DirectoryPath, "img")
        For Each name As Integer In {111, 112, 113, 311, 312, 313, 341, 343}
            MakeJpg(IO.Path.Combine(img, "img" & name & ".jpg"), name, 20)
        Next
        Dim board As New CardBoardForm()
        board.Show()
        Return board
    End Function

    ''' <summary>
    ''' The width of the picture in each of the first count slots, 0 where a slot is empty.
    ''' </summary>
    Public Function Widths(ByVal slots As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray, ByVal count As Short) As Integer()
        Return Enumerable.Range(0, count).Select(Function(i) If(slots(CShort(i)).Image Is Nothing, 0, slots(CShort(i)).Image.Width)).ToArray()
    End Function

    Public Sub Click(ByVal control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Press(ByVal form As Form, ByVal key As Char)
        Raise(form, "OnKeyPress", New KeyPressEventArgs(key))
    End Sub

    Private Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    ''' <summary>
    ''' Waits for the PDF printer to write a page into ~/PDF after since, and reads the page at
    ''' 100 dpi, one pixel a hundredth of an inch, through pdftoppm.
    ''' </summary>
    Public Function PrintedPage(ByVal since As Date) As Bitmap
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim png As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        For tries As Integer = 1 To 60
            Threading.Thread.Sleep(500)
            If Not IO.Directory.Exists(folder) Then Continue For
            Dim pdf As String = IO.Directory.GetFiles(folder, "*.pdf").FirstOrDefault(Function(f) IO.File.GetLastWriteTime(f) >= since)
            If pdf Is Nothing Then Continue For
            Using pdftoppm As Process = Process.Start("pdftoppm", "-r 100 -png -singlefile """ & pdf & """ """ & png & """")
                pdftoppm.WaitForExit()
                If pdftoppm.ExitCode = 0 Then Return New Bitmap(png & ".png")
            End Using
        Next
        Throw New TimeoutException("No printed page in " & folder)
    End Function

    ''' <summary>
    ''' A new empty folder made the working folder, as Voice reads Card under it.
    ''' </summary>
    Public Function NewWorkingFolder() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "Card"))
        Environment.CurrentDirectory = folder
        Return folder
    End Function
End Module
