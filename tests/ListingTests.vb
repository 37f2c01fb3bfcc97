''' <summary>
''' Checks the listing form, which shows eight passages a page over four pages. The tests cover its
''' paging, its labels that open each passage in the editor, and the editor's saving and close
''' questions. Each test queues Driver steps for the forms a click will open, then shows the first
''' form modally, so the steps run while ShowDialog waits. Any test that writes passage files puts
''' them back or deletes them in Finally.
''' </summary>
Public Class ListingTests
    ''' <summary>
    ''' Slot k holds the label for the k+1th passage on the page. Boxes keeps the same order.
    ''' </summary>
    Private Shared Function Labels(ByVal l As fclsListing) As Label()
        Return {l.lbl_of_hold1, l.lbl_of_hold2, l.lbl_of_hold3, l.lbl_of_hold4, l.lbl_of_hold5, l.lbl_of_hold6, l.lbl_of_hold7, l.lbl_of_hold8}
    End Function

    Private Shared Function Boxes(ByVal l As fclsListing) As TextBox()
        Return {l.TextBox1, l.TextBox2, l.TextBox3, l.TextBox4, l.TextBox5, l.TextBox6, l.TextBox7, l.TextBox8}
    End Function

    ''' <summary>
    ''' Page 4 is checked with first 25 and last 31. That fills slots 0 to 6, and since last - first
    ''' is 6 and not 7, slot 7 must be hidden.
    ''' </summary>
    Private Shared Sub ShowsPage(ByVal l As fclsListing, ByVal page As Integer, ByVal first As Integer, ByVal last As Integer)
        Assert.Equal("List " & page & " of 4", l.Text)
        For slot As Integer = 0 To last - first
            Assert.Equal("v" & first + slot & ".txt", Labels(l)(slot).Text)
            ' The box is expected to hold the passage as PassageText reads it, with a new line
            ' after each line.
            Assert.Equal(PassageText(Labels(l)(slot).Text), Boxes(l)(slot).Text)
        Next
        Assert.Equal(last - first = 7, Labels(l)(7).Visible)
        Assert.Equal(last - first = 7, Boxes(l)(7).Visible)
    End Sub

    <Fact>
    Public Sub ListingOpensOnTheFirstEightPassages()
        Using main As New Form1
            main.Show()
            ' Both the main menu item and the context item are expected to open the listing on
            ' page 1. Each gets a fresh Driver.
            For Each openListing As Action In New Action() {AddressOf main.mnuListing.PerformClick, AddressOf main.cmuListing.PerformClick}
                Dim d As New Driver
                d.OnForm(Of fclsListing)(Sub(l)
                                             ShowsPage(l, 1, 1, 8)
                                             l.btnClose.PerformClick()
                                         End Sub)
                ' The click returns only after the queued step has closed the listing.
                openListing()
                d.Check()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NextAndPreviousPageThroughAndWrapRound()
        Dim d As New Driver
        d.OnForm(Of fclsListing)(Sub(l)
                                     l.btnNext.PerformClick() : ShowsPage(l, 2, 9, 16)
                                     l.btnNext.PerformClick() : ShowsPage(l, 3, 17, 24)
                                     l.btnNext.PerformClick() : ShowsPage(l, 4, 25, 31)
                                     ' Next on page 4 wraps round to page 1, and Prev on page 1
                                     ' wraps back to page 4.
                                     l.btnNext.PerformClick() : ShowsPage(l, 1, 1, 8)
                                     l.btnPrev.PerformClick() : ShowsPage(l, 4, 25, 31)
                                     l.btnPrev.PerformClick() : ShowsPage(l, 3, 17, 24)
                                     l.btnPrev.PerformClick() : ShowsPage(l, 2, 9, 16)
                                     l.btnClose.PerformClick()
                                 End Sub)
        ' The second listing shown by the loop takes this step and is closed by Esc through the
        ' form's dialog keys.
        d.OnForm(Of fclsListing)(Sub(l) Press(l, Keys.Escape))
        For i As Integer = 1 To 2
            Using listing As New fclsListing
                listing.ShowDialog()
            End Using
        Next
        d.Check()
    End Sub

    <Fact>
    Public Sub EachLabelOpensItsPassageAndTheListingShowsWhatWasSaved()
        ' The text of v1 to v8 is kept so that the Finally block can write it back after the
        ' editors save over it.
        Dim old = Enumerable.Range(1, 8).Select(Function(n) IO.File.ReadAllText(PassageFile("v" & n & ".txt"))).ToList()
        Try
            Dim d As New Driver
            For slot As Integer = 0 To 7
                ' n is declared inside the loop body, so each queued step keeps its own value. The
                ' steps run only after the loop has ended.
                Dim n As Integer = slot + 1
                d.OnForm(Of fclsListing)(Sub(l) Click(Labels(l)(n - 1)))
                d.OnForm(Of fclsInput)(Sub(i)
                                           Assert.Equal(PassageText("v" & n & ".txt"), i.TextBox1.Text)
                                           i.TextBox1.Text = "edited " & n
                                           ' Even passages are saved through mnuSaveExit and odd
                                           ' ones through MenuItem2. Both are expected to save and
                                           ' close the editor, since the listing is checked
                                           ' afterwards for every edit.
                                           If n Mod 2 = 0 Then i.mnuSaveExit.PerformClick() Else i.MenuItem2.PerformClick()
                                       End Sub)
            Next
            d.OnForm(Of fclsListing)(Sub(l)
                                         For n As Integer = 1 To 8
                                             ' A saved one-line passage comes back as that line
                                             ' plus a new line.
                                             Assert.Equal("edited " & n & Environment.NewLine, Boxes(l)(n - 1).Text)
                                         Next
                                         l.btnClose.PerformClick()
                                     End Sub)
            Using listing As New fclsListing
                listing.ShowDialog()
            End Using
            d.Check()
        Finally
            For n As Integer = 1 To 8
                IO.File.WriteAllText(PassageFile("v" & n & ".txt"), old(n - 1))
            Next
        End Try
    End Sub

    ''' <summary>Types into the editor as a person would, so the box counts as changed.</summary>
    Private Shared Sub Type(ByVal i As fclsInput, ByVal text As String)
        ' Setting Text from code clears Modified, so Modified is set after it for the editor to
        ' count the box as changed.
        i.TextBox1.Text = text
        i.TextBox1.Modified = True
    End Sub

    Private Shared Sub Holds(ByVal file As String, ByVal text As String)
        ' The file's single line is read back with a new line after it.
        Assert.Equal(text & Environment.NewLine, PassageText(file))
    End Sub

    <Fact>
    Public Sub EditorSavesAndAsksBeforeClosingOnChangedText()
        ' A file name of its own is used, so v1 to v31 stay untouched; it is deleted in Finally.
        Const file As String = "vEditorTest.txt"
        IO.File.WriteAllText(PassageFile(file), "first")
        Try
            fclsInput.ObjOpen = file
            Dim d As New Driver
            ' Round 1 saves three ways, then closes with no question, since nothing has changed
            ' since the last save.
            d.OnForm(Of fclsInput)(Sub(i)
                                       Type(i, "menu") : i.mnuSave.PerformClick() : Holds(file, "menu")
                                       Type(i, "context") : i.MenuItem1.PerformClick() : Holds(file, "context")
                                       Type(i, "keys") : Press(i, Keys.Control Or Keys.S) : Holds(file, "keys")
                                       i.mnuClose.PerformClick()
                                   End Sub)
            ' In round 2 a change is typed and close is tried. Cancel keeps the same editor open,
            ' so the next step runs on it, and No then closes it without saving.
            d.OnForm(Of fclsInput)(Sub(i)
                                       Type(i, "cancelled")
                                       i.mnuClose.PerformClick()
                                   End Sub)
            d.Answer("Cancel")
            d.OnForm(Of fclsInput)(Sub(i)
                                       Holds(file, "keys")
                                       i.MenuItem3.PerformClick()
                                   End Sub)
            d.Answer("No")
            ' Round 3 answers Yes, so the typed text is expected to be saved.
            d.OnForm(Of fclsInput)(Sub(i)
                                       Type(i, "kept")
                                       i.mnuClose.PerformClick()
                                   End Sub)
            d.Answer("Yes")
            For round As Integer = 1 To 3
                Using editor As New fclsInput
                    editor.ShowDialog()
                End Using
                ' Changed is shared across rounds. Rounds 1 and 3 saved, so they leave it True;
                ' round 2 discarded its edit, so it leaves it False and the file still holds
                ' "keys".
                Assert.Equal(round <> 2, fclsInput.Changed)
                If round = 2 Then Holds(file, "keys")
            Next
            d.Check()
            Holds(file, "kept")
        Finally
            IO.File.Delete(PassageFile(file))
        End Try
    End Sub

    <Fact>
    Public Sub SavingAMissingPassageCreatesIt()
        Const file As String = "vMissingTest.txt"
        fclsInput.ObjOpen = file
        Try
            Dim d As New Driver
            ' The first OK answers the message box expected before the editor opens a missing
            ' file. The second answers the one expected after saving it.
            d.Answer("OK")
            d.OnForm(Of fclsInput)(Sub(i)
                                       i.TextBox1.Text = "new passage"
                                       i.mnuSaveExit.PerformClick()
                                   End Sub)
            d.Answer("OK")
            Using editor As New fclsInput
                editor.ShowDialog()
            End Using
            d.Check()
            Holds(file, "new passage")
        Finally
            IO.File.Delete(PassageFile(file))
        End Try
    End Sub
End Class
