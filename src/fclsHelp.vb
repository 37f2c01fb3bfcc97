''' <summary>
''' A help dialog whose labels overlap. Clicking a label raises it above the others so its text can
''' be read. Labels that have a link placed over them also raise that link, so the link is not
''' hidden behind its label. Each link label opens a web page in the default browser. Two controls
''' close the form, and the Load handler fills in the notice text at run time.
''' </summary>
Public Class fclsHelp

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' BringToFront changes only the stacking order among the form's controls. It leaves
        ' position and size unchanged.
        Label2.BringToFront()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Label1.BringToFront()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Label4.BringToFront()
        ' The link is raised after its label, so it ends up on top and can still be clicked.
        linkPrinoRex.BringToFront()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' LinkVisited is set by hand, which changes the link's colour. Passing a URL to
        ' Process.Start hands it to the shell, which opens the default browser.
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.partner.example/")
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' Label5 is raised first, then the link, so the link stays on top and clickable.
        Label5.BringToFront()
        LinkLabel1.BringToFront()
    End Sub

    Private Sub cmuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuClose.Click
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' This does the same as the menu close above, so either control dismisses the dialog.
        Me.Close()
    End Sub

    Private Sub fclsHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' vbLf breaks lines inside the label. A double vbLf leaves a blank line between
        ' paragraphs.
        Label4.Text = " DailyVerse is FREEWARE and " & vbLf & " comes WITHOUT ANY WARRANTY " & vbLf & " whatsoever. " & vbLf & vbLf & _
        " For notices on upgrades and bugfixes,  " & vbLf & " please register (free) at  " & vbLf & " http://www.prinorex.com/" & vbLf & vbLf & _
        " If you like DailyVerse, encourage the  " & vbLf & " software writer by sending US$2 " & vbLf & " (thru Paypal, by cash or cheque). " & vbLf & vbLf & _
        " Visit website for more details. "
    End Sub

    Private Sub linkPrinoRex_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkPrinoRex.LinkClicked
        linkPrinoRex.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.prinorex.com/")
    End Sub
End Class
