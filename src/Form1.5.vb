' Shows a preview of one of the application's embedded image resources, chosen by the position
' selected in ListBox1. Each of the three methods reads ListBox1.SelectedIndex, assigns the
' matching My.Resources image to PictureBox1 and writes a fixed text into Label1. The
' index-to-resource mapping is purely positional, so the items in ListBox1 must be in the same
' order as the cases of whichever method is called. The methods share no state beyond these three
' controls and can be called in any order; each matching call replaces the previous preview.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Preview mapping for a four-entry list, positions 0 through 3. Any other SelectedIndex,
    ''' including -1 when no item is selected, matches no Case, so PictureBox1 and Label1 keep
    ''' whatever the last call showed.
    ''' </summary>
    Private Sub ITEM_14_LIST()
        Select Case ListBox1.SelectedIndex

            Case 0
                PictureBox1.Image = My.Resources.AirLogo
                ' The label text is a literal paired with the resource here, not computed from the
                ' loaded image, so changing a resource means updating this string too.
                Label1.Text = "256 * 128"
            Case 1
                PictureBox1.Image = My.Resources.blkdot
                Label1.Text = "4 * 4"
            Case 2
                PictureBox1.Image = My.Resources.tvbase
                Label1.Text = "256 * 16"
            ' The tvcorn resource also appears at position 46 of ITEM_12_LIST with the same "256 *
            ' 256" text; keep the two entries consistent if either changes.
            Case 3
                PictureBox1.Image = My.Resources.tvcorn
                Label1.Text = "256 * 256"
        End Select
    End Sub

    ''' <summary>
    ''' Preview mapping for an eleven-entry list, positions 0 through 10; an index outside that
    ''' range, such as -1, changes nothing.
    ''' </summary>
    Private Sub ITEM_13_LIST()
        Select Case ListBox1.SelectedIndex

            Case 0
                PictureBox1.Image = My.Resources.backbet
                Label1.Text = "512 * 512"
            ' Positions 1 and 2 use separate resources, butnA and butnAo, that carry the same
            ' text, and positions 3 to 10 likewise share one text; the shared text is repeated in
            ' every branch rather than derived.
            Case 1
                PictureBox1.Image = My.Resources.butnA
                Label1.Text = "256 * 64"
            Case 2
                PictureBox1.Image = My.Resources.butnAo
                Label1.Text = "256 * 64"
            Case 3
                PictureBox1.Image = My.Resources.butnB
                Label1.Text = "64 * 64"
            Case 4
                PictureBox1.Image = My.Resources.butnBo
                Label1.Text = "64 * 64"
            Case 5
                PictureBox1.Image = My.Resources.butnC
                Label1.Text = "64 * 64"
            ' Positions 6 to 10 run Ric1 to Ric5 in order, so position n shows Ric(n-5); for
            ' example, SelectedIndex 8 gives Ric3. Reordering the list items would break this
            ' correspondence.
            Case 6
                PictureBox1.Image = My.Resources.Ric1
                Label1.Text = "64 * 64"
            Case 7
                PictureBox1.Image = My.Resources.Ric2
                Label1.Text = "64 * 64"
            Case 8
                PictureBox1.Image = My.Resources.Ric3
                Label1.Text = "64 * 64"
            Case 9
                PictureBox1.Image = My.Resources.Ric4
                Label1.Text = "64 * 64"
            Case 10
                PictureBox1.Image = My.Resources.Ric5
                Label1.Text = "64 * 64"
        End Select
    End Sub


    ''' <summary>
    ''' Preview mapping for a 57-entry list, positions 0 through 56, written as an If/ElseIf chain
    ''' instead of Select Case; the effect is the same, with one branch per position and no Else, so
    ''' an unmatched index such as -1 leaves the preview unchanged. The chain rereads SelectedIndex
    ''' at each test, up to 57 reads for the last entry.
    ''' </summary>
    Private Sub ITEM_12_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.bckgrnd
            Label1.Text = "256 * 32"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources.blue
            Label1.Text = "2 * 2"
        ElseIf ListBox1.SelectedIndex = 2 Then
            ' Positions 2 to 9 hold the eight numbered bride resources in order, so position n
            ' shows bride(n-1); SelectedIndex 5 shows bride4.
            PictureBox1.Image = My.Resources.bride1
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources.bride2
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources.bride3
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 5 Then
            PictureBox1.Image = My.Resources.bride4
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources.bride5
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 7 Then
            PictureBox1.Image = My.Resources.bride6
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 8 Then
            PictureBox1.Image = My.Resources.bride7
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 9 Then
            PictureBox1.Image = My.Resources.bride8
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 10 Then
            PictureBox1.Image = My.Resources.bushes
            Label1.Text = "128 * 64"
        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources.fen
            Label1.Text = "256 * 64"
        ElseIf ListBox1.SelectedIndex = 12 Then
            ' The gride group follows the same pattern at positions 12 to 19, so position n shows
            ' gride(n-11); SelectedIndex 15 gives gride4.
            PictureBox1.Image = My.Resources.gride1
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 13 Then
            PictureBox1.Image = My.Resources.gride2
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 14 Then
            PictureBox1.Image = My.Resources.gride3
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 15 Then
            PictureBox1.Image = My.Resources.gride4
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 16 Then
            PictureBox1.Image = My.Resources.gride5
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 17 Then
            PictureBox1.Image = My.Resources.gride6
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 18 Then
            PictureBox1.Image = My.Resources.gride7
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 19 Then
            PictureBox1.Image = My.Resources.gride8
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 20 Then
            ' The hrs group occupies positions 20 to 27, position n showing hrs(n-19), and is the
            ' only numbered group here paired with "128 * 128".
            PictureBox1.Image = My.Resources.hrs1
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 21 Then
            PictureBox1.Image = My.Resources.hrs2
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 22 Then
            PictureBox1.Image = My.Resources.hrs3
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 23 Then
            PictureBox1.Image = My.Resources.hrs4
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 24 Then
            PictureBox1.Image = My.Resources.hrs5
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 25 Then
            PictureBox1.Image = My.Resources.hrs6
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 26 Then
            PictureBox1.Image = My.Resources.hrs7
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 27 Then
            PictureBox1.Image = My.Resources.hrs8
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 28 Then
            PictureBox1.Image = My.Resources.pole2
            Label1.Text = "256 * 256"
        ElseIf ListBox1.SelectedIndex = 29 Then
            ' pride1 to pride8 fill positions 29 to 36, position n showing pride(n-28); for
            ' example, SelectedIndex 32 gives pride4.
            PictureBox1.Image = My.Resources.pride1
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 30 Then
            PictureBox1.Image = My.Resources.pride2
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 31 Then
            PictureBox1.Image = My.Resources.pride3
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 32 Then
            PictureBox1.Image = My.Resources.pride4
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 33 Then
            PictureBox1.Image = My.Resources.pride5
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 34 Then
            PictureBox1.Image = My.Resources.pride6
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 35 Then
            PictureBox1.Image = My.Resources.pride7
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 36 Then
            PictureBox1.Image = My.Resources.pride8
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 37 Then
            ' rride1 to rride8 fill positions 37 to 44, position n showing rride(n-36), so
            ' SelectedIndex 40 gives rride4.
            PictureBox1.Image = My.Resources.rride1
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 38 Then
            PictureBox1.Image = My.Resources.rride2
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 39 Then
            PictureBox1.Image = My.Resources.rride3
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 40 Then
            PictureBox1.Image = My.Resources.rride4
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 41 Then
            PictureBox1.Image = My.Resources.rride5
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 42 Then
            PictureBox1.Image = My.Resources.rride6
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 43 Then
            PictureBox1.Image = My.Resources.rride7
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 44 Then
            PictureBox1.Image = My.Resources.rride8
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 45 Then
            ' Positions 45 to 48 are single resources sharing "256 * 256"; position 46 reuses
            ' tvcorn, which ITEM_14_LIST also shows at its position 3.
            PictureBox1.Image = My.Resources.trees
            Label1.Text = "256 * 256"
        ElseIf ListBox1.SelectedIndex = 46 Then
            PictureBox1.Image = My.Resources.tvcorn
            Label1.Text = "256 * 256"
        ElseIf ListBox1.SelectedIndex = 47 Then
            PictureBox1.Image = My.Resources.tvl
            Label1.Text = "256 * 256"
        ElseIf ListBox1.SelectedIndex = 48 Then
            PictureBox1.Image = My.Resources.tvr
            Label1.Text = "256 * 256"
        ElseIf ListBox1.SelectedIndex = 49 Then
            ' yride1 to yride8 fill the last positions, 49 to 56, position n showing yride(n-48);
            ' position 56 is the highest index this method handles, so a list item added after it
            ' would leave the preview unchanged.
            PictureBox1.Image = My.Resources.yride1
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 50 Then
            PictureBox1.Image = My.Resources.yride2
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 51 Then
            PictureBox1.Image = My.Resources.yride3
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 52 Then
            PictureBox1.Image = My.Resources.yride4
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 53 Then
            PictureBox1.Image = My.Resources.yride5
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 54 Then
            PictureBox1.Image = My.Resources.yride6
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 55 Then
            PictureBox1.Image = My.Resources.yride7
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 56 Then
            PictureBox1.Image = My.Resources.yride8
            Label1.Text = "64 * 32"
        End If
    End Sub


End Class
