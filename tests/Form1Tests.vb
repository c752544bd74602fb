' Drives Form1 as the program joins it: made and shown, so that its Load reads nenpyo.data, then typed into.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own Form1,
    ''' which Dispose releases afterwards.
    ''' </summary>
    Private ReadOnly form As New Form1

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Field(name As String) As Control
        ' Searching with True reaches controls nested inside containers such as tab pages; if no
        ' control has the name, indexing the empty result throws.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Function Wareki(era As String, year As String) As String
        Field("gengoComboBox").Text = era
        Field("warekiTextBox").Text = year
        ' The conversion is called directly, so its result can be read back right away.
        form.wsConvert()
        Return Field("wsTextBox").Text
    End Function

    Private Function Seireki(year As String) As String
        Field("seirekiTextBox").Text = year
        form.swConvert()
        Return Field("swTextBox").Text
    End Function

    <Fact>
    Public Sub StartOpensTheWindowWithTheTableLoaded()
        Dim tabs = CType(Field("gengoTabControl"), TabControl).TabPages
        Assert.Equal({"和暦→西暦", "西暦→和暦", "Note"}, From page As TabPage In tabs Select page.Text)
        Assert.Equal("明徳5年(応永元年)", Seireki("1394"))
    End Sub

    <Fact>
    Public Sub EraYearGivesWesternYear()
        Assert.Equal("1872", Wareki("明治", "5"))
        ' Years-ago is counted from the current year, so in 2026 it reads 154.
        Assert.Equal(CStr(Today.Year - 1872), Field("wsNenMae").Text)
        Assert.Equal("1989", Wareki("平成", "元"))
        Assert.Equal("1394", Wareki("応永", "元"))
        ' The leading space is part of the expected text.
        Assert.Equal(" 2008", Wareki("平成", "20"))
    End Sub

    <Fact>
    Public Sub WesternYearGivesEraYear()
        Assert.Equal("慶応4年(明治元年)", Seireki("1868"))
        Assert.Equal(CStr(Today.Year - 1868), Field("swNenMae").Text)
        Assert.Equal("平成12年", Seireki("2000"))
        Assert.Equal("平成22年", Seireki("2010"))
        ' A year shared by two eras gives the old era's last year, then the new era's first year
        ' in brackets.
        Assert.Equal("平成31年(令和元年)", Seireki("2019"))
        Assert.Equal("令和8年", Seireki("2026"))
    End Sub

    <Fact>
    Public Sub ReleaseNoteOpensReadmeInNotepad()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Dim called = IO.Path.Combine(folder, "called")
        IO.Directory.CreateDirectory(folder)
        IO.File.WriteAllText(IO.Path.Combine(folder, "notepad.exe"), "#!/bin/sh" & vbLf & "echo ""$@"" > '" & called & ".new' && mv '" & called & ".new' '" & called & "'" & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(folder, "notepad.exe")).WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
        Try
            CType(Field("gengoTabControl"), TabControl).SelectedIndex = 2
            CType(Field("noteButton"), Button).PerformClick()
            Dim waited = Stopwatch.StartNew()
            ' The program is started separately and does not block, so this checks every 100 ms
            ' for up to 10 seconds.
            While Not IO.File.Exists(called) And waited.ElapsedMilliseconds < 10000
                Threading.Thread.Sleep(100)
            End While
            Assert.Equal("readme.txt", IO.File.ReadAllText(called).Trim())
            Assert.True(IO.File.Exists("readme.txt"))
        Finally
            ' PATH is restored and the folder removed even when an assertion fails.
            Environment.SetEnvironmentVariable("PATH", path)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

End Class
