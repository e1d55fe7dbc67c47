' Runs a two-dice game on a form and lets the player rearrange pictures among nine picture boxes
' by dragging them. Each click of RollDice rolls two dice, shows the faces in Die1 and Die2, and
' records the faces and the sum in the row for the current turn. The shared turn counter selects
' rows 1 to 5; after the fifth roll the button reads "New Game", and Newhand uses that text on the
' next click to clear the board. A drag starts in MouseDown, which stores the source box and a
' copy of its image. GiveFeedback then builds a custom cursor from that copy through CreateCursor
' and the Win32 imports, and DragDrop swaps the two boxes' images, with dragCursor carrying the
' live native cursor between events so each one can be destroyed.
Imports System.Runtime.InteropServices

Public Class ArrangeDiceForm
    ''' <summary>
    ''' Count of rolls in the current game. RollDice_Click increments it before using it to pick a
    ''' row, so 1 to 5 select rows. It is left at -1 after the fifth roll or by Newhand, and set to
    ''' 0 after a sum of 12, so the next increment lands on 0 or 1.
    ''' </summary>
    Dim turn As Integer = 0
    ''' <summary>
    ''' A single generator is kept for the form's lifetime, so every roll draws from one sequence
    ''' instead of reseeding on each click.
    ''' </summary>
    Dim diceRandom As New Random
    ''' <summary>
    ''' The box the current drag started from. DragDrop writes the target's old image back into it,
    ''' which completes the swap.
    ''' </summary>
    Dim source As PictureBox
    ''' <summary>
    ''' A clone of the dragged box's image, not the image itself. It is both the drag payload and
    ''' the picture drawn into every drag cursor.
    ''' </summary>
    Dim dragImage As Bitmap
    ''' <summary>
    ''' The native cursor GiveFeedback showed last, or Nothing outside a drag. It is kept so its
    ''' handle can be destroyed when a newer cursor replaces it or when the drag ends.
    ''' </summary>
    Dim dragCursor As Cursor

    ''' <summary>
    ''' Mirrors the Win32 ICONINFO structure. VB structures use sequential layout by default, so
    ''' this field order must stay as it is for StructureToPtr to write the layout
    ''' CreateIconIndirect reads.
    ''' </summary>
    Private Structure IconInfo
        ''' <summary>
        ''' False asks for a cursor rather than an icon, which is what makes the hotspot fields take
        ''' effect.
        ''' </summary>
        Public fIcon As Boolean
        Public xHotspot As Int32
        Public yHotspot As Int32
        Public hbmMask As IntPtr
        Public hbmColor As IntPtr
    End Structure

    ''' <summary>
    ''' Enables dropping on all nine boxes so they receive DragOver and DragDrop at all, then calls
    ''' PlaceYourBet.bet. Newhand makes the same call when each later game starts.
    ''' </summary>
    Private Sub ArrangeDiceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PictureBox1.AllowDrop = True
        PictureBox2.AllowDrop = True
        PictureBox3.AllowDrop = True
        PictureBox4.AllowDrop = True
        PictureBox5.AllowDrop = True
        PictureBox6.AllowDrop = True
        PictureBox7.AllowDrop = True
        PictureBox8.AllowDrop = True
        PictureBox9.AllowDrop = True
        PlaceYourBet.bet()
    End Sub

    Private Sub PictureBoxes_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox5.DragDrop, PictureBox9.DragDrop, PictureBox8.DragDrop, PictureBox7.DragDrop, PictureBox6.DragDrop, PictureBox4.DragDrop, PictureBox3.DragDrop, PictureBox2.DragDrop, PictureBox1.DragDrop

        Dim box As PictureBox = DirectCast(sender, PictureBox)
        ' Only a drop carrying DataFormats.Bitmap is handled. The source box takes the target's
        ' current image and the target takes the dragged clone. Dropping a box onto itself leaves
        ' it showing the clone of its own picture.
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            ' source is set in MouseDown, where the drag started.
            source.Image = box.Image
            ' The payload is the clone made in MouseDown, so after the drop the target holds that
            ' copy rather than the source's original Image object.
            box.Image = DirectCast(e.Data.GetData(DataFormats.Bitmap), Bitmap)
        End If
    End Sub

    Private Sub PictureBoxes_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox5.DragOver, PictureBox9.DragOver, PictureBox8.DragOver, PictureBox7.DragOver, PictureBox6.DragOver, PictureBox4.DragOver, PictureBox3.DragOver, PictureBox2.DragOver, PictureBox1.DragOver

        ' Move is offered only when the Bitmap format is present and Move is the allowed effect,
        ' which is how MouseDown starts every drag. Any other drag gets the no-drop effect. And
        ' evaluates both sides here, unlike AndAlso.
        If e.Data.GetDataPresent(DataFormats.Bitmap) And (e.AllowedEffect = DragDropEffects.Move) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub PictureBoxes_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseDown, PictureBox8.MouseDown, PictureBox7.MouseDown, PictureBox6.MouseDown, PictureBox5.MouseDown, PictureBox4.MouseDown, PictureBox3.MouseDown, PictureBox2.MouseDown, PictureBox1.MouseDown


        ' Any of the nine boxes can start a drag. The box must hold an image, because Clone is
        ' called on it directly.
        source = DirectCast(sender, PictureBox)
        ' The image is cloned so the payload and the cursor drawing do not depend on the source
        ' box's image, which DragDrop replaces.
        dragImage = DirectCast(source.Image.Clone, Bitmap)
        ' Offered as DataFormats.Bitmap, which DragOver and DragDrop ask for; Mono would offer a bare
        ' Bitmap under its type name only.
        source.DoDragDrop(New DataObject(DataFormats.Bitmap, dragImage), DragDropEffects.Move)
        ' The drag is over: the last cursor GiveFeedback built is no longer shown, so it is destroyed.
        If dragCursor IsNot Nothing Then
            ' The default cursor is restored before the handle behind the current drag cursor is
            ' destroyed.
            Cursor.Current = Cursors.Default
            DestroyIcon(dragCursor.Handle)
            dragCursor = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Runs repeatedly while a drag started in PictureBox1 to PictureBox9 is in progress, so a new
    ''' cursor is built on every feedback event. It reads dragImage, which MouseDown sets before
    ''' DoDragDrop begins.
    ''' </summary>
    Public Sub PictureBoxes_giveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles PictureBox9.GiveFeedback, PictureBox8.GiveFeedback, PictureBox7.GiveFeedback, PictureBox6.GiveFeedback, PictureBox5.GiveFeedback, PictureBox4.GiveFeedback, PictureBox3.GiveFeedback, PictureBox2.GiveFeedback, PictureBox1.GiveFeedback
        ' Turning default cursors off keeps the Cursor.Current set below in effect for the rest of
        ' this feedback event.
        e.UseDefaultCursors = False
        Dim moveCursor As Cursor
        Dim graphic As Graphics

        ' The move cursor is rebuilt from resource bytes on every event and disposed as soon as it
        ' has been drawn into the bitmap.
        moveCursor = New Windows.Forms.Cursor(New IO.MemoryStream(My.Resources.Move))

        ' The bitmap is the drag image plus a 15-pixel left margin and a 26-pixel top margin. For
        ' example, a 40x40 image gives a 55x66 bitmap with the image occupying (15,26) to (55,66).
        Dim bmp As New Bitmap(15 + dragImage.Width, 26 + dragImage.Height)
        graphic = Graphics.FromImage(bmp)
        ' Magenta fills the whole background and is later made transparent, so only what is drawn
        ' over it stays visible.
        graphic.FillRectangle(Brushes.Magenta, bmp.GetBounds(GraphicsUnit.Pixel))
        ' The move cursor is drawn at (50,50), the same point CreateCursor sets as the hotspot, so
        ' the pointer's active point matches where it is drawn.
        moveCursor.Draw(graphic, New Rectangle(50, 50, moveCursor.Size.Width, moveCursor.Size.Height))
        graphic.DrawImage(dragImage, 15, 26, dragImage.Width, dragImage.Height)
        graphic.Dispose()
        moveCursor.Dispose()
        ' This runs only after the Graphics object is disposed, so every drawing call has finished
        ' before magenta is keyed out.
        bmp.MakeTransparent(Color.Magenta)
        ' A cursor made from a handle does not own it: the one built for the last event is
        ' destroyed once the new one is showing.
        Dim lastCursor As Cursor = dragCursor
        ' CreateCursor copies the pixels into native bitmaps, so bmp can be disposed immediately
        ' after this call.
        dragCursor = CreateCursor(bmp)
        Cursor.Current = dragCursor
        bmp.Dispose()
        If lastCursor IsNot Nothing Then DestroyIcon(lastCursor.Handle)

    End Sub

    ''' <summary>
    ''' Turns a bitmap into a native cursor with its hotspot at (50,50). GetHbitmap creates a new
    ''' GDI bitmap on each call, so the mask and colour fields are two separate handles made from
    ''' the same pixels, and both must be deleted.
    ''' </summary>
    Function CreateCursor(ByVal bmp As Bitmap) As Cursor
        Dim icInfo As IconInfo = New IconInfo
        icInfo.xHotspot = 50
        icInfo.yHotspot = 50
        icInfo.fIcon = False
        icInfo.hbmMask = bmp.GetHbitmap
        icInfo.hbmColor = bmp.GetHbitmap

        ' The structure is copied into unmanaged memory because the import takes a pointer. The
        ' block is only read during the call, so it is freed straight after.
        Dim pIcInfo As IntPtr = Marshal.AllocHGlobal(Marshal.SizeOf(icInfo))
        Marshal.StructureToPtr(icInfo, pIcInfo, True)
        Dim cPtr As IntPtr = CreateIconIndirect(pIcInfo)
        Marshal.FreeHGlobal(pIcInfo)

        ' CreateIconIndirect builds the cursor from its own copies of the bitmaps, so both GDI
        ' handles are released here whether or not it succeeded.
        DeleteObject(icInfo.hbmMask)
        DeleteObject(icInfo.hbmColor)

        ' The caller is responsible for the handle. GiveFeedback and MouseDown release it with
        ' DestroyIcon once it has been replaced or the drag has ended.
        Return New Cursor(cPtr)
    End Function

    ''' <summary>
    ''' Builds a cursor or icon from a pointer to an ICONINFO and returns its native handle.
    ''' </summary>
    <DllImport("user32.dll")> _
    Private Shared Function CreateIconIndirect(ByVal iconInfo As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' Destroys the native cursors that CreateCursor builds.
    ''' </summary>
    <DllImport("user32.dll", CharSet:=CharSet.Auto)> _
    Public Shared Function DestroyIcon(ByVal handle As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Deletes GDI objects; here these are the bitmaps that GetHbitmap creates.
    ''' </summary>
    <DllImport("gdi32.dll")> _
    Public Shared Function DeleteObject(ByVal hObject As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Acts only when the button reads "New Game", which the fifth roll sets. It clears every face
    ''' and sum picture, resets turn and starts the betting step through PlaceYourBet.bet.
    ''' </summary>
    Sub Newhand()
        If RollDice.Text = "New Game" Then

            RollDice.Text = "Roll"
            turn1die1.BackgroundImage = Nothing
            turn1die2.BackgroundImage = Nothing
            turn2die1.BackgroundImage = Nothing
            turn2die2.BackgroundImage = Nothing
            turn3die1.BackgroundImage = Nothing
            turn3die2.BackgroundImage = Nothing
            turn4die1.BackgroundImage = Nothing
            turn4die2.BackgroundImage = Nothing
            turn5die1.BackgroundImage = Nothing
            turn5die2.BackgroundImage = Nothing
            turn1sum.BackgroundImage = Nothing
            turn2sum.BackgroundImage = Nothing
            turn3sum.BackgroundImage = Nothing
            turn4sum.BackgroundImage = Nothing
            turn5sum.BackgroundImage = Nothing
            Die1.BackgroundImage = Nothing
            Die2.BackgroundImage = Nothing
            ' RollDice_Click increments turn right after this call, so the roll made on this same
            ' click runs with turn 0. No row matches 0, so that roll fills no picture, although
            ' the messages for sums 2 and 12 still appear; row 1 is filled on the following click.
            turn = -1
            PlaceYourBet.bet()
        End If
    End Sub

    ''' <summary>
    ''' Each click calls Newhand first, then rolls and advances turn. It paints the sum into
    ''' turnNsum and the faces into Die1, Die2, turnNdie1 and turnNdie2, where N is the turn, and
    ''' finally reacts to a sum of 2 or 12.
    ''' </summary>
    Private Sub RollDice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RollDice.Click
        Newhand()
        ' Random.Next excludes its upper bound, so each roll is 1 to 6 and sum ranges from 2 to
        ' 12.
        Dim roll1 As Integer = diceRandom.Next(1, 7)
        Dim roll2 As Integer = diceRandom.Next(1, 7)
        Dim sum As Integer = roll1 + roll2
        ' On the first click after loading, for example, turn goes from 0 to 1 and row 1 is
        ' filled.
        turn = turn + 1
        If sum <= 1 Then
            MessageBox.Show("Arrange Dice Has Found an Error""Please Notify The Designer")
        End If
        If turn > 5 Then
            MessageBox.Show("Arrange Dice Has Found an Error""Please Notify The Designer")
        End If

        ' Sum pictures use resources Image2 to Image12 by value, so a sum of up to 6 shows the
        ' same resource as the matching die face. For example, rolls of 3 and 4 give 7, and Image7
        ' goes into the current turn's sum box.
        If sum = 2 Then
            sum = 2
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image2
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image2
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image2
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image2
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image2
            End If
        ElseIf sum = 3 Then
            sum = 3
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image3
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image3
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image3
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image3
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image3
            End If
        ElseIf sum = 4 Then
            sum = 4
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image4
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image4
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image4
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image4
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image4
            End If
        ElseIf sum = 5 Then
            sum = 5
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image5
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image5
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image5
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image5
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image5
            End If
        ElseIf sum = 6 Then
            sum = 6
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image6
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image6
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image6
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image6
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image6
            End If
        ElseIf sum = 7 Then
            sum = 7
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image7
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image7
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image7
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image7
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image7
            End If
        ElseIf sum = 8 Then
            sum = 8
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image8
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image8
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image8
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image8
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image8
            End If
        ElseIf sum = 9 Then
            sum = 9
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image9
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image9
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image9
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image9
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image9
            End If
        ElseIf sum = 10 Then
            sum = 10
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image10
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image10
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image10
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image10
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image10
            End If
        ElseIf sum = 11 Then
            sum = 11
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image11
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image11
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image11
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image11
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image11
            End If
        ElseIf sum = 12 Then
            sum = 12
            If turn = 1 Then
                turn1sum.BackgroundImage = My.Resources.Image12
            End If
            If turn = 2 Then
                turn2sum.BackgroundImage = My.Resources.Image12
            End If
            If turn = 3 Then
                turn3sum.BackgroundImage = My.Resources.Image12
            End If
            If turn = 4 Then
                turn4sum.BackgroundImage = My.Resources.Image12
            End If
            If turn = 5 Then
                turn5sum.BackgroundImage = My.Resources.Image12
            End If
        End If
        ' Each turn block sets the large Die1 and Die2 and that turn's row from the same resource.
        ' Because rolls are always 1 to 6, each If chain takes exactly one branch.
        If turn = 1 Then
            If roll1 = 1 Then
                Die1.BackgroundImage = My.Resources.Image1
                turn1die1.BackgroundImage = My.Resources.Image1
            ElseIf roll1 = 2 Then
                Die1.BackgroundImage = My.Resources.Image2
                turn1die1.BackgroundImage = My.Resources.Image2
            ElseIf roll1 = 3 Then
                Die1.BackgroundImage = My.Resources.Image3
                turn1die1.BackgroundImage = My.Resources.Image3
            ElseIf roll1 = 4 Then
                Die1.BackgroundImage = My.Resources.Image4
                turn1die1.BackgroundImage = My.Resources.Image4
            ElseIf roll1 = 5 Then
                Die1.BackgroundImage = My.Resources.Image5
                turn1die1.BackgroundImage = My.Resources.Image5
            ElseIf roll1 = 6 Then
                Die1.BackgroundImage = My.Resources.Image6
                turn1die1.BackgroundImage = My.Resources.Image6
            End If
            If roll2 = 1 Then
                Die2.BackgroundImage = My.Resources.Image1
                turn1die2.BackgroundImage = My.Resources.Image1

            ElseIf roll2 = 2 Then
                Die2.BackgroundImage = My.Resources.Image2
                turn1die2.BackgroundImage = My.Resources.Image2

            ElseIf roll2 = 3 Then
                Die2.BackgroundImage = My.Resources.Image3
                turn1die2.BackgroundImage = My.Resources.Image3

            ElseIf roll2 = 4 Then
                Die2.BackgroundImage = My.Resources.Image4
                turn1die2.BackgroundImage = My.Resources.Image4

            ElseIf roll2 = 5 Then
                Die2.BackgroundImage = My.Resources.Image5
                turn1die2.BackgroundImage = My.Resources.Image5

            ElseIf roll2 = 6 Then
                Die2.BackgroundImage = My.Resources.Image6
                turn1die2.BackgroundImage = My.Resources.Image6
            End If

        End If
        If turn = 2 Then


            If roll1 = 1 Then
                Die1.BackgroundImage = My.Resources.Image1
                turn2die1.BackgroundImage = My.Resources.Image1
            ElseIf roll1 = 2 Then
                Die1.BackgroundImage = My.Resources.Image2
                turn2die1.BackgroundImage = My.Resources.Image2
            ElseIf roll1 = 3 Then
                Die1.BackgroundImage = My.Resources.Image3
                turn2die1.BackgroundImage = My.Resources.Image3
            ElseIf roll1 = 4 Then
                Die1.BackgroundImage = My.Resources.Image4
                turn2die1.BackgroundImage = My.Resources.Image4
            ElseIf roll1 = 5 Then
                Die1.BackgroundImage = My.Resources.Image5
                turn2die1.BackgroundImage = My.Resources.Image5
            ElseIf roll1 = 6 Then
                Die1.BackgroundImage = My.Resources.Image6
                turn2die1.BackgroundImage = My.Resources.Image6
            End If
            If roll2 = 1 Then
                Die2.BackgroundImage = My.Resources.Image1
                turn2die2.BackgroundImage = My.Resources.Image1
            ElseIf roll2 = 2 Then
                Die2.BackgroundImage = My.Resources.Image2
                turn2die2.BackgroundImage = My.Resources.Image2
            ElseIf roll2 = 3 Then
                Die2.BackgroundImage = My.Resources.Image3
                turn2die2.BackgroundImage = My.Resources.Image3
            ElseIf roll2 = 4 Then
                Die2.BackgroundImage = My.Resources.Image4
                turn2die2.BackgroundImage = My.Resources.Image4
            ElseIf roll2 = 5 Then
                Die2.BackgroundImage = My.Resources.Image5
                turn2die2.BackgroundImage = My.Resources.Image5
            ElseIf roll2 = 6 Then
                Die2.BackgroundImage = My.Resources.Image6
                turn2die2.BackgroundImage = My.Resources.Image6
            End If
        End If
        If turn = 3 Then

            If roll1 = 1 Then
                Die1.BackgroundImage = My.Resources.Image1
                turn3die1.BackgroundImage = My.Resources.Image1
            ElseIf roll1 = 2 Then
                Die1.BackgroundImage = My.Resources.Image2
                turn3die1.BackgroundImage = My.Resources.Image2
            ElseIf roll1 = 3 Then
                Die1.BackgroundImage = My.Resources.Image3
                turn3die1.BackgroundImage = My.Resources.Image3
            ElseIf roll1 = 4 Then
                Die1.BackgroundImage = My.Resources.Image4
                turn3die1.BackgroundImage = My.Resources.Image4
            ElseIf roll1 = 5 Then
                Die1.BackgroundImage = My.Resources.Image5
                turn3die1.BackgroundImage = My.Resources.Image5
            ElseIf roll1 = 6 Then
                Die1.BackgroundImage = My.Resources.Image6
                turn3die1.BackgroundImage = My.Resources.Image6
            End If
            If roll2 = 1 Then
                Die2.BackgroundImage = My.Resources.Image1
                turn3die2.BackgroundImage = My.Resources.Image1
            ElseIf roll2 = 2 Then
                Die2.BackgroundImage = My.Resources.Image2
                turn3die2.BackgroundImage = My.Resources.Image2
            ElseIf roll2 = 3 Then
                Die2.BackgroundImage = My.Resources.Image3
                turn3die2.BackgroundImage = My.Resources.Image3
            ElseIf roll2 = 4 Then
                Die2.BackgroundImage = My.Resources.Image4
                turn3die2.BackgroundImage = My.Resources.Image4
            ElseIf roll2 = 5 Then
                Die2.BackgroundImage = My.Resources.Image5
                turn3die2.BackgroundImage = My.Resources.Image5
            ElseIf roll2 = 6 Then
                Die2.BackgroundImage = My.Resources.Image6
                turn3die2.BackgroundImage = My.Resources.Image6
            End If
        End If
        If turn = 4 Then

            If roll1 = 1 Then
                Die1.BackgroundImage = My.Resources.Image1
                turn4die1.BackgroundImage = My.Resources.Image1
            ElseIf roll1 = 2 Then
                Die1.BackgroundImage = My.Resources.Image2
                turn4die1.BackgroundImage = My.Resources.Image2
            ElseIf roll1 = 3 Then
                Die1.BackgroundImage = My.Resources.Image3
                turn4die1.BackgroundImage = My.Resources.Image3
            ElseIf roll1 = 4 Then
                Die1.BackgroundImage = My.Resources.Image4
                turn4die1.BackgroundImage = My.Resources.Image4
            ElseIf roll1 = 5 Then
                Die1.BackgroundImage = My.Resources.Image5
                turn4die1.BackgroundImage = My.Resources.Image5
            ElseIf roll1 = 6 Then
                Die1.BackgroundImage = My.Resources.Image6
                turn4die1.BackgroundImage = My.Resources.Image6

            End If
            If roll2 = 1 Then
                Die2.BackgroundImage = My.Resources.Image1
                turn4die2.BackgroundImage = My.Resources.Image1
            ElseIf roll2 = 2 Then
                Die2.BackgroundImage = My.Resources.Image2
                turn4die2.BackgroundImage = My.Resources.Image2
            ElseIf roll2 = 3 Then
                Die2.BackgroundImage = My.Resources.Image3
                turn4die2.BackgroundImage = My.Resources.Image3
            ElseIf roll2 = 4 Then
                Die2.BackgroundImage = My.Resources.Image4
                turn4die2.BackgroundImage = My.Resources.Image4
            ElseIf roll2 = 5 Then
                Die2.BackgroundImage = My.Resources.Image5
                turn4die2.BackgroundImage = My.Resources.Image5
            ElseIf roll2 = 6 Then
                Die2.BackgroundImage = My.Resources.Image6
                turn4die2.BackgroundImage = My.Resources.Image6
            End If
        End If
        ' On the fifth roll the button text becomes "New Game", so Newhand clears the board on the
        ' next click. turn is set to 0 first, but whichever roll1 branch runs sets it to -1, so it
        ' leaves this block at -1.
        If turn = 5 Then
            turn = 0
            RollDice.Text = "New Game"
            If roll1 = 1 Then
                Die1.BackgroundImage = My.Resources.Image1
                turn5die1.BackgroundImage = My.Resources.Image1
                turn = -1
            ElseIf roll1 = 2 Then
                Die1.BackgroundImage = My.Resources.Image2
                turn5die1.BackgroundImage = My.Resources.Image2
                turn = -1
            ElseIf roll1 = 3 Then
                Die1.BackgroundImage = My.Resources.Image3
                turn5die1.BackgroundImage = My.Resources.Image3
                turn = -1
            ElseIf roll1 = 4 Then
                Die1.BackgroundImage = My.Resources.Image4
                turn5die1.BackgroundImage = My.Resources.Image4
                turn = -1
            ElseIf roll1 = 5 Then
                Die1.BackgroundImage = My.Resources.Image5
                turn5die1.BackgroundImage = My.Resources.Image5
                turn = -1
            ElseIf roll1 = 6 Then
                Die1.BackgroundImage = My.Resources.Image6
                turn5die1.BackgroundImage = My.Resources.Image6
                turn = -1
            End If
            If roll2 = 1 Then
                Die2.BackgroundImage = My.Resources.Image1
                turn5die2.BackgroundImage = My.Resources.Image1
                turn = -1
            ElseIf roll2 = 2 Then
                Die2.BackgroundImage = My.Resources.Image2
                turn5die2.BackgroundImage = My.Resources.Image2
                turn = -1
            ElseIf roll2 = 3 Then
                Die2.BackgroundImage = My.Resources.Image3
                turn5die2.BackgroundImage = My.Resources.Image3
                turn = -1
            ElseIf roll2 = 4 Then
                Die2.BackgroundImage = My.Resources.Image4
                turn5die2.BackgroundImage = My.Resources.Image4
                turn = -1
            ElseIf roll2 = 5 Then
                Die2.BackgroundImage = My.Resources.Image5
                turn5die2.BackgroundImage = My.Resources.Image5
                turn = -1
            ElseIf roll2 = 6 Then
                Die2.BackgroundImage = My.Resources.Image6
                turn5die2.BackgroundImage = My.Resources.Image6
                turn = -1
            End If
        End If

        ' These checks run after painting, so the rolled faces are already visible when the
        ' message appears. A sum of 2 only shows a message and changes no state.
        If sum = 2 Then
            MessageBox.Show("Double")
        ElseIf sum = 12 Then
            MessageBox.Show("You Lose")
            turn = 0
            Die1.BackgroundImage = Nothing
            Die2.BackgroundImage = Nothing
            turn1die1.BackgroundImage = Nothing
            turn1die2.BackgroundImage = Nothing
            turn2die1.BackgroundImage = Nothing
            turn2die2.BackgroundImage = Nothing
            turn3die1.BackgroundImage = Nothing
            turn3die2.BackgroundImage = Nothing
            turn4die1.BackgroundImage = Nothing
            turn4die2.BackgroundImage = Nothing
            turn5die1.BackgroundImage = Nothing
            turn5die2.BackgroundImage = Nothing
            turn1sum.BackgroundImage = Nothing
            turn2sum.BackgroundImage = Nothing
            turn3sum.BackgroundImage = Nothing
            turn4sum.BackgroundImage = Nothing
            turn5sum.BackgroundImage = Nothing
        End If
    End Sub
End Class
