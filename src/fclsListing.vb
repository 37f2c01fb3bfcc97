''' <summary>
''' Pages through thirty-one numbered passages, eight at a time, showing each passage's ID in a
''' label and its Content in the text box above it. Eight clsPassage holders are reused for every
''' page. The Next and Prev handlers move PageCnt, AssignID gives the holders IDs from that page's
''' offset, and display copies the IDs and contents into the controls, so AssignID must run before
''' display. Clicking a label opens fclsInput on that passage and, if fclsInput reports a change,
''' refreshes only that one text box from a fresh clsPassage.
''' </summary>
Public Class fclsListing

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The eight holders live as long as the form, and each page overwrites their IDs rather than
    ''' creating new objects.
    ''' </summary>
    Dim objHolder1 As New clsPassage
    Dim objHolder2 As New clsPassage
    Dim objHolder3 As New clsPassage
    Dim objHolder4 As New clsPassage
    Dim objHolder5 As New clsPassage
    Dim objHolder6 As New clsPassage
    Dim objHolder7 As New clsPassage
    Dim objHolder8 As New clsPassage
    ''' <summary>
    ''' Current page, kept in the range 1 to 4 by the Next and Prev handlers, which wrap from 4 to 1
    ''' and back.
    ''' </summary>
    Dim PageCnt As Short = 1

    ''' <summary>
    ''' Names the holders v{offset}.txt through v{offset+7}.txt, so offset 9 gives v9.txt to
    ''' v16.txt. Because + binds tighter than &amp;, each number is added before it is joined into
    ''' the name. Callers pass 1, 9, 17 or 25, which keeps the pages from overlapping.
    ''' </summary>
    Private Sub AssignID(ByVal offset As Short)
        objHolder1.ID = "v" & offset + 0 & ".txt"
        objHolder2.ID = "v" & offset + 1 & ".txt"
        objHolder3.ID = "v" & offset + 2 & ".txt"
        objHolder4.ID = "v" & offset + 3 & ".txt"
        objHolder5.ID = "v" & offset + 4 & ".txt"
        objHolder6.ID = "v" & offset + 5 & ".txt"
        objHolder7.ID = "v" & offset + 6 & ".txt"
        ' Page 4 lists only seven passages, v25.txt to v31.txt, so the eighth holder keeps the ID
        ' it had from the previous page.
        If Not PageCnt = 4 Then
            objHolder8.ID = "v" & offset + 7 & ".txt"
        End If

    End Sub

    ''' <summary>
    ''' Only reads the holders and writes the controls, so it can be called again at any time to
    ''' repaint the current page.
    ''' </summary>
    Private Sub display()
        lbl_of_hold1.Text = objHolder1.ID
        lbl_of_hold2.Text = objHolder2.ID
        lbl_of_hold3.Text = objHolder3.ID
        lbl_of_hold4.Text = objHolder4.ID
        lbl_of_hold5.Text = objHolder5.ID
        lbl_of_hold6.Text = objHolder6.ID
        lbl_of_hold7.Text = objHolder7.ID
        ' On page 4 the eighth label and box are hidden rather than cleared, and they are shown
        ' again on any other page.
        If PageCnt = 4 Then
            lbl_of_hold8.Visible = False
        Else
            lbl_of_hold8.Text = objHolder8.ID
            lbl_of_hold8.Visible = True
        End If
        TextBox1.Text = objHolder1.Content
        TextBox2.Text = objHolder2.Content
        TextBox3.Text = objHolder3.Content
        TextBox4.Text = objHolder4.Content
        TextBox5.Text = objHolder5.Content
        TextBox6.Text = objHolder6.Content
        TextBox7.Text = objHolder7.Content
        TextBox8.Text = objHolder8.Content
        If PageCnt = 4 Then
            TextBox8.Visible = False
        Else
            TextBox8.Text = objHolder8.Content
            TextBox8.Visible = True
        End If

    End Sub

    Private Sub fclsListing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form opens on page 1, where AssignID(1) names v1.txt to v8.txt before display fills
        ' the controls.
        Me.Text = "List 1 of 4"
        CreateToolTips()
        AssignID(PageCnt)
        display()
    End Sub

    ''' <summary>
    ''' One ToolTip serves all sixteen controls. Its delays are in milliseconds, and ShowAlways lets
    ''' the tips appear even when the form is not active.
    ''' </summary>
    Private Sub CreateToolTips()
        Dim tpLinks As New ToolTip
        tpLinks.AutoPopDelay = 1000
        tpLinks.InitialDelay = 300
        tpLinks.ReshowDelay = 500
        tpLinks.ShowAlways = True
        tpLinks.SetToolTip(TextBox1, "click on label below to edit")
        tpLinks.SetToolTip(TextBox2, "click on label below to edit")
        tpLinks.SetToolTip(TextBox3, "click on label below to edit")
        tpLinks.SetToolTip(TextBox4, "click on label below to edit")
        tpLinks.SetToolTip(TextBox5, "click on label below to edit")
        tpLinks.SetToolTip(TextBox6, "click on label below to edit")
        tpLinks.SetToolTip(TextBox7, "click on label below to edit")
        tpLinks.SetToolTip(TextBox8, "click on label below to edit")
        tpLinks.SetToolTip(lbl_of_hold1, "click to edit")
        tpLinks.SetToolTip(lbl_of_hold2, "click to edit")
        tpLinks.SetToolTip(lbl_of_hold3, "click to edit")
        tpLinks.SetToolTip(lbl_of_hold4, "click to edit")
        tpLinks.SetToolTip(lbl_of_hold5, "click to edit")
        tpLinks.SetToolTip(lbl_of_hold6, "click to edit")
        tpLinks.SetToolTip(lbl_of_hold7, "click to edit")
        tpLinks.SetToolTip(lbl_of_hold8, "click to edit")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Sets each holder to Nothing, releasing its passage object.
        objHolder1 = Nothing
        objHolder2 = Nothing
        objHolder3 = Nothing
        objHolder4 = Nothing
        objHolder5 = Nothing
        objHolder6 = Nothing
        objHolder7 = Nothing
        objHolder8 = Nothing
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Advances with wrap-around, so going forward from page 4 returns to page 1.
        If PageCnt = 4 Then
            PageCnt = 1
        Else
            PageCnt += 1
        End If

        ' Each page's offset is PageCnt plus 7 × (PageCnt − 1). For example, page 3 gives 3 + 14 =
        ' 17, so it lists v17.txt to v24.txt.
        Select Case PageCnt
            Case 1
                Me.Text = "List 1 of 4"
                AssignID(PageCnt)
            Case 2
                Me.Text = "List 2 of 4"
                AssignID(PageCnt + 7)
            Case 3
                Me.Text = "List 3 of 4"
                AssignID(PageCnt + 14)
            Case 4
                Me.Text = "List 4 of 4"
                AssignID(PageCnt + 21)
        End Select

        display()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Steps back with wrap-around, so going back from page 1 lands on page 4, whose offset 4 +
        ' 21 = 25 names v25.txt to v31.txt.
        If PageCnt = 1 Then
            PageCnt = 4
        Else
            PageCnt -= 1
        End If

        ' The offsets here must match those in btnNext_Click, or the same page would show
        ' different passages depending on direction.
        Select Case PageCnt
            Case 1
                Me.Text = "List 1 of 4"
                AssignID(PageCnt)
            Case 2
                Me.Text = "List 2 of 4"
                AssignID(PageCnt + 7)
            Case 3
                Me.Text = "List 3 of 4"
                AssignID(PageCnt + 14)
            Case 4
                Me.Text = "List 4 of 4"
                AssignID(PageCnt + 21)
        End Select

        display()
    End Sub

    Private Sub btnWholeP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWholeP.Click
        ' Shows fclsWholePage modally, disposes it once it returns, and then closes this listing
        ' form.
        Dim frmp As New fclsWholePage
        frmp.ShowDialog()
        frmp.Dispose()
        Me.Close()
    End Sub

    Private Sub lbl_of_hold1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_of_hold1.Click
        ' ObjOpen is set through the type name before the dialog opens, and Changed is read the
        ' same way afterwards, so the label's ID is the only input handed over. On a change, a new
        ' clsPassage is given that ID and its Content is read straight into the text box.
        Dim frmInp As New fclsInput

        fclsInput.ObjOpen = lbl_of_hold1.Text
        frmInp.ShowDialog()
        If fclsInput.Changed Then
            Dim x As New clsPassage
            x.ID = lbl_of_hold1.Text
            TextBox1.Text = x.Content
            x = Nothing
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frmInp.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as the first label's handler, applied to slot 3.
    ''' </summary>
    Private Sub lbl_of_hold3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_of_hold3.Click
        Dim frmInp As New fclsInput

        fclsInput.ObjOpen = lbl_of_hold3.Text
        frmInp.ShowDialog()
        If fclsInput.Changed Then
            Dim x As New clsPassage
            x.ID = lbl_of_hold3.Text
            TextBox3.Text = x.Content
            x = Nothing
        End If
        frmInp.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps, applied to slot 5.
    ''' </summary>
    Private Sub lbl_of_hold5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_of_hold5.Click
        Dim frmInp As New fclsInput

        fclsInput.ObjOpen = lbl_of_hold5.Text
        frmInp.ShowDialog()
        If fclsInput.Changed Then
            Dim x As New clsPassage
            x.ID = lbl_of_hold5.Text
            TextBox5.Text = x.Content
            x = Nothing
        End If
        frmInp.Dispose()
    End Sub

    ''' <summary>
    ''' Label 8 is hidden on page 4, so this handler can only fire on pages 1 to 3.
    ''' </summary>
    Private Sub lbl_of_hold8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_of_hold8.Click
        Dim frmInp As New fclsInput

        fclsInput.ObjOpen = lbl_of_hold8.Text
        frmInp.ShowDialog()
        If fclsInput.Changed Then
            Dim x As New clsPassage
            x.ID = lbl_of_hold8.Text
            TextBox8.Text = x.Content
            x = Nothing
        End If
        frmInp.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps, applied to slot 4.
    ''' </summary>
    Private Sub lbl_of_hold4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_of_hold4.Click
        Dim frmInp As New fclsInput

        fclsInput.ObjOpen = lbl_of_hold4.Text
        frmInp.ShowDialog()
        If fclsInput.Changed Then
            Dim x As New clsPassage
            x.ID = lbl_of_hold4.Text
            TextBox4.Text = x.Content
            x = Nothing
        End If
        frmInp.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps, applied to slot 6.
    ''' </summary>
    Private Sub lbl_of_hold6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_of_hold6.Click
        Dim frmInp As New fclsInput

        fclsInput.ObjOpen = lbl_of_hold6.Text
        frmInp.ShowDialog()
        If fclsInput.Changed Then
            Dim x As New clsPassage
            x.ID = lbl_of_hold6.Text
            TextBox6.Text = x.Content
            x = Nothing
        End If
        frmInp.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps, applied to slot 2.
    ''' </summary>
    Private Sub lbl_of_hold2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_of_hold2.Click
        Dim frmInp As New fclsInput

        fclsInput.ObjOpen = lbl_of_hold2.Text
        frmInp.ShowDialog()
        If fclsInput.Changed Then
            Dim x As New clsPassage
            x.ID = lbl_of_hold2.Text
            TextBox2.Text = x.Content
            x = Nothing
        End If

        frmInp.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps, applied to slot 7, which is the last slot shown on page 4.
    ''' </summary>
    Private Sub lbl_of_hold7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_of_hold7.Click
        Dim frmInp As New fclsInput

        fclsInput.ObjOpen = lbl_of_hold7.Text
        frmInp.ShowDialog()
        If fclsInput.Changed Then
            Dim x As New clsPassage
            x.ID = lbl_of_hold7.Text
            TextBox7.Text = x.Content
            x = Nothing
        End If

        frmInp.Dispose()
    End Sub


End Class
