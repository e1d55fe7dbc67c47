Imports Arrange_Dice

Public Class DragDropTests
    ''' <summary>
    ''' xUnit builds a new class instance for each test, so every test starts from a fresh form.
    ''' </summary>
    Private ReadOnly form As New ArrangeDiceForm

    Private Function Card(box As String) As PictureBox
        Return Part(Of PictureBox)(form, box)
    End Function

    Private Function Colour(box As String) As Color
        ' The pixel at (10,10) serves as a fingerprint of the card's picture, so a swap shows up
        ' as two boxes trading colours.
        Return DirectCast(Card(box).Image, Bitmap).GetPixel(10, 10)
    End Function

    ''' <summary>Drags with the X server's own pointer, as a player's mouse would, and pumps the form's messages meanwhile.</summary>
    Private Sub Drag(fromBox As String, toBox As String)
        ' Both points are in screen coordinates because xdotool moves the real pointer across the
        ' whole screen.
        Dim start As Point = Card(fromBox).PointToScreen(New Point(37, 47))
        Dim finish As Point = Card(toBox).PointToScreen(New Point(30, 40))
        Dim steps As String = ""
        For i = 1 To 6
            ' VB applies * before \, so each step is start + (distance*i)\6; with start.X 100 and
            ' finish.X 400 the steps are 150, 200 … 400, so the last one lands exactly on finish.
            steps &= String.Format(" mousemove {0} {1} sleep 0.15", start.X + (finish.X - start.X) * i \ 6, start.Y + (finish.Y - start.Y) * i \ 6)
        Next
        Dim pointer As Process = Process.Start("xdotool", String.Format("mousemove {0} {1} sleep 0.2 mousedown 1 sleep 0.2{2} sleep 0.5 mouseup 1", start.X, start.Y, steps))
        ' Date.MaxValue means xdotool is still running; the form's own thread must keep pumping
        ' messages, or it never sees the mouse.
        Dim settled As Date = Date.MaxValue
        Do While Date.Now < settled
            Application.DoEvents()
            Threading.Thread.Sleep(10)
            ' After xdotool exits, messages are pumped for 300 ms more so the drop handlers finish
            ' before the asserts.
            If pointer.HasExited AndAlso settled = Date.MaxValue Then settled = Date.Now.AddMilliseconds(300)
        Loop
    End Sub

    <Fact>
    Public Sub DraggingACardOntoAnotherSwapsThemAndOntoItselfChangesNothing()
        Using closer As New ModalCloser
            form.Show()
            Assert.Equal({"PlaceYourBet"}, closer.Seen)
        End Using
        ' Colours are taken before dragging so the asserts compare against the original cards.
        Dim card3 As Color = Colour("PictureBox1"), card7 As Color = Colour("PictureBox5")

        Drag("PictureBox1", "PictureBox5")
        Assert.Equal(card7, Colour("PictureBox1"))
        Assert.Equal(card3, Colour("PictureBox5"))

        Drag("PictureBox5", "PictureBox5")
        Assert.Equal(card3, Colour("PictureBox5"))
        form.Close()
    End Sub

    <Fact>
    Public Sub DragOverTakesOnlyABitmapOfferedForAMove()
        Dim bitmap As New DataObject(DataFormats.Bitmap, New Bitmap(2, 2))
        Dim cases = {(New DataObject(DataFormats.Text, "card"), DragDropEffects.Move, DragDropEffects.None),
                     (bitmap, DragDropEffects.Copy, DragDropEffects.None),
                     (bitmap, DragDropEffects.Move, DragDropEffects.Move)}
        For Each c In cases
            ' The effect starts at None, so whatever the handler sets is the only outcome checked.
            Dim e As New DragEventArgs(c.Item1, 0, 0, 0, c.Item2, DragDropEffects.None)
            Raise(form, "PictureBoxes_DragOver", Card("PictureBox3"), e)
            Assert.Equal(c.Item3, e.Effect)
        Next
    End Sub
End Class
