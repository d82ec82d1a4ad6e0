Public Module Lua
    ''' <summary>Form1_Load reads its Lua files from the folder of UnitTests.exe.</summary>
    Public Function LuaPath(name As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    ''' <summary>Copies stubs/Defaults.lua and writes the given files beside UnitTests.exe, removing the other Lua files.</summary>
    Public Sub WriteLua(ParamArray files As String())
        For Each f In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.lua")
            File.Delete(f)
        Next
        File.Copy(LuaPath("stubs/Defaults.lua"), LuaPath("Defaults.lua"))
        For i = 0 To files.Length - 1 Step 2
            File.WriteAllText(LuaPath(files(i)), files(i + 1))
        Next
    End Sub

    ''' <summary>Shows a Form1, which loads the Lua files in its Load event.</summary>
    Public Function ShowForm() As AAIConfig.Form1
        Dim form As New AAIConfig.Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>The integer that a saved settings file gives the key.</summary>
    Public Function Setting(file As String, key As String) As Integer
        Dim m = System.Text.RegularExpressions.Regex.Match(IO.File.ReadAllText(LuaPath(file)), "(?m)^" & key & "\s*=\s*(-?\d+)")
        Assert.True(m.Success, key & " is missing from " & file)
        Return CInt(m.Groups(1).Value)
    End Function

    Public Sub Click(form As Form, name As String)
        OnTab(Of Button)(form, name).PerformClick()
        Application.DoEvents()
    End Sub

    Public Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Selects the tab that holds the control, so that its buttons answer PerformClick.</summary>
    Public Function OnTab(Of T As Control)(form As Form, name As String) As T
        Dim ctl As T = Find(Of T)(form, name)
        Dim page As Control = ctl.Parent
        Do Until page Is Nothing OrElse TypeOf page Is TabPage
            page = page.Parent
        Loop
        If page IsNot Nothing Then Find(Of TabControl)(form, "TabControl1").SelectedTab = CType(page, TabPage)
        Application.DoEvents()
        Return ctl
    End Function
End Module

Public Class StartTests
    <Fact>
    Public Sub LoadsDefaultsWithTheHomunculusOverride()
        WriteLua("H_Config.lua", "AggroHP = 75" & vbLf)
        Using form = ShowForm()
            Assert.Equal(75D, Find(Of NumericUpDown)(form, "H_AggroHP").Value)
            Assert.Equal(60D, Find(Of NumericUpDown)(form, "M_AggroHP").Value)
        End Using
    End Sub

    ''' <summary>Runs the test above from a copy of this program under another file name, which must not change
    ''' the folder that Form1_Load reads.</summary>
    <Fact>
    Public Sub LoadsFromTheProgramsFolderWhateverItsFileName()
        Dim copy = LuaPath("Renamed.exe")
        File.Copy(LuaPath("UnitTests.exe"), copy, True)
        File.Copy(LuaPath("UnitTests.exe.config"), copy & ".config", True)
        Dim start As New ProcessStartInfo("mono", """" & copy & """ -method UnitTests.StartTests.LoadsDefaultsWithTheHomunculusOverride") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using run = Process.Start(start)
            Dim output = run.StandardOutput.ReadToEndAsync()
            If Not run.WaitForExit(60000) Then run.Kill()
            Assert.Contains("Total: 1, Errors: 0, Failed: 0", output.Result)
        End Using
    End Sub

    <Fact>
    Public Sub QuitClosesTheFormWithoutWritingAnyFile()
        WriteLua()
        Using form = ShowForm()
            Click(form, "Button2")
            Assert.False(form.Visible)
            Assert.True(form.IsDisposed, "Quit left the form open")
            For Each name In {"H_Config.lua", "M_Config.lua", "H_Tactics.lua", "M_Tactics.lua", "PVP_Tact.lua"}
                Assert.False(File.Exists(LuaPath(name)), name & " was written")
            Next
        End Using
    End Sub
End Class
