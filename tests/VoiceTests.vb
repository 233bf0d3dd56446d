''' <summary>
''' Builds a Card folder in a fresh working folder and checks how Voice reads it. The folders under
''' Card become the sets in LstCard, and a chosen set's folders 1, 2 and 3 fill LBox1, LBox2 and
''' LBox3 with thumbnails: three, one and one for animals. Thumbnails keep the picture's shape
''' inside the box. A 400 by 300 picture in a 194 by 94 box scales by 94/300 to 125 by 94, and a 300
''' by 600 one scales to 47 by 94. In a 300 by 400 box the width limits the first to 300 by 225.
''' Button2 leaves the form disposed.
''' </summary>
Public Class VoiceTests

    <Fact>
    Public Sub VoiceListsSetsAndFillsColumnsWithThumbnails()
        Dim folder As String = NewWorkingFolder()
        Dim animals As String = IO.Path.Combine(folder, "Card", "animals")
        MakeJpg(IO.Path.Combine(animals, "1", "dog.jpg"), 400, 300)
        MakeJpg(IO.Path.Combine(animals, "1", "cat.jpg"), 300, 600)
        MakeJpg(IO.Path.Combine(animals, "1", "pig.jpg"), 300, 600)
        MakeJpg(IO.Path.Combine(folder, "Card", "food", "1", "rice.jpg"), 400, 300)
        MakeJpg(IO.Path.Combine(animals, "2", "eat.jpg"), 400, 300)
        MakeJpg(IO.Path.Combine(animals, "3", "go.jpg"), 400, 300)
        MakeWav(IO.Path.Combine(animals, "3", "go.wav"))
        Dim voice As New Voice()
        voice.Show()
        Assert.Equal({"animals", "food"}, voice.LstCard.Items.Cast(Of String)().OrderBy(Function(name) name))
        voice.LstCard.SelectedItem = "animals"
        Assert.Equal({3, 1, 1}, {voice.LBox1.Items.Count, voice.LBox2.Items.Count, voice.LBox3.Items.Count})
        Dim sizes = voice.LBox1.Items.Cast(Of Image)().Select(Function(thumbnail) thumbnail.Size).ToList()
        Assert.Contains(New Size(47, 94), sizes)
        Assert.Contains(New Size(125, 94), sizes)
        voice.LBox1.SelectedIndex = 0
        voice.LBox3.SelectedIndex = 0
        voice.Button1.PerformClick()
        voice.Button3.PerformClick()
        Assert.Equal({-1, -1, -1}, {voice.LBox1.SelectedIndex, voice.LBox2.SelectedIndex, voice.LBox3.SelectedIndex})
        ' A click picks the third picture; in the next set an arrow key picks the only one.
        voice.LBox1.SelectedIndex = 2
        Click(voice.LBox1)
        voice.LstCard.SelectedItem = "food"
        voice.LBox1.SelectedIndex = 0
        voice.Button1.PerformClick()
        voice.Button2.PerformClick()
        Assert.True(voice.IsDisposed)
    End Sub

    <Fact>
    Public Sub CreateThumbnailFitsTheBoxAndKeepsTheShape()
        Using voice As New Voice(), wide As New Bitmap(400, 300), tall As New Bitmap(300, 600)
            Assert.Equal(New Size(125, 94), voice.createThumbnail(wide, 194, 94).Size)
            Assert.Equal(New Size(300, 225), voice.createThumbnail(wide, 300, 400).Size)
            Assert.Equal(New Size(47, 94), voice.createThumbnail(tall, 194, 94).Size)
        End Using
    End Sub
End Class
