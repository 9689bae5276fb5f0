''' <summary>
''' One test a job, through the forms' default instances as the program's start and Search use them.
''' The image service stand-in answers as the HTTP proxy that http_proxy names.
''' </summary>
Public Class EmblemGeneratorTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test runs between this
    ''' constructor and Dispose.
    ''' </summary>
    Public Sub New()
        ' Shows the default instance so its start-up handlers fill the six lists and load the
        ' first picture. DoEvents then lets queued window messages run before any assertion reads
        ' the form.
        EmblemGenerator.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Once the default instance is disposed, the next reference to EmblemGenerator creates a
        ' fresh form, so no selection or size carries over into the next test.
        EmblemGenerator.Dispose()
    End Sub

    ' The address as the handlers build it from the six lists and the size bar.
    Private Shared Function Address() As String
        With EmblemGenerator
            Return "http://www.bungie.net/Stats/halo2emblem.ashx?s=" & .ImageSize.Value & "&0=" & .PrimaryPlayerColor1.SelectedIndex & "&1=" & .SecondaryPlayerColor1.SelectedIndex & "&2=" & .PrimaryEmblemColor1.SelectedIndex & "&3=" & .SecondaryEmblemColor1.SelectedIndex & "&f=" & .Emblem1.SelectedIndex & "&b=" & .Background1.SelectedIndex & "&fl=1&.jpg"
        End With
    End Function

    <Fact>
    Public Sub StartShowsTheStartUpChoicesAndTheMainPicture()
        With EmblemGenerator
            Assert.Equal(New Object() {"Seventh Column", "Solid", "Cobalt", "Cobalt", "White", "Cobalt"}, New Object() {.Emblem1.SelectedItem, .Background1.SelectedItem, .PrimaryPlayerColor1.SelectedItem, .SecondaryPlayerColor1.SelectedItem, .PrimaryEmblemColor1.SelectedItem, .SecondaryEmblemColor1.SelectedItem})
            Assert.Equal(250, .ImageSize.Value)
            Assert.Equal("250 x 250", .LabelSize.Text)
            ' Checks that the main picture and MainImage hold the same Image object, not two equal
            ' copies.
            Assert.Same(.Main.Image, .MainImage.Image)
        End With
    End Sub

    <Fact>
    Public Sub EachListChangeRebuildsTheAddressAndShowsItsImage()
        With EmblemGenerator
            For Each list As ComboBox In {.Emblem1, .Background1, .PrimaryPlayerColor1, .SecondaryPlayerColor1, .PrimaryEmblemColor1, .SecondaryEmblemColor1}
                list.SelectedIndex = 1
                ' The whole address is compared after each single change, so a handler that
                ' dropped or misplaced any other list's position fails here.
                Assert.Equal(Address(), .MainImage.ImageLocation)
                Assert.Equal(New Size(250, 250), .MainImage.Image.Size)
            Next
        End With
    End Sub

    <Fact>
    Public Sub ScrollingTheSizeBarSetsTheLabelAndTheAddress()
        With EmblemGenerator
            .ImageSize.Value = 120
            ' Setting Value raises no Scroll event, so the protected OnScroll is invoked through
            ' reflection to raise it as a finished drag would.
            GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(.ImageSize, {New ScrollEventArgs(ScrollEventType.EndScroll, 120)})
            Assert.Equal("120 x 120", .LabelSize.Text)
            Assert.Contains("?s=120&", .MainImage.ImageLocation)
            Assert.Equal(New Size(120, 120), .MainImage.Image.Size)
        End With
    End Sub

    ' Mono puts the image on the X clipboard, but its Clipboard.GetImage reads none back.
    <Fact>
    Public Sub CopyImagePutsThePreviewOnTheClipboard()
        Clipboard.Clear()
        EmblemGenerator.CopyImageToolStripMenuItem.PerformClick()
        Assert.True(Clipboard.ContainsImage())
    End Sub

    ' A timer answers the modal dialog as a user would: it reads the proposed name, types a path, saves.
    <Fact>
    Public Sub SaveImageProposesThePositionsAndWritesThePreview()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "emblem-test.bmp")
        IO.File.Delete(path)
        Dim proposed As String = Nothing
        ' This Windows Forms timer ticks on the UI thread, so it still fires inside the modal loop
        ' that the PerformClick below blocks in.
        Dim answer As New Timer With {.Interval = 500}
        AddHandler answer.Tick, Sub()
                                    ' Stopping first means the dialog is answered only once.
                                    answer.Stop()
                                    ' The save dialog is the most recently opened form.
                                    Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                    proposed = dialog.ActiveControl.Text
                                    dialog.ActiveControl.Text = path
                                    dialog.AcceptButton.PerformClick()
                                End Sub
        answer.Start()
        EmblemGenerator.SaveImageAs.PerformClick()
        ' The proposed name ends with the size bar's 250.
        Assert.Equal("001010010250", proposed)
        Using saved As Image = Image.FromFile(path)
            Assert.Equal(EmblemGenerator.MainImage.Image.Size, saved.Size)
        End Using
    End Sub

    <Fact>
    Public Sub CopyURLCopiesTheAddressOrTheHeaderIconAddress()
        EmblemGenerator.CopyURLToolStripMenuItem.PerformClick()
        Assert.Equal(Address(), Clipboard.GetText())
        ' With no location set, Copy URL falls back to the header icon address.
        EmblemGenerator.MainImage.ImageLocation = ""
        EmblemGenerator.CopyURLToolStripMenuItem.PerformClick()
        Assert.Equal("http://bungie.net/images/Themes/Halo2Stats/ClanHeaderIcon.jpg", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub RandomEmblemStaysWithinEveryList()
        With EmblemGenerator
            For press As Integer = 1 To 50
                Dim before As String = .MainImage.ImageLocation
                .RandomLogoToolStripMenuItem.PerformClick()
                ' Comparing against the previous address makes each of the 50 presses prove a
                ' change. The next assertion proves that the new address still matches all six
                ' positions.
                Assert.NotEqual(before, .MainImage.ImageLocation)
                Assert.Equal(Address(), .MainImage.ImageLocation)
            Next
        End With
    End Sub

    <Fact>
    Public Sub SearchShowsTheGamertagsEmblemAndClosesItsWindow()
        EmblemGenerator.SearchforEmblemToolStripMenuItem.PerformClick()
        Dim window As Search = Search
        window.Gamertag.Text = "Master Chief"
        window.Button1.PerformClick()
        With EmblemGenerator
            Assert.Equal("http://emblems.example/emblem.asp?gt=Master Chief", .MainImage.ImageLocation)
            Assert.Equal(New Size(90, 90), .MainImage.Image.Size)
            Assert.Equal(90, .ImageSize.Value)
            Assert.Equal("90 x 90", .LabelSize.Text)
        End With
        Assert.False(window.Visible)
    End Sub
End Class
