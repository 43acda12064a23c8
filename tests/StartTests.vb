Imports System.IO

Public Class StartTests
    ''' <summary>
    ''' Both tests and the running program share this file; the assembly turns off test
    ''' parallelization, so the two tests never change it at the same time.
    ''' </summary>
    Private Shared ReadOnly CountFile As String = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "/syscount.txt"

    Private Shared Function Count() As Integer
        ' A missing file counts as zero starts.
        Return If(File.Exists(CountFile), CInt(File.ReadAllText(CountFile)), 0)
    End Function

    <Fact>
    Public Sub TheProgramStartsWithItsMenusAndTheWelcomeWindowAndCountsTheStart()
        Dim before As Integer = Count()
        ' The second test shows the check failing past 100, so a spent count stops the test here
        ' and reports its value.
        Assert.True(before < 100, "the use count has run out: " & before)
        ' The start as the application framework makes it: OnCreateMainForm names the main form.
        Dim inside As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' True lets the non-public constructor of the generated application class be used.
        Dim application As Object = Activator.CreateInstance(GetType(主窗体).Assembly.GetType("化工设备设计助手.My.MyApplication"), True)
        application.GetType().GetMethod("OnCreateMainForm", inside).Invoke(application, Nothing)
        Dim main As Form = application.GetType().GetProperty("MainForm", inside).GetValue(application)
        main.Show()
        Assert.IsType(Of 主窗体)(main)
        Assert.Equal({"体积质量计算", "常用计算", "工具类", "设计数据查询", "帮助"}, main.MainMenuStrip.Items.Cast(Of ToolStripItem).Select(Function(item) item.Text))
        Assert.IsType(Of 欢迎窗体)(Assert.Single(main.MdiChildren))
        ' The welcome window's first control carries the main window's title.
        Assert.Contains(main.Text, Assert.Single(main.MdiChildren).Controls(0).Text)
        Assert.Equal(before + 1, Count())
    End Sub

    <Fact>
    Public Sub TheFirstStartWritesOneEachStartAddsOneAndPastAHundredTheCheckFails()
        ' Kept so the real count survives the test.
        Dim found As String = If(File.Exists(CountFile), File.ReadAllText(CountFile), Nothing)
        Try
            ' The first start copies data\license.txt to the counter and writes 1 into it.
            File.Delete(CountFile)
            Assert.True(CheckUseCount())
            Assert.Equal("1", File.ReadAllText(CountFile))
            ' Jumping to 99 tests the limit without 99 real starts: 100 still passes, and 101
            ' fails yet is still written.
            File.WriteAllText(CountFile, "99")
            Assert.True(CheckUseCount())
            Assert.Equal("100", File.ReadAllText(CountFile))
            Assert.False(CheckUseCount())
            Assert.Equal("101", File.ReadAllText(CountFile))
        Finally
            ' The count this test found is put back (or none, if there was none).
            If found Is Nothing Then File.Delete(CountFile) Else File.WriteAllText(CountFile, found)
        End Try
    End Sub
End Class
