Imports System.Math
Imports System.IO
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' A passage file is needed for each number from 1 to this value.
    ''' </summary>
    Const maxverse As Short = 31 'the current maximum
    Dim DisplayVerse As New clsPassage

#Region "Public Methods"

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for dialogs and the clipboard.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New Form1())
    End Sub

#End Region

    Private Sub RandV()
        Dim x As Short
        ' randomly obtains a passage
        Randomize()
        ' Static keeps the last random pick between calls. Its starting value of 0 is never
        ' rolled, so the first roll is always accepted.
        Static intVorder As Short = 0

        ' Rnd returns 0 up to but not including 1, so x runs from 1 to maxverse. For example, Rnd
        ' 0.999 gives Int(31.969), which is 31.
        x = Int(maxverse * Rnd() + 1)
        ' Rerolls until the pick differs from the last random one. This only ends if maxverse is
        ' at least 2.
        Do Until x <> intVorder
            x = Int(maxverse * Rnd() + 1)
        Loop

        ' For example, x = 7 reads "v7.txt".
        DisplayVerse.ID = "v" & x & ".txt"
        ShowVerse()
        ' Only random picks are remembered here. TodayV does not update this value.
        intVorder = x


    End Sub


    'ends application from File menu
    Private Sub onClose()

        DisplayVerse = Nothing
        Me.Close()

    End Sub

    Private Sub ShowVerse()
        'writes contents of passage to screen
        TextBox1.Text = DisplayVerse.Content


        'shows header when possible 
        If TextBox1.TextLength < 325 And TextBox1.Lines.Length < 12 Then
            ' Only text under 325 characters and under 12 lines goes to the header label. Longer
            ' text stays in the scrolling textbox.
            Label1.Text = DisplayVerse.Content
            TextBox1.Visible = False
        Else

            TextBox1.Visible = True
        End If

    End Sub

    Private Sub TodayV()
        'Uses today's date's day component to get the passage for today
        Dim intDate As Integer


        ' Day is 1 to 31, inside the range of maxverse, so day 31 reads "v31.txt".
        intDate = DateAndTime.Day(Today)
        ' based on day of month, get appropriate passage
        DisplayVerse.ID = "v" & intDate & ".txt"

        ShowVerse()

    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "God's Word for Today ... " & Format(Today, "MMM d, yyyy")
        ' Start with today's verse
        TodayV()
    End Sub

    Private Sub btnToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToday.Click
        TodayV()
    End Sub

    Private Sub mnuRandV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRandV.Click
        RandV()

    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        onClose()

    End Sub

    Private Sub mnuListing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListing.Click
        ' Modal dialog to show all verses for 31 days selected from a listbox
        Dim frmLst As New fclsListing
        frmLst.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frmLst.Dispose()

    End Sub

    Private Sub mnuWholePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWholePage.Click
        ' Shows entire text page in order ... one way to scroll through all 31
        Dim frmWP As New fclsWholePage
        frmWP.ShowDialog()
        frmWP.Dispose()

    End Sub

    Private Sub mnuTodayV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTodayV.Click
        TodayV()

    End Sub

    Private Sub btnRandom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRandom.Click
        RandV()

    End Sub

    Private Sub mnuHelpAbt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbt.Click
        'To show help screen
        Dim frmHelp As New fclsHelp
        frmHelp.ShowDialog()
        frmHelp.Dispose()

    End Sub

    Private Sub cmuListing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuListing.Click
        ' Modal dialog to show all verses for 31 days selected from a listbox
        Dim frmLst As New fclsListing
        frmLst.ShowDialog()
        frmLst.Dispose()

    End Sub

    Private Sub cmuWholePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuWholePage.Click
        ' Shows entire text page in order ... one way to scroll through all 31
        Dim frmWP As New fclsWholePage
        frmWP.ShowDialog()
        frmWP.Dispose()

    End Sub

    Private Sub cmuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuClose.Click
        onClose()

    End Sub

    Private Sub cmuRand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuRand.Click
        RandV()

    End Sub

    Private Sub cmuToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuToday.Click
        TodayV()

    End Sub

End Class
