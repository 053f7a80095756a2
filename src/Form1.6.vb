Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "<< Item_15_list >>"
    ''' <summary>
    ''' Maps positions 0 to 60: the card back first, then 52 faces, then the seven button pictures
    ''' and tvcorn. Faces run by rank 9 down to 1, then 13 down to 10, with each rank in suit order
    ''' s, h, d, c. A face therefore sits at 1 + 4 × rank step + suit step; for example cd1s has
    ''' rank step 8 and suit step 0, giving position 33, and cd10c has 12 and 3, giving 52. When
    ''' SelectedIndex is -1 (nothing selected) or above 60, no branch matches, so the previous
    ''' picture and size text stay on screen.
    ''' </summary>
    Private Sub ITEM_15_LIST()
        ' Each branch compares SelectedIndex with its own constant, and the chain stops at the
        ' first one that is equal. Since no two constants repeat, the order of the branches does
        ' not change the result, and choosing tvcorn at 60 runs through 61 comparisons. What ties
        ' a branch to its list item is the position alone: inserting an item into ListBox1 moves
        ' every later item onto the wrong picture unless these constants are renumbered to match.
        If ListBox1.SelectedIndex = 0 Then
            ' The card back sits ahead of the face formula, which is why that formula starts at 1
            ' and not 0.
            PictureBox1.Image = My.Resources.cdback
            ' The size text is typed in, not read from the image. If a resource is replaced with
            ' one of another size, this string must be changed as well.
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 1 Then
            ' Rank 9 has rank step 0, so its four suits fill positions 1 to 4, from 1 + 0 + 0 for
            ' spades to 1 + 0 + 3 for clubs.
            PictureBox1.Image = My.Resources.cd9s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources.cd9h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources.cd9d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources.cd9c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 5 Then
            ' Rank 8 has rank step 1, so 1 + 4 + suit step gives positions 5 to 8.
            PictureBox1.Image = My.Resources.cd8s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources.cd8h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 7 Then
            PictureBox1.Image = My.Resources.cd8d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 8 Then
            PictureBox1.Image = My.Resources.cd8c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 9 Then
            ' Rank 7 has rank step 2, so it covers positions 9 to 12; for example cd7d at 11 is 1
            ' + 8 + 2.
            PictureBox1.Image = My.Resources.cd7s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 10 Then
            PictureBox1.Image = My.Resources.cd7h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources.cd7d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 12 Then
            PictureBox1.Image = My.Resources.cd7c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 13 Then
            ' Rank 6 has rank step 3, so it covers positions 13 to 16.
            PictureBox1.Image = My.Resources.cd6s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 14 Then
            PictureBox1.Image = My.Resources.cd6h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 15 Then
            PictureBox1.Image = My.Resources.cd6d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 16 Then
            PictureBox1.Image = My.Resources.cd6c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 17 Then
            ' Rank 5 has rank step 4, so it covers positions 17 to 20; cd5s at 17 is 1 + 16 + 0.
            PictureBox1.Image = My.Resources.cd5s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 18 Then
            PictureBox1.Image = My.Resources.cd5h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 19 Then
            PictureBox1.Image = My.Resources.cd5d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 20 Then
            PictureBox1.Image = My.Resources.cd5c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 21 Then
            ' Rank 4 has rank step 5, so it covers positions 21 to 24.
            PictureBox1.Image = My.Resources.cd4s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 22 Then
            PictureBox1.Image = My.Resources.cd4h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 23 Then
            PictureBox1.Image = My.Resources.cd4d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 24 Then
            PictureBox1.Image = My.Resources.cd4c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 25 Then
            ' Rank 3 has rank step 6, so it covers positions 25 to 28.
            PictureBox1.Image = My.Resources.cd3s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 26 Then
            PictureBox1.Image = My.Resources.cd3h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 27 Then
            PictureBox1.Image = My.Resources.cd3d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 28 Then
            PictureBox1.Image = My.Resources.cd3c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 29 Then
            ' Rank 2 has rank step 7, so it covers positions 29 to 32.
            PictureBox1.Image = My.Resources.cd2s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 30 Then
            PictureBox1.Image = My.Resources.cd2h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 31 Then
            PictureBox1.Image = My.Resources.cd2d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 32 Then
            PictureBox1.Image = My.Resources.cd2c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 33 Then
            ' Rank 1 ends the falling run at rank step 8. The next block jumps up to rank 13, but
            ' the rank step still rises by exactly one, so the formula holds across the jump.
            PictureBox1.Image = My.Resources.cd1s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 34 Then
            PictureBox1.Image = My.Resources.cd1h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 35 Then
            PictureBox1.Image = My.Resources.cd1d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 36 Then
            PictureBox1.Image = My.Resources.cd1c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 37 Then
            ' Rank 13 has rank step 9, so 1 + 36 + suit step gives positions 37 to 40; cd13h at 38
            ' is 1 + 36 + 1.
            PictureBox1.Image = My.Resources.cd13s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 38 Then
            PictureBox1.Image = My.Resources.cd13h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 39 Then
            PictureBox1.Image = My.Resources.cd13d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 40 Then
            PictureBox1.Image = My.Resources.cd13c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 41 Then
            ' Rank 12 has rank step 10, so it covers positions 41 to 44; cd12c at 44 is 1 + 40 +
            ' 3.
            PictureBox1.Image = My.Resources.cd12s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 42 Then
            PictureBox1.Image = My.Resources.cd12h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 43 Then
            PictureBox1.Image = My.Resources.cd12d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 44 Then
            PictureBox1.Image = My.Resources.cd12c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 45 Then
            ' Rank 11 has rank step 11, so it covers positions 45 to 48.
            PictureBox1.Image = My.Resources.cd11s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 46 Then
            PictureBox1.Image = My.Resources.cd11h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 47 Then
            PictureBox1.Image = My.Resources.cd11d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 48 Then
            PictureBox1.Image = My.Resources.cd11c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 49 Then
            ' Rank 10 has rank step 12, so its faces fill positions 49 to 52, the last of the 52
            ' faces.
            PictureBox1.Image = My.Resources.cd10s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 50 Then
            PictureBox1.Image = My.Resources.cd10h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 51 Then
            PictureBox1.Image = My.Resources.cd10d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 52 Then
            ' The highest face position is 1 + 4 × 12 + 3 = 52, which equals 1 back plus 52 faces
            ' minus one. The button pictures can therefore start straight after it with no gap.
            PictureBox1.Image = My.Resources.cd10c
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 53 Then
            ' From here on the pictures are not all 128 * 128. Each item carries its own size
            ' text: 64 * 32, 32 * 32 or 256 * 256.
            PictureBox1.Image = My.Resources.addcoin
            ' addcoin is the first of the seven button pictures, at 1 + 52 = 53.
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 54 Then
            ' backcyan and backred, at positions 54 and 55, are the only 32 * 32 pictures in this
            ' method. Every other button picture here is labelled 64 * 32.
            PictureBox1.Image = My.Resources.backcyan
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 55 Then
            PictureBox1.Image = My.Resources.backred
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 56 Then
            ' deal at 56 follows the two 32 * 32 pictures, so the size text returns to 64 * 32
            ' here.
            PictureBox1.Image = My.Resources.deal
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 57 Then
            ' holdmid, holdoff and holdon take positions 57, 58 and 59 in that order, and all
            ' three share the 64 * 32 text.
            PictureBox1.Image = My.Resources.holdmid
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 58 Then
            PictureBox1.Image = My.Resources.holdoff
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 59 Then
            PictureBox1.Image = My.Resources.holdon
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 60 Then
            ' Last position of this group. An item added to the list after tvcorn needs a new
            ' branch here; otherwise selecting it leaves the old picture showing.
            PictureBox1.Image = My.Resources.tvcorn
            ' tvcorn is the only 256 * 256 picture in this method. It has the same size text as
            ' every frame shown by ITEM_17 to ITEM_22.
            Label1.Text = "256 * 256"
        End If
    End Sub
#End Region '<< ITEM_15_LIST >>

#Region "<< Item_16_list >>"
    ''' <summary>
    ''' Two-item group: position 0 is ball at 128 * 128 and position 1 is nib at 32 * 32. Any other
    ''' position changes nothing.
    ''' </summary>
    Private Sub ITEM_16_LIST()
        ' Select Case reads SelectedIndex once and tests it against each Case in turn. With no
        ' Case Else, a value of -1 or any value above 1 matches nothing and falls out silently.
        Select Case ListBox1.SelectedIndex
            Case 0
                PictureBox1.Image = My.Resources.ball
                Label1.Text = "128 * 128"
            ' The two pictures here have different sizes, so each case writes its own text.
            ' Swapping ball and nib in the list means swapping both the image line and the size
            ' line.
            Case 1
                PictureBox1.Image = My.Resources.nib
                Label1.Text = "32 * 32"
        End Select
    End Sub
#End Region '<< ITEM_16_LIST >>

#Region "<< Item_17_list >>"
    ''' <summary>
    ''' The position equals the frame number, from race00 at 0 through race12 at 12, and every frame
    ''' is 256 * 256. Positions outside 0 to 12 leave the display as it was.
    ''' </summary>
    Private Sub ITEM_17_LIST()
        ' The Case values run from 0 to 12 without gaps, and each one loads the frame whose suffix
        ' equals the position; for example Case 7 loads race07.
        Select Case ListBox1.SelectedIndex
            Case 0
                PictureBox1.Image = My.Resources.race00
                Label1.Text = "256 * 256"
            Case 1
                PictureBox1.Image = My.Resources.race01
                Label1.Text = "256 * 256"
            Case 2
                PictureBox1.Image = My.Resources.race02
                Label1.Text = "256 * 256"
            Case 3
                PictureBox1.Image = My.Resources.race03
                Label1.Text = "256 * 256"
            Case 4
                PictureBox1.Image = My.Resources.race04
                Label1.Text = "256 * 256"
            Case 5
                PictureBox1.Image = My.Resources.race05
                Label1.Text = "256 * 256"
            Case 6
                PictureBox1.Image = My.Resources.race06
                Label1.Text = "256 * 256"
            Case 7
                PictureBox1.Image = My.Resources.race07
                Label1.Text = "256 * 256"
            Case 8
                PictureBox1.Image = My.Resources.race08
                Label1.Text = "256 * 256"
            Case 9
                PictureBox1.Image = My.Resources.race09
                Label1.Text = "256 * 256"
            Case 10
                PictureBox1.Image = My.Resources.race10
                Label1.Text = "256 * 256"
            Case 11
                PictureBox1.Image = My.Resources.race11
                Label1.Text = "256 * 256"
            ' Case 12 is the last of the thirteen frames. Showing a race13 would need both a Case
            ' 13 here and a fourteenth entry in the list.
            Case 12
                PictureBox1.Image = My.Resources.race12
                Label1.Text = "256 * 256"
        End Select
    End Sub
#End Region '<< ITEM_17_LIST >>

#Region "<< Item_18_list >>"
    ''' <summary>
    ''' The xrace frames 00 to 24 are split six per method across ITEM_18 to ITEM_22. The frame
    ''' number is 6 × (method number − 18) + position; for example ITEM_20 at position 3 gives 6 × 2
    ''' + 3 = 15, which is xrace15.
    ''' </summary>
    Private Sub ITEM_18_LIST()
        ' The offset for this method is 6 × (18 − 18) = 0, so the position and the frame number
        ' are the same.
        Select Case ListBox1.SelectedIndex
            Case 0
                PictureBox1.Image = My.Resources.xrace00
                Label1.Text = "256 * 256"
            Case 1
                PictureBox1.Image = My.Resources.xrace01
                Label1.Text = "256 * 256"
            Case 2
                PictureBox1.Image = My.Resources.xrace02
                Label1.Text = "256 * 256"
            Case 3
                PictureBox1.Image = My.Resources.xrace03
                Label1.Text = "256 * 256"
            Case 4
                PictureBox1.Image = My.Resources.xrace04
                Label1.Text = "256 * 256"
            ' xrace05 closes this group. xrace06 is not at position 6 here; it is at position 0 of
            ' ITEM_19.
            Case 5
                PictureBox1.Image = My.Resources.xrace05
                Label1.Text = "256 * 256"
        End Select
    End Sub
#End Region '<< ITEM_18_LIST >>

#Region "<< Item_19_list >>"
    ''' <summary>
    ''' Continues from ITEM_18: positions 0 to 5 here show xrace06 to xrace11, not xrace00 to
    ''' xrace05.
    ''' </summary>
    Private Sub ITEM_19_LIST()
        ' The offset here is 6 × (19 − 18) = 6, so Case 4 gives 6 + 4 = 10, which is xrace10.
        Select Case ListBox1.SelectedIndex
            Case 0
                PictureBox1.Image = My.Resources.xrace06
                Label1.Text = "256 * 256"
            Case 1
                PictureBox1.Image = My.Resources.xrace07
                Label1.Text = "256 * 256"
            Case 2
                PictureBox1.Image = My.Resources.xrace08
                Label1.Text = "256 * 256"
            Case 3
                PictureBox1.Image = My.Resources.xrace09
                Label1.Text = "256 * 256"
            Case 4
                PictureBox1.Image = My.Resources.xrace10
                Label1.Text = "256 * 256"
            Case 5
                PictureBox1.Image = My.Resources.xrace11
                Label1.Text = "256 * 256"
        End Select
    End Sub
#End Region '<< ITEM_19_LIST >>

#Region "<< Item_20_list >>"
    ''' <summary>
    ''' Third group of six: positions 0 to 5 show xrace12 to xrace17.
    ''' </summary>
    Private Sub ITEM_20_LIST()
        ' The offset here is 6 × 2 = 12, so Case 5 gives 12 + 5 = 17, which is xrace17.
        Select Case ListBox1.SelectedIndex
            Case 0
                PictureBox1.Image = My.Resources.xrace12
                Label1.Text = "256 * 256"
            Case 1
                PictureBox1.Image = My.Resources.xrace13
                Label1.Text = "256 * 256"
            Case 2
                PictureBox1.Image = My.Resources.xrace14
                Label1.Text = "256 * 256"
            Case 3
                PictureBox1.Image = My.Resources.xrace15
                Label1.Text = "256 * 256"
            Case 4
                PictureBox1.Image = My.Resources.xrace16
                Label1.Text = "256 * 256"
            Case 5
                PictureBox1.Image = My.Resources.xrace17
                Label1.Text = "256 * 256"
        End Select
    End Sub
#End Region '<< ITEM_20_LIST >>

#Region "<< Item_21_list >>"
    ''' <summary>
    ''' Fourth group of six: positions 0 to 5 show xrace18 to xrace23.
    ''' </summary>
    Private Sub ITEM_21_LIST()
        ' The offset here is 6 × 3 = 18, so Case 2 gives 18 + 2 = 20, which is xrace20.
        Select Case ListBox1.SelectedIndex
            Case 0
                PictureBox1.Image = My.Resources.xrace18
                Label1.Text = "256 * 256"
            Case 1
                PictureBox1.Image = My.Resources.xrace19
                Label1.Text = "256 * 256"
            Case 2
                PictureBox1.Image = My.Resources.xrace20
                Label1.Text = "256 * 256"
            Case 3
                PictureBox1.Image = My.Resources.xrace21
                Label1.Text = "256 * 256"
            Case 4
                PictureBox1.Image = My.Resources.xrace22
                Label1.Text = "256 * 256"
            ' xrace23 at Case 5 is 18 + 5. The only frame after it, xrace24, is handled in
            ' ITEM_22.
            Case 5
                PictureBox1.Image = My.Resources.xrace23
                Label1.Text = "256 * 256"
        End Select
    End Sub
#End Region '<< ITEM_21_LIST >>

#Region "<< Item_22_list >>"
    ''' <summary>
    ''' Holds only xrace24, the frame left over after four groups of six. Any position other than 0,
    ''' including -1, leaves the display unchanged.
    ''' </summary>
    Private Sub ITEM_22_LIST()
        ' The offset here is 6 × 4 = 24, so position 0 is xrace24. The 25 frames from 00 to 24
        ' split as 4 × 6 + 1, so this group has a single position and one If is enough.
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.xrace24
            ' Every xrace frame, like every race frame, is labelled 256 * 256. Adding a frame of
            ' another size would need its own size text.
            Label1.Text = "256 * 256"
        End If
    End Sub
#End Region '<< ITEM_22_LIST >> 

End Class
