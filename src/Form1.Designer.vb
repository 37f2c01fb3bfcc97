Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnToday As System.Windows.Forms.Button
    Friend WithEvents btnRandom As System.Windows.Forms.Button
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.MenuItem
    Friend WithEvents cmuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEditMenu As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents mnuListing As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuContext As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuWholePage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileMenu As System.Windows.Forms.MenuItem
    Friend WithEvents mnuViewMenu As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTodayV As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRandV As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpMenu As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpAbt As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents lblBackgd As System.Windows.Forms.Label
    Friend WithEvents cmuListing As System.Windows.Forms.MenuItem
    Friend WithEvents cmuWholePage As System.Windows.Forms.MenuItem
    Friend WithEvents cmuRand As System.Windows.Forms.MenuItem
    Friend WithEvents cmuToday As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
