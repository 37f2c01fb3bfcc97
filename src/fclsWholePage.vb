''' <summary>
''' Shows every passage, v1.txt to v31.txt in order, each under its file name, in one scrolling box.
''' </summary>
Public Class fclsWholePage

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub fclsWholePage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objPassage As New clsPassage
        Dim strAll As String = ""
        Dim i As Short

        For i = 1 To 31
            objPassage.ID = "v" & i & ".txt"
            strAll = strAll & objPassage.ID & Environment.NewLine & objPassage.Content & Environment.NewLine
        Next
        TextBox1.Text = strAll
    End Sub

End Class
