' Shows a preview for the entry chosen in ListBox1. Each method reads ListBox1.SelectedIndex,
' assigns one image from My.Resources to PictureBox1 and writes a matching "N * M" string to
' Label1. All four methods write to the same three controls, so whichever runs last decides what
' is on screen. Each method is a fixed lookup keyed by position, so the list's items must be in
' the same order as the branches of the method used with it. No method clears or resets the
' controls, so an index with no branch leaves the previous picture and text in place.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "LISTS"
    ''' <summary>
    ''' Three-entry lookup for indices 0 to 2, and every entry is paired with the text 64 * 64.
    ''' </summary>
    Private Sub ITEM_23_LIST()
        ' SelectedIndex is -1 when nothing is selected. This Select Case has no Case Else, so -1
        ' or any index above 2 changes neither control.
        Select Case ListBox1.SelectedIndex
            Case 0
                ' The image and the label are set in the same branch, so the two always refer to
                ' the same entry. Adding an item means adding both assignments under a new Case.
                PictureBox1.Image = My.Resources.roulbla
                Label1.Text = "64 * 64"
            Case 1
                PictureBox1.Image = My.Resources.roulgre
                Label1.Text = "64 * 64"
            Case 2
                PictureBox1.Image = My.Resources.roulred
                Label1.Text = "64 * 64"
        End Select
    End Sub

    ''' <summary>
    ''' Thirty-three-entry lookup for indices 0 to 32, where the label text changes in runs: 0-1
    ''' give 16 * 8, 2-7 give 16 * 16, 8-11 give 32 * 16, 12-21 give 32 * 32, 22-23 give 64 * 16,
    ''' 24-26 give 64 * 64, 27-28 give 128 * 128, 29 gives 256 * 128, and 30-32 give 256 * 256.
    ''' </summary>
    Private Sub ITEM_24_LIST()
        ' The ElseIf chain tests the index in ascending order and stops at the first match, so it
        ' behaves like a Select Case. With no final Else, -1 or any index of 33 and above leaves
        ' both controls unchanged.
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.fire
            Label1.Text = "16 * 8"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources.nmef
            Label1.Text = "16 * 8"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources.cbarl
            Label1.Text = "16 * 16"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources.cbarm
            Label1.Text = "16 * 16"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources.cbarr
            Label1.Text = "16 * 16"
        ElseIf ListBox1.SelectedIndex = 5 Then
            PictureBox1.Image = My.Resources.hbarl
            Label1.Text = "16 * 16"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources.hbarm
            Label1.Text = "16 * 16"
        ElseIf ListBox1.SelectedIndex = 7 Then
            PictureBox1.Image = My.Resources.hbarr
            Label1.Text = "16 * 16"

        ElseIf ListBox1.SelectedIndex = 8 Then
            ' Index 8 starts the 32 * 16 run. Selecting the ninth list item shows hi_a with that
            ' text, and the run ends at index 11 with un_c.
            PictureBox1.Image = My.Resources.hi_a
            Label1.Text = "32 * 16"

        ElseIf ListBox1.SelectedIndex = 9 Then
            PictureBox1.Image = My.Resources.hi_c
            Label1.Text = "32 * 16"
        ElseIf ListBox1.SelectedIndex = 10 Then
            PictureBox1.Image = My.Resources.un_a
            Label1.Text = "32 * 16"
        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources.un_c
            Label1.Text = "32 * 16"

        ElseIf ListBox1.SelectedIndex = 12 Then
            PictureBox1.Image = My.Resources.ex1
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 13 Then
            PictureBox1.Image = My.Resources.ex2
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 14 Then
            PictureBox1.Image = My.Resources.ex3
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 15 Then
            PictureBox1.Image = My.Resources.ex4
            Label1.Text = "32 * 32"

        ElseIf ListBox1.SelectedIndex = 16 Then
            PictureBox1.Image = My.Resources.pa
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 17 Then
            PictureBox1.Image = My.Resources.pm2
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 18 Then
            PictureBox1.Image = My.Resources.pm3
            Label1.Text = "32 * 32"

        ElseIf ListBox1.SelectedIndex = 19 Then
            PictureBox1.Image = My.Resources.ps1
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 20 Then
            PictureBox1.Image = My.Resources.ps2
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 21 Then
            PictureBox1.Image = My.Resources.ps3
            Label1.Text = "32 * 32"

        ElseIf ListBox1.SelectedIndex = 22 Then
            ' hi_b and un_b sit at 22 and 23, apart from hi_a, hi_c, un_a and un_c at 8 to 11. If
            ' either is moved in the list, its branch must move too so the 64 * 16 text still
            ' follows it.
            PictureBox1.Image = My.Resources.hi_b
            Label1.Text = "64 * 16"

        ElseIf ListBox1.SelectedIndex = 23 Then
            PictureBox1.Image = My.Resources.un_b
            Label1.Text = "64 * 16"
        ElseIf ListBox1.SelectedIndex = 24 Then
            PictureBox1.Image = My.Resources.kami
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 25 Then
            PictureBox1.Image = My.Resources.ship_x
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 26 Then
            PictureBox1.Image = My.Resources.ufo
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 27 Then
            ' Indices 27 and 28 are the two 128 * 128 entries. They fall between the 64 * 64 run
            ' ending at 26 and the single 256 * 128 entry at 29.
            PictureBox1.Image = My.Resources.bstars
            Label1.Text = "128 * 128"

        ElseIf ListBox1.SelectedIndex = 28 Then
            PictureBox1.Image = My.Resources.fstar
            Label1.Text = "128 * 128"

        ElseIf ListBox1.SelectedIndex = 29 Then
            ' Index 29 is the only entry with 256 * 128, while its neighbours use square text.
            ' Check this branch if the list is reordered around it.
            PictureBox1.Image = My.Resources.splsh
            Label1.Text = "256 * 128"


        ElseIf ListBox1.SelectedIndex = 30 Then
            ' The last three branches, 30 to 32, all use 256 * 256, and 32 is the highest index
            ' this method handles.
            PictureBox1.Image = My.Resources.tvcorn
            Label1.Text = "256 * 256"

        ElseIf ListBox1.SelectedIndex = 31 Then
            PictureBox1.Image = My.Resources.tvl
            Label1.Text = "256 * 256"

        ElseIf ListBox1.SelectedIndex = 32 Then
            PictureBox1.Image = My.Resources.tvr
            Label1.Text = "256 * 256"

        End If
    End Sub

    ''' <summary>
    ''' Six-entry lookup for indices 0 to 5. Every entry is paired with 64 * 64, so the branches
    ''' differ only in the image.
    ''' </summary>
    Private Sub ITEM_25_LIST()
        ' Like the other Select Case lookup, this one has no Case Else. An empty selection (-1) or
        ' an index of 6 and beyond keeps whatever PictureBox1 and Label1 showed before.
        Select Case ListBox1.SelectedIndex
            Case 0
                PictureBox1.Image = My.Resources.bar1_o
                Label1.Text = "64 * 64"
            Case 1
                PictureBox1.Image = My.Resources.bar2_o
                Label1.Text = "64 * 64"
            Case 2
                PictureBox1.Image = My.Resources.bell
                Label1.Text = "64 * 64"
            Case 3
                PictureBox1.Image = My.Resources.cherry
                Label1.Text = "64 * 64"
            Case 4
                PictureBox1.Image = My.Resources.grapes
                Label1.Text = "64 * 64"
            Case 5
                PictureBox1.Image = My.Resources.r_69
                Label1.Text = "64 * 64"
        End Select
    End Sub
    ''' <summary>
    ''' Forty-eight-entry lookup for indices 0 to 47, in which every branch writes 64 * 64. The
    ''' resources follow ascending order of the number after the leading underscore in their names.
    ''' </summary>
    Private Sub ITEM_26_LIST()
        ' Every branch writes the same label text, so adding or removing an item here only
        ' requires the image to match its new index.
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources._4rip
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources._4spider
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources._4weed
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources._5cross
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources._5cross2
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 5 Then
            PictureBox1.Image = My.Resources._5cross3
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources._5gun
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 7 Then
            ' Index 7 begins the _6 group. For example, selecting the eighth item shows _6africa
            ' with 64 * 64.
            PictureBox1.Image = My.Resources._6africa
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 8 Then
            PictureBox1.Image = My.Resources._6aztec
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 9 Then
            PictureBox1.Image = My.Resources._6clown
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 10 Then
            PictureBox1.Image = My.Resources._6crown
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources._7cross
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 12 Then
            PictureBox1.Image = My.Resources._7cross2
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 13 Then
            PictureBox1.Image = My.Resources._7cross3
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 14 Then
            PictureBox1.Image = My.Resources._7mary
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 15 Then
            PictureBox1.Image = My.Resources._8gun
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 16 Then
            PictureBox1.Image = My.Resources._8poker
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 17 Then
            PictureBox1.Image = My.Resources._8sa
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 18 Then
            PictureBox1.Image = My.Resources._8sa2
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 19 Then
            PictureBox1.Image = My.Resources._8sa3
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 20 Then
            PictureBox1.Image = My.Resources._8santos
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 21 Then
            PictureBox1.Image = My.Resources._8westsd
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 22 Then
            PictureBox1.Image = My.Resources._9bullt
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 23 Then
            PictureBox1.Image = My.Resources._9crown
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 24 Then
            PictureBox1.Image = My.Resources._9gun
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 25 Then
            PictureBox1.Image = My.Resources._9gun2
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 26 Then
            PictureBox1.Image = My.Resources._9homby
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 27 Then
            PictureBox1.Image = My.Resources._9rasta
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 28 Then
            ' Indices 28 to 34 are the _10 group. Inserting an item anywhere above this point
            ' shifts every later index by one, so all following branches would need renumbering.
            PictureBox1.Image = My.Resources._10ls
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 29 Then
            PictureBox1.Image = My.Resources._10ls2
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 30 Then
            PictureBox1.Image = My.Resources._10ls3
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 31 Then
            PictureBox1.Image = My.Resources._10ls4
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 32 Then
            PictureBox1.Image = My.Resources._10ls5
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 33 Then
            PictureBox1.Image = My.Resources._10og
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 34 Then
            PictureBox1.Image = My.Resources._10weed
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 35 Then
            PictureBox1.Image = My.Resources._11dice
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 36 Then
            PictureBox1.Image = My.Resources._11dice2
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 37 Then
            PictureBox1.Image = My.Resources._11ggift
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 38 Then
            PictureBox1.Image = My.Resources._11grov2
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 39 Then
            PictureBox1.Image = My.Resources._11grov3
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 40 Then
            PictureBox1.Image = My.Resources._11grove
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 41 Then
            PictureBox1.Image = My.Resources._11jail
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 42 Then
            ' Indices 42 to 47 cover the _12 group, ending with _12myfac at 47, the highest index
            ' handled. Index 48 or more sets nothing.
            PictureBox1.Image = My.Resources._12angel
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 43 Then
            PictureBox1.Image = My.Resources._12bndit
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 44 Then
            PictureBox1.Image = My.Resources._12cross
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 45 Then
            PictureBox1.Image = My.Resources._12dager
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 46 Then
            PictureBox1.Image = My.Resources._12maybr
            Label1.Text = "64 * 64"

        ElseIf ListBox1.SelectedIndex = 47 Then
            PictureBox1.Image = My.Resources._12myfac
            Label1.Text = "64 * 64"

        End If
    End Sub
#End Region
End Class
