''' <summary>
''' Loads a text file from the application's base folder into memory and writes text back to it.
''' Assigning ID picks the file name, clears the previous content and reads the file at once, so
''' Content shows the file as it was at that moment. changeContent later replaces the same file with
''' the lines of a control. ID must be set before changeContent, because both build the path from
''' the same fields.
''' </summary>
Public Class clsPassage
	Private m_strContent As String

	Private m_str_fName As String
    ''' <summary>
    ''' Trimming any trailing separator and then adding one leaves exactly one separator before the
    ''' file name, so "C:\App\" and "C:\App" both become "C:\App\".
    ''' </summary>
    Private fpath As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar

    Public ReadOnly Property Content() As String
        Get
            Return (m_strContent)
        End Get
    End Property

    Public Property ID() As String
        Get
            Return (m_str_fName)
        End Get
        Set(ByVal Value As String)
            m_str_fName = Value
            ' Content is cleared before either early exit, so a missing or empty file leaves
            ' Content as Nothing instead of the previous file's text.
            m_strContent = Nothing
            If Not IO.File.Exists(fpath & m_str_fName) Then
                MsgBox("file does not exist. But the application should work normally")
                Exit Property
            End If

            Dim dataStream As IO.StreamReader
            dataStream = IO.File.OpenText(fpath & m_str_fName)

            'Check for a zero byte file.
            If dataStream.Peek = -1 Then
                MsgBox("zero byte file encountered, cannot read this time")
                dataStream.Close()
                Exit Property
            End If

            Dim bEOF As Boolean
            Dim sLine As String

            'Check for the end of the file before we allow readline (which will advance the pointer).
            bEOF = False
            ' Every line read, including the last, gets Environment.NewLine added, so a file
            ' holding "a" and "b" gives "a" newline "b" newline, even if the file had no final
            ' line break.
            Do While Not bEOF
                sLine = dataStream.ReadLine

                If sLine Is Nothing Then
                    bEOF = True
                Else
                    m_strContent = m_strContent & sLine & Environment.NewLine
                End If
            Loop
            dataStream.Close()

        End Set
    End Property

    Public Function changeContent(ByVal verse)
        If Not IO.File.Exists(fpath & m_str_fName) Then

            MsgBox(fpath & m_str_fName & " does not exist. It will now be created!")

            IO.Directory.CreateDirectory(fpath)
        End If

        Dim i As Integer = 0


        ' FileMode.Create empties an existing file or makes a new one, so the whole file is
        ' replaced. The argument is late-bound and must have a Lines array, such as a TextBox.
        Dim fs As New IO.FileStream(fpath & m_str_fName, IO.FileMode.Create)

        Dim sw As New IO.StreamWriter(fs)

        Try
            For i = 0 To verse.Lines.Length - 1
                sw.WriteLine(verse.Lines(i))
            Next
        Finally
            ' Closing the writer flushes buffered text. Because it runs in Finally, the file
            ' handle is released even when a write throws.
            sw.Close()
            fs.Close()
        End Try
    End Function
End Class
