Partial Class fclsHelp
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

    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents mnuContext As System.Windows.Forms.ContextMenu
    Friend WithEvents cmuClose As System.Windows.Forms.MenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents linkPrinoRex As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.linkPrinoRex = New System.Windows.Forms.LinkLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.btnClose = New System.Windows.Forms.Button
        Me.mnuContext = New System.Windows.Forms.ContextMenu
        Me.cmuClose = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Moccasin
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(384, 32)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "DailyVerse shows a passage for each day of the month. Click a note below to read it."
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 200)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "TO SEE A PASSAGE:  Today's passage shows when DailyVerse starts. Click Today (or View > Today's Passage) to see it again, or Random (View > Random Passage) for another one. Right-click the window for the same choices."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(40, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(280, 200)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "TO MAKE CHANGES:  Choose View > Listing and click the file name of a passage. Edit its text, then choose File > Save (Ctrl+S) or Save && Exit. Next and Previous page through all 31 passages."
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(72, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(280, 200)
        Me.Label4.TabIndex = 3
        '
        'linkPrinoRex
        '
        Me.linkPrinoRex.BackColor = System.Drawing.Color.LemonChiffon
        Me.linkPrinoRex.Location = New System.Drawing.Point(80, 278)
        Me.linkPrinoRex.Name = "linkPrinoRex"
        Me.linkPrinoRex.Size = New System.Drawing.Size(200, 16)
        Me.linkPrinoRex.TabIndex = 4
        Me.linkPrinoRex.TabStop = True
        Me.linkPrinoRex.Text = "http://www.prinorex.com/"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(104, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(280, 200)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "DailyVerse passages and more can be found at our partner's site:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.BackColor = System.Drawing.Color.LemonChiffon
        Me.LinkLabel1.Location = New System.Drawing.Point(112, 296)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(200, 16)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.partner.example/"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Moccasin
        Me.btnClose.Location = New System.Drawing.Point(317, 336)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        '
        'mnuContext
        '
        Me.mnuContext.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmuClose})
        '
        'cmuClose
        '
        Me.cmuClose.Index = 0
        Me.cmuClose.Text = "Close"
        '
        'fclsHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSalmon
        Me.ClientSize = New System.Drawing.Size(400, 369)
        Me.ContextMenu = Me.mnuContext
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LinkLabel1, Me.Label5, Me.linkPrinoRex, Me.Label4, Me.Label2, Me.Label1, Me.Label3, Me.btnClose})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsHelp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DailyVerse Help"
        Me.ResumeLayout(False)

    End Sub

End Class
