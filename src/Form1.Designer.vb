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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFileMenu = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuViewMenu = New System.Windows.Forms.MenuItem
        Me.mnuTodayV = New System.Windows.Forms.MenuItem
        Me.mnuRandV = New System.Windows.Forms.MenuItem
        Me.mnuListing = New System.Windows.Forms.MenuItem
        Me.mnuWholePage = New System.Windows.Forms.MenuItem
        Me.mnuHelpMenu = New System.Windows.Forms.MenuItem
        Me.mnuHelpAbt = New System.Windows.Forms.MenuItem
        Me.mnuContext = New System.Windows.Forms.ContextMenu
        Me.cmuToday = New System.Windows.Forms.MenuItem
        Me.cmuRand = New System.Windows.Forms.MenuItem
        Me.cmuListing = New System.Windows.Forms.MenuItem
        Me.cmuWholePage = New System.Windows.Forms.MenuItem
        Me.cmuClose = New System.Windows.Forms.MenuItem
        Me.btnToday = New System.Windows.Forms.Button
        Me.btnRandom = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileMenu, Me.mnuViewMenu, Me.mnuHelpMenu})
        '
        'mnuFileMenu
        '
        Me.mnuFileMenu.Index = 0
        Me.mnuFileMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.mnuFileMenu.Text = "&File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "E&xit"
        '
        'mnuViewMenu
        '
        Me.mnuViewMenu.Index = 1
        Me.mnuViewMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTodayV, Me.mnuRandV, Me.mnuListing, Me.mnuWholePage})
        Me.mnuViewMenu.Text = "&View"
        '
        'mnuTodayV
        '
        Me.mnuTodayV.Index = 0
        Me.mnuTodayV.Text = "&Today's Passage"
        '
        'mnuRandV
        '
        Me.mnuRandV.Index = 1
        Me.mnuRandV.Text = "&Random Passage"
        '
        'mnuListing
        '
        Me.mnuListing.Index = 2
        Me.mnuListing.Text = "&Listing ..."
        '
        'mnuWholePage
        '
        Me.mnuWholePage.Index = 3
        Me.mnuWholePage.Text = "&Whole Page ..."
        '
        'mnuHelpMenu
        '
        Me.mnuHelpMenu.Index = 2
        Me.mnuHelpMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpAbt})
        Me.mnuHelpMenu.Text = "&Help"
        '
        'mnuHelpAbt
        '
        Me.mnuHelpAbt.Index = 0
        Me.mnuHelpAbt.Text = "&About ..."
        '
        'mnuContext
        '
        Me.mnuContext.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmuToday, Me.cmuRand, Me.cmuListing, Me.cmuWholePage, Me.cmuClose})
        '
        'cmuToday
        '
        Me.cmuToday.Index = 0
        Me.cmuToday.Text = "Today"
        '
        'cmuRand
        '
        Me.cmuRand.Index = 1
        Me.cmuRand.Text = "Random"
        '
        'cmuListing
        '
        Me.cmuListing.Index = 2
        Me.cmuListing.Text = "Listing"
        '
        'cmuWholePage
        '
        Me.cmuWholePage.Index = 3
        Me.cmuWholePage.Text = "Whole Page"
        '
        'cmuClose
        '
        Me.cmuClose.Index = 4
        Me.cmuClose.Text = "Close"
        '
        'btnToday
        '
        Me.btnToday.BackColor = System.Drawing.Color.MistyRose
        Me.btnToday.ForeColor = System.Drawing.Color.Maroon
        Me.btnToday.Location = New System.Drawing.Point(96, 232)
        Me.btnToday.Name = "btnToday"
        Me.btnToday.Size = New System.Drawing.Size(100, 25)
        Me.btnToday.TabIndex = 0
        Me.btnToday.Text = "&Today"
        '
        'btnRandom
        '
        Me.btnRandom.BackColor = System.Drawing.Color.MistyRose
        Me.btnRandom.ForeColor = System.Drawing.Color.Maroon
        Me.btnRandom.Location = New System.Drawing.Point(256, 232)
        Me.btnRandom.Name = "btnRandom"
        Me.btnRandom.Size = New System.Drawing.Size(100, 25)
        Me.btnRandom.TabIndex = 1
        Me.btnRandom.Text = "&Random"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(436, 212)
        Me.Label1.TabIndex = 2
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(436, 212)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = ""
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSalmon
        Me.ClientSize = New System.Drawing.Size(452, 270)
        Me.ContextMenu = Me.mnuContext
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox1, Me.Label1, Me.btnRandom, Me.btnToday})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub

End Class
