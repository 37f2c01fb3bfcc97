''' <summary>
''' Checks that the whole page lists every passage in order, whether opened from the main window's
''' menu or context item or from the listing's button.
''' </summary>
Public Class WholePageTests
    Private Shared Function AllPassages() As String
        ' Each passage is expected as its file name, a new line, its text with a new line after
        ' each line, then one more new line.
        Return String.Concat(Enumerable.Range(1, 31).Select(Function(n) "v" & n & ".txt" & Environment.NewLine & PassageText("v" & n & ".txt") & Environment.NewLine))
    End Function

    <Fact>
    Public Sub WholePageShowsAllPassagesInOrder()
        Using main As New Form1
            main.Show()
            Dim d As New Driver
            d.OnForm(Of fclsWholePage)(Sub(w)
                                           Assert.Equal(AllPassages(), w.TextBox1.Text)
                                           w.btnClose.PerformClick()
                                       End Sub)
            ' The menu click takes the first step and the context click the second. Each click
            ' returns only once its form has closed.
            d.OnForm(Of fclsWholePage)(Sub(w) Press(w, Keys.Escape))
            main.mnuWholePage.PerformClick()
            main.cmuWholePage.PerformClick()
            d.Check()
        End Using
    End Sub

    <Fact>
    Public Sub ViewAllInTheListingShowsTheWholePageThenClosesTheListing()
        Dim d As New Driver
        ' After the whole page closes, the listing must close itself. With no step left for it,
        ' the Driver would otherwise time out.
        d.OnForm(Of fclsListing)(Sub(l) l.btnWholeP.PerformClick())
        d.OnForm(Of fclsWholePage)(Sub(w)
                                       Assert.Equal(AllPassages(), w.TextBox1.Text)
                                       w.btnClose.PerformClick()
                                   End Sub)
        Using listing As New fclsListing
            listing.ShowDialog()
        End Using
        d.Check()
    End Sub
End Class
