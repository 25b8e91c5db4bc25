''' <summary>
''' The rules of clsINI that opening and saving rest on.
''' </summary>
Public Class clsINITests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own instance and so its own temp file, which GetTempFileName creates
    ''' empty and Dispose deletes.
    ''' </summary>
    Private ReadOnly FileName As String = Path.GetTempFileName()

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(FileName)
    End Sub

    Private Function Read(ByVal ParamArray Lines() As String) As clsINI
        File.WriteAllLines(FileName, Lines)
        Dim INI As New clsINI()
        INI.Load(FileName)
        Return INI
    End Function

    <Fact>
    Public Sub GetValueMatchesNamesInAnyCaseWithinTheirSectionAndSkipsComments()
        ' The third line is trimmed, and so is its part before =, so it matches fullscreen in any
        ' case; #Fullscreen keeps its # and never matches, and core lies past the end of [sdl], at
        ' [cpu].
        Dim INI As clsINI = Read("[SDL]", "#Fullscreen=true", " FullScreen = false ", "[cpu]", "core=auto")
        Assert.Equal("false", INI.GetValue("sdl", "fullscreen"))
        Assert.Null(INI.GetValue("cpu", "fullscreen"))
        Assert.Null(INI.GetValue("sdl", "core"))
        Assert.Null(INI.GetValue("gus", "gus"))
    End Sub

    <Fact>
    Public Sub SetValueReplacesTheLineOrAddsTheKeyAtTheEndOfItsSectionOrANewSection()
        ' For output, [sdl] ends at [cpu], index 4, and the blank line at 3 is stepped over, so
        ' output goes in at 3. [gus] is new, and the last line isn't blank, so a blank line and
        ' the header come first.
        Dim INI As clsINI = Read("# top", "[sdl]", "fullscreen=false", "", "[cpu]", "core=auto")
        INI.SetValue("SDL", "FullScreen", "true")
        INI.SetValue("sdl", "output", "opengl")
        INI.SetValue("gus", "gus", "false")
        INI.Save(FileName)
        Assert.Equal(New String() {"# top", "[sdl]", "FullScreen=true", "output=opengl", "", "[cpu]", "core=auto", "", "[gus]", "gus=false"},
                     File.ReadAllLines(FileName))
    End Sub

    <Fact>
    Public Sub AutoexecIsTheWholeSectionBodyAndSettingItLeavesTheRest()
        Dim INI As clsINI = Read("[autoexec]", "# run", "mount c /tmp", "[after]", "key=1")
        Assert.Equal(New String() {"# run", "mount c /tmp"}, INI.Autoexec)
        INI.Autoexec = New String() {"c:"}
        INI.Save(FileName)
        Assert.Equal(New String() {"[autoexec]", "c:", "[after]", "key=1"}, File.ReadAllLines(FileName))
        ' [sdl] has no [autoexec], so the getter gives an empty array and the setter appends the
        ' section first.
        Dim Empty As clsINI = Read("[sdl]")
        Assert.Empty(Empty.Autoexec)
        Empty.Autoexec = New String() {"c:"}
        Assert.Equal(New String() {"c:"}, Empty.Autoexec)
    End Sub

    <Fact>
    Public Sub AFailedLoadKeepsTheFileAndLinesThatWereLoaded()
        Dim INI As clsINI = Read("[sdl]", "fullscreen=true")
        ' ReadAllLines throws FileNotFoundException, an IOException, before Load changes any
        ' field.
        Assert.ThrowsAny(Of IOException)(Sub() INI.Load(FileName & ".missing"))
        Assert.Equal(FileName, INI.FileName)
        Assert.Equal("true", INI.GetValue("sdl", "fullscreen"))
    End Sub
End Class
