Imports _APP__Sprite_Viewer__v1._0_

' Each test opens the real Form1 (under Xvfb where there is no screen) and drives it through its
' own controls. Title sprites are only reached with Stretched chosen, so no MsgBox blocks the run.
Public Class FormJobsTests

    ''' <summary>
    ''' Show raises the form's Load event and builds its handles before the job runs, and Using
    ''' disposes the form afterwards even when an assertion inside the job throws, so every test
    ''' starts from a freshly opened viewer.
    ''' </summary>
    Private Shared Sub WithForm(ByVal Job As Action(Of Form1))
        Using Viewer As New Form1()
            Viewer.Show()
            Job(Viewer)
        End Using
    End Sub

    ''' <summary>
    ''' Checks all three things the form shows for one sprite: the size label, the reference text
    ''' box and the pixel size of the loaded image. The image's size is compared against the size
    ''' text itself.
    ''' </summary>
    Private Shared Sub AssertShows(ByVal Viewer As Form1, ByVal Size As String, ByVal Reference As String)
        Assert.Equal(Size, Viewer.Label1.Text)
        Assert.Equal(Reference, Viewer.TextBox1.Text)
        ' For example, "512 * 512" splits on the asterisk into "512 " and " 512", and CInt turns
        ' each into 512 for the width and height checks.
        Dim Sides As String() = Size.Split("*"c)
        Assert.Equal(CInt(Sides(0)), Viewer.PictureBox1.Image.Width)
        Assert.Equal(CInt(Sides(1)), Viewer.PictureBox1.Image.Height)
    End Sub

    <Fact>
    Public Sub StartShowsIntro1Centered()
        WithForm(Sub(Viewer)
                     ' On opening, the first archive is chosen and its "intro1" entry is selected
                     ' and shown centred. Back and Next start disabled.
                     Assert.Equal(0, Viewer.ComboBox1.SelectedIndex)
                     Assert.Equal("intro1", Viewer.ListBox1.SelectedItem)
                     AssertShows(Viewer, "512 * 512", "intro1:intro1")
                     Assert.Equal(PictureBoxSizeMode.CenterImage, Viewer.PictureBox1.SizeMode)
                     Assert.False(Viewer.BT_Back.Enabled)
                     Assert.False(Viewer.BT_Next.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingAnArchiveRefillsTheList()
        WithForm(Sub(Viewer)
                     ' Assigning SelectedItem raises the form's selection handler at once, so the
                     ' list is refilled before the next line runs. LD_CARD has 53 entries, and the
                     ' first, cdback, is selected.
                     Viewer.ComboBox1.SelectedItem = "LD_CARD.txd"
                     Assert.Equal(53, Viewer.ListBox1.Items.Count)
                     Assert.Equal(0, Viewer.ListBox1.SelectedIndex)
                     AssertShows(Viewer, "128 * 128", "LD_CARD:cdback")
                     Assert.True(Viewer.BT_Back.Enabled)
                     Assert.True(Viewer.BT_Next.Enabled)

                     Viewer.ComboBox1.SelectedItem = "outro.txd"
                     ' An archive with a single entry disables both Back and Next, even right
                     ' after a multi-entry archive had enabled them.
                     Assert.Equal(1, Viewer.ListBox1.Items.Count)
                     AssertShows(Viewer, "512 * 512", "outro:outro")
                     Assert.False(Viewer.BT_Back.Enabled)
                     Assert.False(Viewer.BT_Next.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingASpriteShowsIt()
        WithForm(Sub(Viewer)
                     Viewer.ComboBox1.SelectedItem = "LD_BEAT.txd"
                     AssertShows(Viewer, "64 * 64", "LD_BEAT:chit")
                     ' Selecting a list index directly loads that entry: index 1 of LD_BEAT is
                     ' circle, at 32 by 32.
                     Viewer.ListBox1.SelectedIndex = 1
                     AssertShows(Viewer, "32 * 32", "LD_BEAT:circle")
                 End Sub)
    End Sub

    <Fact>
    Public Sub BackAndNextWrapAtBothEnds()
        WithForm(Sub(Viewer)
                     Viewer.ComboBox1.SelectedItem = "LD_CARD.txd"
                     ' Back from index 0 wraps to the last index, 52 of 53 (cd10c). Next from 52
                     ' wraps to 0, and a second Next reaches index 1 (cd9s).
                     Viewer.BT_Back.PerformClick()
                     Assert.Equal(52, Viewer.ListBox1.SelectedIndex)
                     AssertShows(Viewer, "128 * 128", "LD_CARD:cd10c")
                     Viewer.BT_Next.PerformClick()
                     Assert.Equal(0, Viewer.ListBox1.SelectedIndex)
                     Viewer.BT_Next.PerformClick()
                     AssertShows(Viewer, "128 * 128", "LD_CARD:cd9s")
                 End Sub)
    End Sub

    <Fact>
    Public Sub DisplayModeSetsSizeMode()
        WithForm(Sub(Viewer)
                     Dim Modes As PictureBoxSizeMode() = {PictureBoxSizeMode.Normal, PictureBoxSizeMode.CenterImage, PictureBoxSizeMode.StretchImage}
                     ' Display-mode index 0 maps to Normal, 1 to CenterImage and 2 to
                     ' StretchImage. Stepping 2, 1, 0 makes every assignment after the first a
                     ' change of index, so the form's handler fires each time.
                     For Index As Integer = 2 To 0 Step -1
                         Viewer.ThirteenComboBox1.SelectedIndex = Index
                         Assert.Equal(Modes(Index), Viewer.PictureBox1.SizeMode)
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub CopyPutsTheReferenceOnTheClipboard()
        WithForm(Sub(Viewer)
                     Viewer.ComboBox1.SelectedItem = "LD_CARD.txd"
                     ' Index 5 of LD_CARD is cd8s. Clicking the copy button puts the
                     ' archive-qualified reference on the clipboard, the same text shown in
                     ' TextBox1.
                     Viewer.ListBox1.SelectedIndex = 5
                     Viewer.ThirteenButton1.PerformClick()
                     Assert.Equal("LD_CARD:cd8s", Clipboard.GetText())
                 End Sub)
    End Sub

    <Fact>
    Public Sub TitleSpriteWithStretchedOnAsksNothing()
        WithForm(Sub(Viewer)
                     ' Stretched is chosen before the archive, so the title sprite at index 17 of
                     ' LOADSCS loads at 1024 by 1024 and the size mode stays StretchImage.
                     Viewer.ThirteenComboBox1.SelectedIndex = 2
                     Viewer.ComboBox1.SelectedItem = "LOADSCS.txd"
                     Viewer.ListBox1.SelectedIndex = 17
                     AssertShows(Viewer, "1024 * 1024", "LOADSCS:title_pc_EU")
                     Assert.Equal(PictureBoxSizeMode.StretchImage, Viewer.PictureBox1.SizeMode)
                 End Sub)
    End Sub

    ' Every entry of every archive: the image matches its size text, the reference is built
    ' from the archive's name, and << from the first entry lands on the last (MaxItem).
    <Fact>
    Public Sub EveryArchiveEntryLoadsItsSprite()
        WithForm(Sub(Viewer)
                     ' Set once, ahead of the loop, so every title entry in every archive is
                     ' reached in stretched mode.
                     Viewer.ThirteenComboBox1.SelectedIndex = 2
                     For Archive As Integer = 0 To Viewer.ComboBox1.Items.Count - 1
                         Viewer.ComboBox1.SelectedIndex = Archive
                         Dim Name As String = Viewer.ComboBox1.Items(Archive)
                         Dim Count As Integer = Viewer.ListBox1.Items.Count
                         Assert.True(Count > 0, Name)
                         ' Next is enabled exactly when the archive has more than one entry.
                         Assert.Equal(Count > 1, Viewer.BT_Next.Enabled)
                         For Entry As Integer = 0 To Count - 1
                             Viewer.ListBox1.SelectedIndex = Entry
                             ' The reference drops everything from the last dot of the archive
                             ' name, so "LD_CARD.txd" with entry "cdback" gives "LD_CARD:cdback".
                             Dim Reference As String = Name.Substring(0, Name.LastIndexOf("."c)) & ":" & Viewer.ListBox1.Items(Entry)
                             ' The label's own text is passed as the expected size, so this checks
                             ' only that the image agrees with whatever size the label reports.
                             AssertShows(Viewer, Viewer.Label1.Text, Reference)
                         Next
                         ' Only multi-entry archives are checked for wrap-around, because Back is
                         ' disabled when there is a single entry.
                         If Count > 1 Then
                             Viewer.ListBox1.SelectedIndex = 0
                             Viewer.BT_Back.PerformClick()
                             Assert.Equal(Count - 1, Viewer.ListBox1.SelectedIndex)
                         End If
                     Next
                 End Sub)
    End Sub
End Class
