' Previews images for the entry a user picks and builds a copyable "archive:entry" reference for
' it. ComboBox1 chooses an archive and ListBox1 chooses an entry within it. Each ListBox1
' selection change runs a dispatch that either calls a per-archive list method or sets a fixed
' image, then writes the reference into TextBox1. The ITEM_*_LIST methods read ListBox1's index
' and write their result to PictureBox1 and Label1. ThirteenComboBox1 sets how the preview is
' scaled, the back and next buttons step through entries with wrap-around, and ThirteenButton1
' copies the reference.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "ITEM_43"
    ''' <summary>
    ''' Maps the selected entry index to an embedded image and a size caption in Label1. Entries 0
    ''' to 16 show 512 * 512 images, and entries 17 and 18 show 1024 * 1024 images. Any other index,
    ''' including -1 when nothing is selected, leaves the previous image and caption in place.
    ''' </summary>
    Private Sub ITEM_43_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.eax
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources.loadsc0
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources.loadsc1
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources.loadsc2
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources.loadsc3
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 5 Then
            PictureBox1.Image = My.Resources.loadsc4
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources.loadsc5
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 7 Then
            PictureBox1.Image = My.Resources.loadsc6
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 8 Then
            PictureBox1.Image = My.Resources.loadsc7
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 9 Then
            PictureBox1.Image = My.Resources.loadsc8
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 10 Then
            PictureBox1.Image = My.Resources.loadsc9
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources.loadsc10
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 12 Then
            PictureBox1.Image = My.Resources.loadsc11
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 13 Then
            PictureBox1.Image = My.Resources.loadsc12
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 14 Then
            PictureBox1.Image = My.Resources.loadsc13
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 15 Then
            PictureBox1.Image = My.Resources.loadsc14
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 16 Then
            PictureBox1.Image = My.Resources.nvidia
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 17 Then
            ' Larger images offer to switch the preview to stretch mode. Setting ThirteenComboBox1
            ' to 2 raises its SelectedIndexChanged handler, which sets PictureBox1.SizeMode to
            ' StretchImage. The prompt is skipped when index 2 is already chosen. If the user
            ' answers No, they are asked again each time a large image is selected later.
            PictureBox1.Image = My.Resources.title_pc_EU
            Label1.Text = "1024 * 1024"
            If ThirteenComboBox1.SelectedIndex <> 2 Then
                If MsgBox("Stretch Image?", MsgBoxStyle.YesNo) = vbYes Then
                    ThirteenComboBox1.SelectedIndex = 2
                End If
            End If
        ElseIf ListBox1.SelectedIndex = 18 Then
            ' Same prompt as entry 17; the two branches differ only in the image shown.
            PictureBox1.Image = My.Resources.title_pc_US
            Label1.Text = "1024 * 1024"
            If ThirteenComboBox1.SelectedIndex <> 2 Then
                If MsgBox("Stretch Image?", MsgBoxStyle.YesNo) = vbYes Then
                    ThirteenComboBox1.SelectedIndex = 2
                End If
            End If
        End If
    End Sub
#End Region
#Region "ITEM_44"
    ''' <summary>
    ''' Shows the same images as entries 1 to 15 of ITEM_43_LIST, shifted down by one. So entry 0
    ''' here shows loadsc0, where ITEM_43_LIST shows eax. Only indices 0 to 14 are handled, and any
    ''' other index leaves the preview unchanged.
    ''' </summary>
    Private Sub ITEM_44_LIST()
        If ListBox1.SelectedIndex = 0 Then
            PictureBox1.Image = My.Resources.loadsc0
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 1 Then
            PictureBox1.Image = My.Resources.loadsc1
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 2 Then
            PictureBox1.Image = My.Resources.loadsc2
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 3 Then
            PictureBox1.Image = My.Resources.loadsc3
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 4 Then
            PictureBox1.Image = My.Resources.loadsc4
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 5 Then
            PictureBox1.Image = My.Resources.loadsc5
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 6 Then
            PictureBox1.Image = My.Resources.loadsc6
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 7 Then
            PictureBox1.Image = My.Resources.loadsc7
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 8 Then
            PictureBox1.Image = My.Resources.loadsc8
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 9 Then
            PictureBox1.Image = My.Resources.loadsc9
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 10 Then
            PictureBox1.Image = My.Resources.loadsc10
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 11 Then
            PictureBox1.Image = My.Resources.loadsc11
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 12 Then
            PictureBox1.Image = My.Resources.loadsc12
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 13 Then
            PictureBox1.Image = My.Resources.loadsc13
            Label1.Text = "512 * 512"
        ElseIf ListBox1.SelectedIndex = 14 Then
            PictureBox1.Image = My.Resources.loadsc14
            Label1.Text = "512 * 512"
        End If
    End Sub
#End Region
   
    ''' <summary>
    ''' Refreshes the preview whenever the entry selection changes, including changes made by
    ''' BT_Back and BT_Next. The archive index in ComboBox1 picks the branch. Most archives hand off
    ''' to a list method that reads ListBox1's index, but archives 27 to 42 and 45 to 47 show one
    ''' fixed image whichever entry is selected.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Holds the archive name from ComboBox1 with its extension stripped; it is used only to
        ' build the reference text.
        Dim ArchiveName As String
        If ComboBox1.SelectedIndex = 0 Then
            ITEM_00_LIST()
        ElseIf ComboBox1.SelectedIndex = 1 Then
            ITEM_01_LIST()
        ElseIf ComboBox1.SelectedIndex = 2 Then
            ITEM_02_LIST()
        ElseIf ComboBox1.SelectedIndex = 3 Then
            ITEM_03_LIST()
        ElseIf ComboBox1.SelectedIndex = 4 Then
            ITEM_04_LIST()
        ElseIf ComboBox1.SelectedIndex = 5 Then
            ITEM_05_LIST()
        ElseIf ComboBox1.SelectedIndex = 6 Then
            ITEM_06_LIST()
        ElseIf ComboBox1.SelectedIndex = 7 Then
            ITEM_07_LIST()
        ElseIf ComboBox1.SelectedIndex = 8 Then
            ITEM_08_LIST()
        ElseIf ComboBox1.SelectedIndex = 9 Then
            ITEM_09_LIST()
        ElseIf ComboBox1.SelectedIndex = 10 Then
            ITEM_10_LIST()
        ElseIf ComboBox1.SelectedIndex = 11 Then
            ITEM_11_LIST()
        ElseIf ComboBox1.SelectedIndex = 12 Then
            ITEM_12_LIST()
        ElseIf ComboBox1.SelectedIndex = 13 Then
            ITEM_13_LIST()
        ElseIf ComboBox1.SelectedIndex = 14 Then
            ITEM_14_LIST()
        ElseIf ComboBox1.SelectedIndex = 15 Then
            ITEM_15_LIST()
        ElseIf ComboBox1.SelectedIndex = 16 Then
            ITEM_16_LIST()
        ElseIf ComboBox1.SelectedIndex = 17 Then
            ITEM_17_LIST()
        ElseIf ComboBox1.SelectedIndex = 18 Then
            ITEM_18_LIST()
        ElseIf ComboBox1.SelectedIndex = 19 Then
            ITEM_19_LIST()
        ElseIf ComboBox1.SelectedIndex = 20 Then
            ITEM_20_LIST()
        ElseIf ComboBox1.SelectedIndex = 21 Then
            ITEM_21_LIST()
        ElseIf ComboBox1.SelectedIndex = 22 Then
            ITEM_22_LIST()
        ElseIf ComboBox1.SelectedIndex = 23 Then
            ITEM_23_LIST()
        ElseIf ComboBox1.SelectedIndex = 24 Then
            ITEM_24_LIST()
        ElseIf ComboBox1.SelectedIndex = 25 Then
            ITEM_25_LIST()
        ElseIf ComboBox1.SelectedIndex = 26 Then
            ITEM_26_LIST()
        ElseIf ComboBox1.SelectedIndex = 27 Then
            ' From here on each archive has a single image, so the entry selection changes only
            ' the reference text built below.
            PictureBox1.Image = My.Resources.load0uk
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 28 Then
            PictureBox1.Image = My.Resources.loadsc0
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 29 Then
            PictureBox1.Image = My.Resources.loadsc1
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 30 Then
            PictureBox1.Image = My.Resources.loadsc2
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 31 Then
            PictureBox1.Image = My.Resources.loadsc3
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 32 Then
            PictureBox1.Image = My.Resources.loadsc4
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 33 Then
            PictureBox1.Image = My.Resources.loadsc5
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 34 Then
            PictureBox1.Image = My.Resources.loadsc6
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 35 Then
            PictureBox1.Image = My.Resources.loadsc7
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 36 Then
            PictureBox1.Image = My.Resources.loadsc8
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 37 Then
            PictureBox1.Image = My.Resources.loadsc9
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 38 Then
            PictureBox1.Image = My.Resources.loadsc10
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 39 Then
            PictureBox1.Image = My.Resources.loadsc11
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 40 Then
            PictureBox1.Image = My.Resources.loadsc12
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 41 Then
            PictureBox1.Image = My.Resources.loadsc13
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 42 Then
            PictureBox1.Image = My.Resources.loadsc14
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 43 Then
            ITEM_43_LIST()
        ElseIf ComboBox1.SelectedIndex = 44 Then
            ITEM_44_LIST()
        ElseIf ComboBox1.SelectedIndex = 45 Then
            PictureBox1.Image = My.Resources.outro
            Label1.Text = "512 * 512"
        ElseIf ComboBox1.SelectedIndex = 46 Then
            ' These two splash images are captioned 512 * 256, unlike the square sizes used by
            ' every other branch.
            PictureBox1.Image = My.Resources.splash1
            Label1.Text = "512 * 256"
        ElseIf ComboBox1.SelectedIndex = 47 Then
            PictureBox1.Image = My.Resources.splash2
            Label1.Text = "512 * 256"
        End If

        ' The reference is built after every branch, even when ComboBox1's index matches none of
        ' them. So TextBox1 always tracks the current selection, even when the image does not
        ' change.
        ArchiveName = CStr(ComboBox1.SelectedItem)
        ' Replace is case-sensitive and removes every occurrence, so only the exact ".txd" and
        ' ".TXD" forms are stripped and a mixed-case ".Txd" survives. For example, "abc.TXD" with
        ' entry "loadsc3" gives "abc:loadsc3".
        ArchiveName = ArchiveName.Replace(".txd", "")
        ArchiveName = ArchiveName.Replace(".TXD", "")
        ' The & operator turns the selected entry into text. With no entry selected it adds an
        ' empty string, which gives "abc:".
        TextBox1.Text = ArchiveName & ":" & ListBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' Index 0 draws the image at its natural size from the top-left corner, 1 centres it without
    ''' scaling, and 2 stretches it to fill the box. Any other index keeps the current mode.
    ''' ITEM_43_LIST sets index 2 to reach the stretch branch.
    ''' </summary>
    Private Sub ThirteenComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirteenComboBox1.SelectedIndexChanged
        If ThirteenComboBox1.SelectedIndex = 0 Then
            PictureBox1.SizeMode = PictureBoxSizeMode.Normal
        ElseIf ThirteenComboBox1.SelectedIndex = 1 Then
            PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
        ElseIf ThirteenComboBox1.SelectedIndex = 2 Then
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        End If
    End Sub

    ''' <summary>
    ''' Copies the archive:entry reference that ListBox1_SelectedIndexChanged last wrote into
    ''' TextBox1.
    ''' </summary>
    Private Sub ThirteenButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirteenButton1.Click
        ' The copy flag keeps the text on the clipboard after the application exits.
        Clipboard.SetDataObject(TextBox1.Text, True)
    End Sub

    ''' <summary>
    ''' Steps to the previous entry and wraps from the first entry to MaxItem, which this code
    ''' treats as the last index. With no selection (index -1) it also jumps to MaxItem. Each
    ''' assignment raises ListBox1_SelectedIndexChanged, which refreshes the preview and the
    ''' reference.
    ''' </summary>
    Private Sub BT_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Back.Click
        If ListBox1.SelectedIndex > 0 Then
            ListBox1.SelectedIndex -= 1
        Else
            ListBox1.SelectedIndex = MaxItem
        End If
    End Sub

    ''' <summary>
    ''' Steps to the next entry and wraps back to 0 once MaxItem is reached; from no selection (-1)
    ''' it moves to 0. The wrap points follow MaxItem rather than ListBox1's item count, so MaxItem
    ''' has to be kept in step with the list contents.
    ''' </summary>
    Private Sub BT_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Next.Click
        If ListBox1.SelectedIndex < MaxItem Then
            ListBox1.SelectedIndex += 1
        Else
            ListBox1.SelectedIndex = 0
        End If
    End Sub
End Class
