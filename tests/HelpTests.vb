''' <summary>
''' Checks the help form as a person would reach it: opened from the main window's menu and by F1 in
''' the editor, closed by its button and its context item, with labels coming to the front when
''' clicked and links shown as visited. Steps for forms are queued on a Driver before the click that
''' opens them, because that click may not return until the form closes.
''' </summary>
Public Class HelpTests
    <Fact>
    Public Sub HelpOpensFromTheMainWindowAndTheEditorAndCloses()
        Using main As New Form1
            main.Show()
            Dim d As New Driver
            ' Queued ahead of the menu click; the Driver runs it on its timer once the help form
            ' is the newest visible form.
            d.OnForm(Of fclsHelp)(Sub(h) h.btnClose.PerformClick())
            main.mnuHelpAbt.PerformClick()
            ' The steps run in queue order: the editor presses F1, the help form that opens closes
            ' by its context item, then the editor closes by its menu.
            d.OnForm(Of fclsInput)(Sub(i) Press(i, Keys.F1))
            d.OnForm(Of fclsHelp)(Sub(h) h.cmuClose.PerformClick())
            d.OnForm(Of fclsInput)(Sub(i) i.mnuClose.PerformClick())
            ' ObjOpen is shared and is set before the editor is built, so the editor shown next is
            ' expected to open v1.txt.
            fclsInput.ObjOpen = "v1.txt"
            Using editor As New fclsInput
                editor.ShowDialog()
            End Using
            d.Check()
        End Using
    End Sub

    <Fact>
    Public Sub ClickedLabelComesToTheFrontWithItsLink()
        Using help As New fclsHelp
            help.Show()
            ' Index 0 in the Controls collection is the front of the z-order.
            Dim place As Func(Of Control, Integer) = Function(c) help.Controls.GetChildIndex(c)
            Click(help.Label1)
            Assert.Equal(0, place(help.Label1))
            Click(help.Label2)
            Assert.Equal(0, place(help.Label2))
            Click(help.Label4)
            ' Clicking Label4 is expected to bring its link in front of itself, so the link takes
            ' index 0 and the label takes index 1.
            Assert.Equal({0, 1}, {place(help.linkPrinoRex), place(help.Label4)})
            Click(help.Label5)
            Assert.Equal({0, 1}, {place(help.LinkLabel1), place(help.Label5)})
        End Using
    End Sub

    ''' <summary>
    ''' Mono 6.8, as Debian ships it, looks up xdg-open for a web address but never runs it, so
    ''' Process.Start throws there; the link must show as visited all the same.
    ''' </summary>
    <Fact>
    Public Sub EachLinkShowsAsVisitedWhenClicked()
        Using help As New fclsHelp
            help.Show()
            For Each link In {help.linkPrinoRex, help.LinkLabel1}
                Try
                    ' Invoke wraps whatever the handler throws in a TargetInvocationException.
                    ' Only a wrapped Win32Exception is let pass, so the visited check below still
                    ' runs.
                    ClickLink(link)
                Catch ex As Reflection.TargetInvocationException When TypeOf ex.InnerException Is ComponentModel.Win32Exception
                End Try
                Assert.True(link.LinkVisited)
            Next
        End Using
    End Sub
End Class
