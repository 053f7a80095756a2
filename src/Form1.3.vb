' Shows a preview of an embedded image resource for the selected list entry, with a text label
' giving its size in pixels. Each ITEM_xx_LIST routine maps ListBox1.SelectedIndex to one
' resource, so an entry's position in the list is the only link between that entry and the picture
' shown. The list therefore has to be filled in the same order each routine tests. OneItem
' prepares the list for groups that hold a single entry and turns off the back and next buttons.
' An index that no branch matches, such as -1 when nothing is selected, leaves the previous
' picture and label in place.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reduces the list to the one given entry and leaves the form with no way to step through
    ''' entries, for groups whose routine only answers index 0.
    ''' </summary>
    Private Sub OneItem(ByVal Item As String)
        ' Clearing drops the selection to -1, so setting it to 0 afterwards is a real change and
        ' WinForms raises SelectedIndexChanged for it.
        ListBox1.Items.Clear()
        ListBox1.Items.Add(Item)
        ' Index 0 is the only index that ITEM_00_LIST to ITEM_03_LIST respond to, so selecting it
        ' here lines the list up with those routines.
        ListBox1.SelectedIndex = 0
        ' MaxItem is reset to 0 to match the single entry, which now sits at index 0.
        MaxItem = 0
        ' Both step buttons are disabled because with one entry there is no earlier or later item
        ' to move to.
        BT_Back.Enabled = False
        BT_Next.Enabled = False
    End Sub
    ''' <summary>
    ''' A single-entry group: only index 0, the one OneItem selects, is answered, and any other
    ''' index changes nothing.
    ''' </summary>
    Private Sub ITEM_00_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.intro1
            Label1.Text = "512 * 512"
        End If
    End Sub
    ''' <summary>
    ''' Follows the same single-entry pattern as ITEM_00_LIST with a different 512 * 512 resource,
    ''' as do ITEM_02_LIST and ITEM_03_LIST below.
    ''' </summary>
    Private Sub ITEM_01_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.intro2
            Label1.Text = "512 * 512"
        End If
    End Sub
    Private Sub ITEM_02_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.intro3
            Label1.Text = "512 * 512"
        End If
    End Sub
    Private Sub ITEM_03_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.intro4
            Label1.Text = "512 * 512"
        End If
    End Sub
    ''' <summary>
    ''' Fourteen entries, at indexes 0 to 13. The size text is a fixed string written beside each
    ''' image and is not read from the bitmap, so a replaced resource of another size needs its
    ''' label edited by hand.
    ''' </summary>
    Private Sub ITEM_04_LIST()
        If ListBox1.SelectedIndex = 0 Then
            ' Index 0 is the only entry in this group labelled 64 * 64, and every later branch
            ' labels 32 * 32.
            PictureBox1.Image = My.Resources.chit
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 1 Then
            ' The resources in this routine run in alphabetical order of name from chit at index 0
            ' to upr at index 13. Inserting one in that order means shifting every later index by
            ' one, both in the list and in these branches.
            PictureBox1.Image = My.Resources.circle
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources.cring
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources.cross
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources.down
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 5 Then
            PictureBox1.Image = My.Resources.downl
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources.downr
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 7 Then
            PictureBox1.Image = My.Resources.left
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 8 Then
            PictureBox1.Image = My.Resources.right
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 9 Then
            PictureBox1.Image = My.Resources.square
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 10 Then
            PictureBox1.Image = My.Resources.triang
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources.up
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 12 Then
            PictureBox1.Image = My.Resources.upl
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 13 Then
            PictureBox1.Image = My.Resources.upr
            Label1.Text = "32 * 32"
        End If
    End Sub
    ''' <summary>
    ''' Three entries: two 128 * 128 images at indexes 0 and 1, with bum2 placed ahead of bum1, and
    ''' a much smaller image at index 2.
    ''' </summary>
    Private Sub ITEM_05_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.bum2
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources.bum1
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 2 Then
            ' This is the only 4 * 4 label anywhere in these routines.
            PictureBox1.Image = My.Resources.blkdot
            Label1.Text = "4 * 4"
        End If
    End Sub
    ''' <summary>
    ''' Fifty-three entries, all labelled 128 * 128: cdback at index 0, then 52 entries in groups of
    ''' four. For an index i of 1 or more, (i - 1) \ 4 picks the group and (i - 1) Mod 4 picks the
    ''' suffix s, h, d or c, in that order. The groups run 9 down to 1, then 13 down to 10. Example:
    ''' i = 38 gives 37 \ 4 = 9 and 37 Mod 4 = 1, which is the tenth group (13) with suffix h, so
    ''' cd13h.
    ''' </summary>
    Private Sub ITEM_06_LIST()
        If ListBox1.SelectedIndex = 0 Then
            ' Index 0 is the only entry outside the groups of four, which is why the group
            ' arithmetic subtracts one first.
            PictureBox1.Image = My.Resources.cdback
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 1 Then
            ' The 9 group covers indexes 1 to 4, with h, d and c following s at 2, 3 and 4.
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
            ' The 1 group takes indexes 33 to 36 and ends the downward run from 9.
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
            ' Numbering jumps from 1 to 13 here rather than carrying on downward, and 13 down to
            ' 10 fill indexes 37 to 52.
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
            PictureBox1.Image = My.Resources.cd10s
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 50 Then
            PictureBox1.Image = My.Resources.cd10h
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 51 Then
            PictureBox1.Image = My.Resources.cd10d
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 52 Then
            ' Index 52 is the last branch, so a list longer than 53 entries would show nothing new
            ' from index 53 on.
            PictureBox1.Image = My.Resources.cd10c
            Label1.Text = "128 * 128"
        End If
    End Sub
    ''' <summary>
    ''' Six entries, at indexes 0 to 5, and every one is labelled 32 * 32 whatever its resource name
    ''' suggests.
    ''' </summary>
    Private Sub ITEM_07_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.thumbup
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources.thumbdn
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources.goodcha
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources.dpad_lr
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 4 Then
            ' The label is 32 * 32 here like its neighbours; only the hard-coded string is shown,
            ' so the number in the resource name plays no part.
            PictureBox1.Image = My.Resources.dpad_64
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 5 Then
            ' Index 5 is the last branch, and any higher index leaves the previous image and label
            ' showing.
            PictureBox1.Image = My.Resources.badchat
            Label1.Text = "32 * 32"
        End If
    End Sub
End Class
