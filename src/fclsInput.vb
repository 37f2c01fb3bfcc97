''' <summary>
''' Edits one text file in a text box. Before opening the form, the caller sets the shared ObjOpen
''' to the file name. Load passes that name to a clsPassage, which reads the file, and then copies
''' the content into TextBox1. Save handlers write the box back through changeContent and set the
''' shared Changed flag, which the caller can read after the form closes. Close handlers ask about
''' saving only when TextBox1.Modified is set.
''' </summary>
Public Class fclsInput

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' These fields are shared, so they outlive the form instance. Changed is reset to False on
    ''' each Load.
    ''' </summary>
    Public Shared Changed As Boolean
    Public Shared ObjOpen As String


    Dim objPassage As New clsPassage

    Private Sub fclsInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting ID triggers the file read, so it must happen before Content is read.
        objPassage.ID = ObjOpen
        TextBox1.Text = objPassage.Content
        Changed = False
        CreateToolTips()
    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        objPassage.changeContent(TextBox1)
        ' Clearing Modified stops a later close from asking to save text that was just written.
        TextBox1.Modified = False
        Changed = True
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click

        If TextBox1.Modified = True Then
            ' Cancel keeps the form open. No closes without writing. Yes writes the file and then
            ' closes.
            Dim reply As MsgBoxResult = MsgBox("Text has been changed. Save?", MsgBoxStyle.YesNoCancel)
            If reply = MsgBoxResult.Cancel Then Exit Sub
            If reply = MsgBoxResult.Yes Then
                objPassage.changeContent(TextBox1)
                Changed = True
            End If

        End If
        ' Once the reference is dropped the form cannot save again, so this happens only just
        ' before Close.
        objPassage = Nothing
        Me.Close()
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        objPassage.changeContent(TextBox1)
        TextBox1.Modified = False
        Changed = True
    End Sub

    ''' <summary>
    ''' This saves and closes without a prompt, the same as mnuSaveExit.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        objPassage.changeContent(TextBox1)
        Changed = True
        objPassage = Nothing
        Me.Close()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        If TextBox1.Modified = True Then
            Dim reply As MsgBoxResult = MsgBox("Text has been changed. Save?", MsgBoxStyle.YesNoCancel)
            If reply = MsgBoxResult.Cancel Then Exit Sub
            If reply = MsgBoxResult.Yes Then
                objPassage.changeContent(TextBox1)
                Changed = True
            End If

        End If
        objPassage = Nothing
        Me.Close()
    End Sub

    Private Sub mnuSaveExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveExit.Click
        objPassage.changeContent(TextBox1)
        Changed = True
        objPassage = Nothing
        Me.Close()
    End Sub

    Private Sub mnuHelpMakeChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpMakeChange.Click
        Dim f As New fclsHelp
        ' ShowDialog blocks until help is closed. A form shown modally is not disposed on closing,
        ' hence the explicit Dispose.
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub CreateToolTips()
        Dim tipCreatedItem As New ToolTip()

        ' Delays are in milliseconds: the tip appears after 300 and stays for 3000. ShowAlways
        ' shows it even when the form is inactive.
        tipCreatedItem.AutoPopDelay = 3000
        tipCreatedItem.InitialDelay = 300
        tipCreatedItem.ReshowDelay = 3000
        tipCreatedItem.ShowAlways = True

        ' Set up the ToolTip text for the text box
        tipCreatedItem.SetToolTip(Me.TextBox1, "right mouse click for context menu")

    End Sub
End Class
