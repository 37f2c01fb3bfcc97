Partial Class fclsListing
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_of_hold6 As System.Windows.Forms.Label
    Friend WithEvents lbl_of_hold5 As System.Windows.Forms.Label
    Friend WithEvents lbl_of_hold4 As System.Windows.Forms.Label
    Friend WithEvents lbl_of_hold3 As System.Windows.Forms.Label
    Friend WithEvents lbl_of_hold2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_of_hold1 As System.Windows.Forms.Label
    Friend WithEvents btnWholeP As System.Windows.Forms.Button
    Friend WithEvents lbl_of_hold7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_of_hold8 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(fclsListing))
        Me.btnNext = New System.Windows.Forms.Button
        Me.lbl_of_hold6 = New System.Windows.Forms.Label
        Me.lbl_of_hold5 = New System.Windows.Forms.Label
        Me.lbl_of_hold4 = New System.Windows.Forms.Label
        Me.lbl_of_hold3 = New System.Windows.Forms.Label
        Me.lbl_of_hold2 = New System.Windows.Forms.Label
        Me.lbl_of_hold1 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnPrev = New System.Windows.Forms.Button
        Me.btnWholeP = New System.Windows.Forms.Button
        Me.lbl_of_hold7 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.lbl_of_hold8 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.MistyRose
        Me.btnNext.ForeColor = System.Drawing.Color.Maroon
        Me.btnNext.Location = New System.Drawing.Point(372, 316)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(100, 25)
        Me.btnNext.TabIndex = 92
        Me.btnNext.Text = "&Next"
        '
        'lbl_of_hold6
        '
        Me.lbl_of_hold6.BackColor = System.Drawing.Color.LightSalmon
        Me.lbl_of_hold6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_of_hold6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_of_hold6.Location = New System.Drawing.Point(156, 262)
        Me.lbl_of_hold6.Name = "lbl_of_hold6"
        Me.lbl_of_hold6.Size = New System.Drawing.Size(136, 40)
        Me.lbl_of_hold6.TabIndex = 91
        Me.lbl_of_hold6.Text = "30"
        Me.lbl_of_hold6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_of_hold5
        '
        Me.lbl_of_hold5.BackColor = System.Drawing.Color.LightSalmon
        Me.lbl_of_hold5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_of_hold5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_of_hold5.Location = New System.Drawing.Point(10, 262)
        Me.lbl_of_hold5.Name = "lbl_of_hold5"
        Me.lbl_of_hold5.Size = New System.Drawing.Size(136, 40)
        Me.lbl_of_hold5.TabIndex = 90
        Me.lbl_of_hold5.Text = "29"
        Me.lbl_of_hold5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_of_hold4
        '
        Me.lbl_of_hold4.BackColor = System.Drawing.Color.LightSalmon
        Me.lbl_of_hold4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_of_hold4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_of_hold4.Location = New System.Drawing.Point(448, 110)
        Me.lbl_of_hold4.Name = "lbl_of_hold4"
        Me.lbl_of_hold4.Size = New System.Drawing.Size(136, 40)
        Me.lbl_of_hold4.TabIndex = 89
        Me.lbl_of_hold4.Text = "28"
        Me.lbl_of_hold4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_of_hold3
        '
        Me.lbl_of_hold3.BackColor = System.Drawing.Color.LightSalmon
        Me.lbl_of_hold3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_of_hold3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_of_hold3.Location = New System.Drawing.Point(302, 110)
        Me.lbl_of_hold3.Name = "lbl_of_hold3"
        Me.lbl_of_hold3.Size = New System.Drawing.Size(136, 40)
        Me.lbl_of_hold3.TabIndex = 88
        Me.lbl_of_hold3.Text = "27"
        Me.lbl_of_hold3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_of_hold2
        '
        Me.lbl_of_hold2.BackColor = System.Drawing.Color.LightSalmon
        Me.lbl_of_hold2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_of_hold2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_of_hold2.Location = New System.Drawing.Point(156, 110)
        Me.lbl_of_hold2.Name = "lbl_of_hold2"
        Me.lbl_of_hold2.Size = New System.Drawing.Size(136, 40)
        Me.lbl_of_hold2.TabIndex = 87
        Me.lbl_of_hold2.Text = "26"
        Me.lbl_of_hold2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_of_hold1
        '
        Me.lbl_of_hold1.BackColor = System.Drawing.Color.LightSalmon
        Me.lbl_of_hold1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_of_hold1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_of_hold1.Location = New System.Drawing.Point(10, 110)
        Me.lbl_of_hold1.Name = "lbl_of_hold1"
        Me.lbl_of_hold1.Size = New System.Drawing.Size(136, 40)
        Me.lbl_of_hold1.TabIndex = 86
        Me.lbl_of_hold1.Text = "25"
        Me.lbl_of_hold1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox6.Location = New System.Drawing.Point(154, 162)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(138, 100)
        Me.TextBox6.TabIndex = 85
        Me.TextBox6.Text = ""
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox5.Location = New System.Drawing.Point(8, 162)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(138, 100)
        Me.TextBox5.TabIndex = 84
        Me.TextBox5.Text = ""
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox4.Location = New System.Drawing.Point(446, 10)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(138, 100)
        Me.TextBox4.TabIndex = 83
        Me.TextBox4.Text = ""
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox3.Location = New System.Drawing.Point(300, 10)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(138, 100)
        Me.TextBox3.TabIndex = 82
        Me.TextBox3.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox2.Location = New System.Drawing.Point(154, 10)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(138, 100)
        Me.TextBox2.TabIndex = 81
        Me.TextBox2.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox1.Location = New System.Drawing.Point(8, 10)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(138, 100)
        Me.TextBox1.TabIndex = 80
        Me.TextBox1.Text = ""
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Moccasin
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(509, 316)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.TabIndex = 78
        Me.btnClose.Text = "Close"
        '
        'btnPrev
        '
        Me.btnPrev.BackColor = System.Drawing.Color.MistyRose
        Me.btnPrev.ForeColor = System.Drawing.Color.Maroon
        Me.btnPrev.Location = New System.Drawing.Point(250, 316)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(100, 25)
        Me.btnPrev.TabIndex = 95
        Me.btnPrev.Text = "&Previous"
        '
        'btnWholeP
        '
        Me.btnWholeP.BackColor = System.Drawing.Color.Sienna
        Me.btnWholeP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWholeP.Location = New System.Drawing.Point(8, 316)
        Me.btnWholeP.Name = "btnWholeP"
        Me.btnWholeP.Size = New System.Drawing.Size(208, 36)
        Me.btnWholeP.TabIndex = 96
        Me.btnWholeP.Text = "VIEW ALL"
        '
        'lbl_of_hold7
        '
        Me.lbl_of_hold7.BackColor = System.Drawing.Color.LightSalmon
        Me.lbl_of_hold7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_of_hold7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_of_hold7.Location = New System.Drawing.Point(302, 262)
        Me.lbl_of_hold7.Name = "lbl_of_hold7"
        Me.lbl_of_hold7.Size = New System.Drawing.Size(136, 40)
        Me.lbl_of_hold7.TabIndex = 98
        Me.lbl_of_hold7.Text = "30"
        Me.lbl_of_hold7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox7.Location = New System.Drawing.Point(300, 162)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(138, 100)
        Me.TextBox7.TabIndex = 97
        Me.TextBox7.Text = ""
        '
        'lbl_of_hold8
        '
        Me.lbl_of_hold8.BackColor = System.Drawing.Color.LightSalmon
        Me.lbl_of_hold8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_of_hold8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_of_hold8.Location = New System.Drawing.Point(448, 262)
        Me.lbl_of_hold8.Name = "lbl_of_hold8"
        Me.lbl_of_hold8.Size = New System.Drawing.Size(136, 40)
        Me.lbl_of_hold8.TabIndex = 100
        Me.lbl_of_hold8.Text = "30"
        Me.lbl_of_hold8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox8.Location = New System.Drawing.Point(446, 162)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(138, 100)
        Me.TextBox8.TabIndex = 99
        Me.TextBox8.Text = ""
        '
        'fclsListing
        '
        Me.AcceptButton = Me.btnWholeP
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lbl_of_hold8, Me.TextBox8, Me.lbl_of_hold7, Me.TextBox7, Me.btnWholeP, Me.btnPrev, Me.btnNext, Me.lbl_of_hold6, Me.lbl_of_hold5, Me.lbl_of_hold4, Me.lbl_of_hold3, Me.lbl_of_hold2, Me.lbl_of_hold1, Me.TextBox6, Me.TextBox5, Me.TextBox4, Me.TextBox3, Me.TextBox2, Me.TextBox1, Me.btnClose})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsListing"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Listing"
        Me.ResumeLayout(False)

    End Sub

End Class
