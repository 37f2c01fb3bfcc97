''' <summary>
''' Checks the main window: its title and today's passage at start, the three controls each for
''' today and for a random passage, the choice between the header label and the scrolling box, the
''' two ways to close, and the messages for a missing or empty passage. Tests that rewrite today's
''' file restore its old text in Finally.
''' </summary>
Public Class MainWindowTests
    ''' <summary>
    ''' The day of the month picks the file, so the 7th of a month uses v7.txt.
    ''' </summary>
    Private ReadOnly today As String = "v" & Date.Today.Day & ".txt"

    <Fact>
    Public Sub StartShowsTodaysPassageUnderTodaysDate()
        Using main As New Form1
            main.Show()
            Assert.Equal("God's Word for Today ... " & Date.Today.ToString("MMM d, yyyy"), main.Text)
            Assert.Equal(PassageText(today), main.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TodayShowsTodaysPassageAgain()
        Using main As New Form1
            main.Show()
            For Each showToday As Action In New Action() {AddressOf main.btnToday.PerformClick, AddressOf main.mnuTodayV.PerformClick, AddressOf main.cmuToday.PerformClick}
                ' The box is cleared so that each control must fill it again.
                main.TextBox1.Text = ""
                showToday()
                Assert.Equal(PassageText(today), main.TextBox1.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RandomShowsAPassageOtherThanTheLastRandomOne()
        Dim passages = Enumerable.Range(1, 31).Select(Function(n) PassageText("v" & n & ".txt")).ToList()
        Using main As New Form1
            main.Show()
            Dim showRandom As Action() = {AddressOf main.btnRandom.PerformClick, AddressOf main.mnuRandV.PerformClick, AddressOf main.cmuRand.PerformClick}
            Dim last As String = Nothing
            ' Thirty clicks cycle through the three random controls. Each result must be one of
            ' the 31 passages and must differ from the one before it.
            For i As Integer = 0 To 29
                showRandom(i Mod 3)()
                Assert.Contains(main.TextBox1.Text, passages)
                Assert.NotEqual(last, main.TextBox1.Text)
                last = main.TextBox1.Text
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ShortPassageShowsInTheHeaderAndLongOneInTheScrollingBox()
        Dim old As String = IO.File.ReadAllText(PassageFile(today))
        Dim shortOne As String = "Jesus wept." & vbLf & vbLf & "John 11:35" & vbLf
        Try
            Using main As New Form1
                main.Show()
                ' Short and long passages alternate, so the switch is checked both ways. A passage
                ' of 325 characters, and one of 12 lines, are each expected to count as long.
                For Each passage In {shortOne, New String("a"c, 325), shortOne, String.Join(vbLf, Enumerable.Repeat("a", 12))}
                    IO.File.WriteAllText(PassageFile(today), passage)
                    main.btnToday.PerformClick()
                    Dim isShort As Boolean = passage Is shortOne
                    Assert.Equal(Not isShort, main.TextBox1.Visible)
                    If isShort Then Assert.Equal(PassageText(today), main.Label1.Text)
                Next
            End Using
        Finally
            IO.File.WriteAllText(PassageFile(today), old)
        End Try
    End Sub

    <Fact>
    Public Sub ExitAndCloseCloseTheWindow()
        ' A Using block is not used here, since closing a shown non-modal form disposes it, and
        ' IsDisposed checks exactly that.
        Dim main As New Form1
        main.Show()
        main.mnuExit.PerformClick()
        Assert.True(main.IsDisposed)
        main = New Form1
        main.Show()
        main.cmuClose.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub MissingOrEmptyPassageShowsItsMessageAndTheProgramGoesOn()
        Dim old As String = IO.File.ReadAllText(PassageFile(today))
        Using main As New Form1
            main.Show()
            Try
                IO.File.Delete(PassageFile(today))
                Dim d As New Driver
                ' Deleting today's file is expected to raise one message box, answered OK, and to
                ' leave the box empty.
                d.Answer("OK")
                main.btnToday.PerformClick()
                d.Check()
                Assert.Equal("", main.TextBox1.Text)
                IO.File.WriteAllText(PassageFile(today), "")
                d.Answer("OK")
                ' "stale" makes sure an empty file clears text that was already shown.
                main.TextBox1.Text = "stale"
                main.btnToday.PerformClick()
                d.Check()
                Assert.Equal("", main.TextBox1.Text)
            Finally
                IO.File.WriteAllText(PassageFile(today), old)
            End Try
            ' Once the file is restored, today's passage is expected to show again.
            main.btnToday.PerformClick()
            Assert.Equal(PassageText(today), main.TextBox1.Text)
        End Using
    End Sub
End Class
