' Lists the subfolders of a Card folder under the current directory; picking one loads the JPEG
' files from its subfolders 1, 2 and 3 into three owner-drawn list boxes as thumbnails. For each
' box, an array records the file path behind each item in the same order. The speak button takes
' the selected item in each box, swaps the path's extension for wav and plays that sound. Loading
' the form fills the folder list by calling the read handler.
Imports System.IO

Public Class Voice
    ''' <summary>
    ''' Margin removed twice from each dimension, so a thumbnail leaves 3 pixels free on each side
    ''' of its item.
    ''' </summary>
    Private Const spacing As Integer = 3
    Private Const spacing2 As Integer = 5
    ''' <summary>
    ''' Each array index k holds the path of item k in the matching list box; the arrays are
    ''' refilled when a folder is selected.
    ''' </summary>
    Private stBox1(), stBox2(), stBox3() As String

    ''' <summary>
    ''' Scales by the smaller of the two ratios so the whole image fits and keeps its shape; a
    ''' 400x200 image into 94x94 gives ratios 0.235 and 0.47, so it becomes 94x47.
    ''' </summary>
    Public Function createThumbnail(ByVal image As Image, ByVal w As Integer, ByVal h As Integer) As Image
        Dim wR As Double = w / image.Width
        Dim hR As Double = h / image.Height
        Dim scRatio As Double = Math.Min(wR, hR)
        Dim width As Integer = image.Width * scRatio
        Dim height As Integer = image.Height * scRatio
        Return New Bitmap(image, width, height)
    End Function

    Private Sub BtnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn1.Click
        Dim i As Integer
        Dim stPath As String = Environment.CurrentDirectory
        stPath = stPath & IO.Path.DirectorySeparatorChar & "Card"
        ' Throws DirectoryNotFoundException if the Card folder is absent.
        Dim ar() As String = IO.Directory.GetDirectories(stPath)
        LstCard.Items.Clear()
        For i = 0 To ar.Length - 1
            ' Keeps only the text after the last separator, so "...\Card\animals" is listed as
            ' "animals".
            LstCard.Items.Add(Mid(ar(i), InStrRev(ar(i), IO.Path.DirectorySeparatorChar) + 1))
        Next
    End Sub

    Private Sub LBox1_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles LBox1.DrawItem
        ' Index is -1 when the box has no items, and indexing Items with it would fail.
        If e.Index = -1 Then Return
        LBox_DrawItem(sender, e, LBox1)
    End Sub

    Private Sub LBox2_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles LBox2.DrawItem
        If e.Index = -1 Then Return
        LBox_DrawItem(sender, e, LBox2)
    End Sub

    Private Sub LBox3_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles LBox3.DrawItem
        If e.Index = -1 Then Return
        LBox_DrawItem(sender, e, LBox3)
    End Sub

    Private Sub LBox_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs, ByVal LBox As System.Windows.Forms.ListBox)
        e.DrawBackground()
        ' Items hold the Image objects added in LstCard_Selected, so this conversion holds; each
        ' image is centred, e.g. a 94-wide image in a 100-wide item starts 3 pixels in.
        Dim img As Image = LBox.Items(e.Index)
        e.Graphics.DrawImage(img, e.Bounds.X + (e.Bounds.Width - img.Width) \ 2, e.Bounds.Y + (e.Bounds.Height - img.Height) \ 2)
        e.DrawFocusRectangle()
    End Sub

    Private Sub BtnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each box is checked on its own, so up to three sounds play in the order box 1, 2, 3.
    ''' </summary>
    Private Sub BtnSpeak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If LBox1.SelectedIndex >= 0 Then
            ' stBoxN(k) holds the file behind item k, so the selected index, however it was
            ' chosen, selects the picture's path.
            Speak_Card(stBox1(LBox1.SelectedIndex))
        End If
        If LBox2.SelectedIndex >= 0 Then
            Speak_Card(stBox2(LBox2.SelectedIndex))
        End If
        If LBox3.SelectedIndex >= 0 Then
            Speak_Card(stBox3(LBox3.SelectedIndex))
        End If
    End Sub

    Private Sub Speak_Card(ByVal stVoice As String)
        ' Drops the last three characters so "dog.jpg" becomes "dog.wav"; a card with no matching
        ' wav is skipped silently.
        stVoice = stVoice.Substring(0, stVoice.Length - 3)
        stVoice = stVoice & "wav"
        If File.Exists(stVoice) = True Then
            ' WaitToComplete blocks until the sound ends, which keeps the three sounds from
            ' overlapping.
            My.Computer.Audio.Play(stVoice, AudioPlayMode.WaitToComplete)
        End If

    End Sub

    Private Sub LstCard_Selected(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstCard.SelectedIndexChanged
        Dim i As Integer
        Dim stPath As String = Environment.CurrentDirectory
        stPath = stPath & IO.Path.DirectorySeparatorChar & "Card"

        Dim obj As System.Windows.Forms.ListBox = sender
        ' The selected folder name is appended to build the Card path for that entry.
        stPath += IO.Path.DirectorySeparatorChar & obj.SelectedItem
        ' Must be set before the thumbnails are made, since their height comes from it: 100 minus
        ' 6 gives 94.
        LBox1.ItemHeight = 100
        LBox1.Items.Clear()
        Dim stPath1 As String = stPath & IO.Path.DirectorySeparatorChar & "1"
        If IO.Directory.Exists(stPath1) = True Then
            Dim files() As String = IO.Directory.GetFiles(stPath1, "*.jpg")
            Dim img As Bitmap
            i = 1
            LBox1.Items.Clear()
            For Each filename As String In files
                ' Growing with Preserve keeps earlier paths, and i starts at 1 so the first file
                ' lands at index 0, matching its list index.
                ReDim Preserve stBox1(i)
                stBox1(i - 1) = filename
                i += 1
                Dim image As Image = System.Drawing.Bitmap.FromFile(filename)
                img = createThumbnail(image, LBox1.ClientSize.Width - spacing * 2, LBox1.ItemHeight - spacing * 2)
                LBox1.Items.Add(img)
                ' The thumbnail is a separate bitmap, so the loaded image can be disposed without
                ' affecting what the list shows.
                image.Dispose()
            Next
        End If

        ' Same steps as box 1, for subfolder "2".
        LBox2.ItemHeight = 100
        LBox2.Items.Clear()
        Dim stPath2 As String = stPath & IO.Path.DirectorySeparatorChar & "2"
        If IO.Directory.Exists(stPath2) = True Then
            Dim files() As String = IO.Directory.GetFiles(stPath2, "*.jpg")
            Dim img As Bitmap
            i = 1
            For Each filename As String In files
                ReDim Preserve stBox2(i)
                stBox2(i - 1) = filename
                i += 1
                Dim image As Image = System.Drawing.Bitmap.FromFile(filename)
                img = createThumbnail(image, LBox2.ClientSize.Width - spacing * 2, LBox2.ItemHeight - spacing * 2)
                LBox2.Items.Add(img)
                image.Dispose()
            Next
        End If

        ' Same steps as box 1, for subfolder "3".
        LBox3.ItemHeight = 100
        LBox3.Items.Clear()
        Dim stPath3 As String = stPath & IO.Path.DirectorySeparatorChar & "3"
        If IO.Directory.Exists(stPath3) = True Then
            Dim files() As String = IO.Directory.GetFiles(stPath3, "*.jpg")
            Dim img As Bitmap
            i = 1
            For Each filename As String In files
                ReDim Preserve stBox3(i)
                stBox3(i - 1) = filename
                i += 1
                Dim image As Image = System.Drawing.Bitmap.FromFile(filename)
                img = createThumbnail(image, LBox3.ClientSize.Width - spacing * 2, LBox3.ItemHeight - spacing * 2)
                LBox3.Items.Add(img)
                image.Dispose()
            Next
        End If
    End Sub

    ''' <summary>
    ''' With no selection, the speak button plays nothing.
    ''' </summary>
    Private Sub Btn_ClrSelect(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        LBox1.ClearSelected()
        LBox2.ClearSelected()
        LBox3.ClearSelected()
    End Sub

    Private Sub Voice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reuses the read handler so the folder list is filled at startup.
        BtnRead_Click(sender, e)
    End Sub
End Class
