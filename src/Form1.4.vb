' Shows a preview picture and its stated pixel size for whichever entry is selected in ListBox1,
' with four methods that each cover a different set of images. Each method reads
' ListBox1.SelectedIndex and walks a chain of equality tests. On the matching branch it puts an
' embedded resource image into PictureBox1 and a fixed size string into Label1. Those three
' controls are the only state the methods share, and each call overwrites what the previous one
' left. No method fills ListBox1 itself, so the list's items must already be in the same order as
' the branches of whichever method is called.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Covers positions 0 through 15. The size text is a literal written beside each image, not
    ''' measured from the resource, so replacing a resource means editing its string too; for
    ''' example, position 14 yields tvbase with "256 * 16".
    ''' </summary>
    Private Sub ITEM_08_LIST()
        ' A SelectedIndex of -1 (nothing selected) or above 15 matches no branch, so the picture
        ' and label from the earlier call stay on screen instead of being cleared.
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.blkdot
            Label1.Text = "4 * 4"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources.brboat
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources.brfly
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources.bronze
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources.goboat
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 5 Then
            PictureBox1.Image = My.Resources.gold
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources.golfly
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 7 Then
            PictureBox1.Image = My.Resources.naward
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 8 Then
            PictureBox1.Image = My.Resources.nawtxt
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 9 Then
            ' Positions 9 and 10 are the only "64 * 64" entries in this list; every other position
            ' from 1 to 13 reports "128 * 128".
            PictureBox1.Image = My.Resources.ribb
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 10 Then
            PictureBox1.Image = My.Resources.ribbw
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources.silboat
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 12 Then
            PictureBox1.Image = My.Resources.silfly
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 13 Then
            PictureBox1.Image = My.Resources.silver
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 14 Then
            PictureBox1.Image = My.Resources.tvbase
            Label1.Text = "256 * 16"
        ElseIf ListBox1.SelectedIndex = 15 Then
            ' tvcorn with "256 * 256" also appears in each of the other three methods, at
            ' positions 15, 19 and 22, so a change to its size text has to be made in four places.
            PictureBox1.Image = My.Resources.tvcorn
            Label1.Text = "256 * 256"
        End If
    End Sub

    ''' <summary>
    ''' Covers positions 0 through 16 with the same structure; sizes here range from "8 * 8" at
    ''' positions 1, 13 and 16 up to "256 * 256" at positions 0, 9 and 15.
    ''' </summary>
    Private Sub ITEM_09_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.backgnd
            Label1.Text = "256 * 256"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources.black
            Label1.Text = "8 * 8"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources.dark
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources.DUALITY
            Label1.Text = "256 * 128"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources.ex1
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 5 Then
            PictureBox1.Image = My.Resources.ex2
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources.ex3
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 7 Then
            PictureBox1.Image = My.Resources.ex4
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 8 Then
            PictureBox1.Image = My.Resources.Health
            Label1.Text = "16 * 4"
        ElseIf ListBox1.SelectedIndex = 9 Then
            PictureBox1.Image = My.Resources.layer
            Label1.Text = "256*256"
        ElseIf ListBox1.SelectedIndex = 10 Then
            ' The light image at position 10 is also used by the last method at position 13, with
            ' the same "32 * 32" text, so both entries must be kept in step.
            PictureBox1.Image = My.Resources.light
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources.power
            Label1.Text = "16 * 4"
        ElseIf ListBox1.SelectedIndex = 12 Then
            PictureBox1.Image = My.Resources.rockshp
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 13 Then
            PictureBox1.Image = My.Resources.shoot
            Label1.Text = "8 * 8"
        ElseIf ListBox1.SelectedIndex = 14 Then
            PictureBox1.Image = My.Resources.thrustG
            Label1.Text = "16 * 16"
        ElseIf ListBox1.SelectedIndex = 15 Then
            PictureBox1.Image = My.Resources.tvcorn
            Label1.Text = "256 * 256"
        ElseIf ListBox1.SelectedIndex = 16 Then
            PictureBox1.Image = My.Resources.white
            Label1.Text = "8 * 8"
        End If
    End Sub

    ''' <summary>
    ''' Covers positions 0 through 21; a selection of 22 or more leaves the display unchanged, just
    ''' as -1 does.
    ''' </summary>
    Private Sub ITEM_10_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.bee1
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources.bee2
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources.beea
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 3 Then
            ' Worked case: selecting the fourth entry gives SelectedIndex 3, which fails the tests
            ' for 0, 1 and 2, then shows bumble with "256 * 128" and skips every later test.
            PictureBox1.Image = My.Resources.bumble
            Label1.Text = "256 * 128"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources.exitw
            Label1.Text = "32 * 16"
        ElseIf ListBox1.SelectedIndex = 5 Then
            PictureBox1.Image = My.Resources.exity
            Label1.Text = "32 * 16"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources.flwr
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 7 Then
            PictureBox1.Image = My.Resources.flwra
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 8 Then
            PictureBox1.Image = My.Resources.ghost
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 9 Then
            PictureBox1.Image = My.Resources.hiscorew
            Label1.Text = "64 * 16"
        ElseIf ListBox1.SelectedIndex = 10 Then
            PictureBox1.Image = My.Resources.hiscorey
            Label1.Text = "64 * 16"
        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources.hive
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 12 Then
            PictureBox1.Image = My.Resources.hon
            Label1.Text = "64 * 64"
        ElseIf ListBox1.SelectedIndex = 13 Then
            PictureBox1.Image = My.Resources.leaf
            Label1.Text = "128 * 32"
        ElseIf ListBox1.SelectedIndex = 14 Then
            PictureBox1.Image = My.Resources.playw
            Label1.Text = "32 * 16"
        ElseIf ListBox1.SelectedIndex = 15 Then
            PictureBox1.Image = My.Resources.playy
            Label1.Text = "32 * 16"
        ElseIf ListBox1.SelectedIndex = 16 Then
            PictureBox1.Image = My.Resources.sky
            Label1.Text = "128 * 128"
        ElseIf ListBox1.SelectedIndex = 17 Then
            PictureBox1.Image = My.Resources.thorn
            Label1.Text = "128 * 64"
        ElseIf ListBox1.SelectedIndex = 18 Then
            PictureBox1.Image = My.Resources.timer
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 19 Then
            PictureBox1.Image = My.Resources.tvcorn
            Label1.Text = "256 * 256"
        ElseIf ListBox1.SelectedIndex = 20 Then
            ' Positions 19 through 21 all report "256 * 256", so the last three entries of this
            ' list share one size string.
            PictureBox1.Image = My.Resources.tvl
            Label1.Text = "256 * 256"
        ElseIf ListBox1.SelectedIndex = 21 Then
            PictureBox1.Image = My.Resources.tvr
            Label1.Text = "256 * 256"
        End If
    End Sub

    ''' <summary>
    ''' Covers positions 0 through 23, the longest of the four chains. Each test rereads
    ''' SelectedIndex in order, so a late entry such as 23 is reached only after 23 failed
    ''' comparisons.
    ''' </summary>
    Private Sub ITEM_11_LIST()
        If ListBox1.SelectedIndex = 0 Then
            ' Positions 0 through 11 are a run of twelve images that all report "32 * 32";
            ' inserting an entry inside that run shifts every later position, and each following
            ' index test would need renumbering to keep pictures matched to list items.
            PictureBox1.Image = My.Resources.explm01
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources.explm02
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources.explm03
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources.explm04
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources.explm05
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 5 Then
            PictureBox1.Image = My.Resources.explm06
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources.explm07
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 7 Then
            PictureBox1.Image = My.Resources.explm08
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 8 Then
            PictureBox1.Image = My.Resources.explm09
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 9 Then
            PictureBox1.Image = My.Resources.explm10
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 10 Then
            PictureBox1.Image = My.Resources.explm11
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources.explm12
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 12 Then
            PictureBox1.Image = My.Resources.force
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 13 Then
            PictureBox1.Image = My.Resources.light
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 14 Then
            PictureBox1.Image = My.Resources.ship
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 15 Then
            PictureBox1.Image = My.Resources.ship2
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 16 Then
            PictureBox1.Image = My.Resources.ship3
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 17 Then
            PictureBox1.Image = My.Resources.shoot_1
            Label1.Text = "8 * 8"
        ElseIf ListBox1.SelectedIndex = 18 Then
            ' Positions 12, 18 and 19 are the only entries in this method that report "64 * 32".
            PictureBox1.Image = My.Resources.shpnorm
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 19 Then
            PictureBox1.Image = My.Resources.shpwarp
            Label1.Text = "64 * 32"
        ElseIf ListBox1.SelectedIndex = 20 Then
            PictureBox1.Image = My.Resources.thrust
            Label1.Text = "32 * 32"
        ElseIf ListBox1.SelectedIndex = 21 Then
            PictureBox1.Image = My.Resources.title
            Label1.Text = "256 * 128"
        ElseIf ListBox1.SelectedIndex = 22 Then
            PictureBox1.Image = My.Resources.tvcorn
            Label1.Text = "256 * 256"
        ElseIf ListBox1.SelectedIndex = 23 Then
            ' The final branch. As in the other methods there is no Else, so an index outside 0
            ' through 23 leaves PictureBox1 and Label1 exactly as they were.
            PictureBox1.Image = My.Resources.warp
            Label1.Text = "16 * 16"
        End If
    End Sub

End Class
