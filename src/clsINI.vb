''' <summary>
''' A DOSBox config file (dosbox.conf) kept as its lines: [section] headers, key=value lines and
''' # comment lines. Section and key names compare without regard to case. Saving writes the lines
''' back, so comments, keys that nobody set and other sections stay as they were.
''' </summary>
Public Class clsINI
    Private m_Lines As New List(Of String)
    Private m_FileName As String = ""
    ''' <summary>
    ''' What Save writes in: UTF-8, or Latin-1 for a loaded file that isn't UTF-8 (one written in a code
    ''' page), so that each of its bytes is written back as it was read.
    ''' </summary>
    Private m_Encoding As Encoding = New UTF8Encoding(False)

    ''' <summary>
    ''' The file last loaded or saved; "" while there is none.
    ''' </summary>
    Public ReadOnly Property FileName() As String
        Get
            Return m_FileName
        End Get
    End Property

    ''' <summary>
    ''' Reads the file. When it can't be read the exception passes on and the lines and FileName stay
    ''' as they were.
    ''' </summary>
    Public Sub Load(ByVal FileName As String)
        Dim FileEncoding As Encoding = New UTF8Encoding(False, True)
        Dim Lines() As String
        Try
            Lines = File.ReadAllLines(FileName, FileEncoding)
        Catch ex As DecoderFallbackException
            FileEncoding = Encoding.GetEncoding("iso-8859-1")
            Lines = File.ReadAllLines(FileName, FileEncoding)
        End Try
        m_Lines = New List(Of String)(Lines)
        m_FileName = FileName
        m_Encoding = FileEncoding
    End Sub

    ''' <summary>
    ''' Writes the lines to the file, in the encoding they were read in, and the file becomes FileName.
    ''' </summary>
    Public Sub Save(ByVal FileName As String)
        File.WriteAllLines(FileName, m_Lines, m_Encoding)
        m_FileName = FileName
    End Sub

    ''' <summary>
    ''' The value of Key in Section, or Nothing when the file lacks it.
    ''' </summary>
    Public Function GetValue(ByVal Section As String, ByVal Key As String) As String
        Dim Index As Integer = FindKey(Section, Key)
        If Index < 0 Then Return Nothing
        Return m_Lines(Index).Substring(m_Lines(Index).IndexOf("="c) + 1).Trim()
    End Function

    ''' <summary>
    ''' Sets Key in Section to Value; a key or section the file lacks is added.
    ''' </summary>
    Public Sub SetValue(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        Dim Index As Integer = FindKey(Section, Key)
        If Index >= 0 Then
            m_Lines(Index) = Key & "=" & Value
            Return
        End If
        Dim Header As Integer = AddSection(Section)
        ' The new key goes after the section's last line that isn't blank.
        Index = SectionEnd(Header)
        Do While Index > Header + 1 AndAlso m_Lines(Index - 1).Trim() = ""
            Index -= 1
        Loop
        m_Lines.Insert(Index, Key & "=" & Value)
    End Sub

    ''' <summary>
    ''' Adds an empty [Section] at the end when the file lacks it; returns the index of its header.
    ''' </summary>
    Public Function AddSection(ByVal Section As String) As Integer
        Dim Header As Integer = FindSection(Section)
        If Header >= 0 Then Return Header
        If m_Lines.Count > 0 AndAlso m_Lines(m_Lines.Count - 1).Trim() <> "" Then m_Lines.Add("")
        m_Lines.Add("[" & Section & "]")
        Return m_Lines.Count - 1
    End Function

    ''' <summary>
    ''' The lines of the [autoexec] section, all of them as they stand; setting it replaces them.
    ''' </summary>
    Public Property Autoexec() As String()
        Get
            Dim Header As Integer = FindSection("autoexec")
            If Header < 0 Then Return New String() {}
            Return m_Lines.GetRange(Header + 1, SectionEnd(Header) - Header - 1).ToArray()
        End Get
        Set(ByVal Value As String())
            Dim Header As Integer = AddSection("autoexec")
            m_Lines.RemoveRange(Header + 1, SectionEnd(Header) - Header - 1)
            m_Lines.InsertRange(Header + 1, Value)
        End Set
    End Property

    ''' <summary>
    ''' The index of the [Section] header, or -1.
    ''' </summary>
    Private Function FindSection(ByVal Section As String) As Integer
        For Index As Integer = 0 To m_Lines.Count - 1
            If String.Compare(m_Lines(Index).Trim(), "[" & Section & "]", True) = 0 Then Return Index
        Next
        Return -1
    End Function

    ''' <summary>
    ''' The index of the next header after Header, or the line count when Header's section is last.
    ''' </summary>
    Private Function SectionEnd(ByVal Header As Integer) As Integer
        Dim Index As Integer = Header + 1
        Do While Index < m_Lines.Count AndAlso Not m_Lines(Index).Trim().StartsWith("[")
            Index += 1
        Loop
        Return Index
    End Function

    ''' <summary>
    ''' The index of the Key=... line in Section, or -1. A # comment line never matches: no key starts with #.
    ''' </summary>
    Private Function FindKey(ByVal Section As String, ByVal Key As String) As Integer
        Dim Header As Integer = FindSection(Section)
        If Header < 0 Then Return -1
        For Index As Integer = Header + 1 To SectionEnd(Header) - 1
            Dim Line As String = m_Lines(Index).Trim()
            Dim EqualsAt As Integer = Line.IndexOf("="c)
            If EqualsAt > 0 AndAlso String.Compare(Line.Substring(0, EqualsAt).Trim(), Key, True) = 0 Then Return Index
        Next
        Return -1
    End Function
End Class
