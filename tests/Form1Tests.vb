Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Pro_Pack_V3
Imports Xunit

Public Class Form1Tests

    ' The main form as the program makes it: My.MyApplication's OnCreateMainForm.
    Private Shared Function MainForm() As Form1
        ' My.MyApplication is looked up by name because it is not public, and it is created
        ' through its non-public constructor.
        Dim appType = GetType(Form1).Assembly.GetType("Pro_Pack_V3.My.MyApplication")
        Dim app = Activator.CreateInstance(appType, nonPublic:=True)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm fills the MainForm property, so it must run before that property is
        ' read.
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return CType(appType.GetProperty("MainForm", flags).GetValue(app), Form1)
    End Function

    <Fact>
    Public Sub MainWindowHasTitlePictureAndFiveButtons()
        Using form = MainForm()
            Assert.Equal("Pro Pack V3 (Server Hoster Edition)", form.Text)
            Assert.NotNull(form.Icon)
            Assert.NotNull(CType(form.Controls("PictureBox1"), PictureBox).Image)
            Dim captions = {"Chrome", "HeidiSQL", "Notepad++", "Visual Basic", "Find a core"}
            ' Index i names control "Button" & (i + 1), so i = 4 checks Button5 for "Find a core".
            For i = 0 To 4
                Assert.Equal(captions(i), form.Controls("Button" & (i + 1)).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ToolButtonsStartTheirBundledToolsFromTheProgramFolder()
        Dim log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "files", "launched.log")
        ' Deleting the log makes each launch add exactly one line, counted from zero.
        File.Delete(log)
        Dim workingDirectory = Environment.CurrentDirectory
        ' A temporary current directory means tools are found only through the program folder.
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            Using form = MainForm()
                ' PerformClick does nothing unless the button can be selected, which needs a shown
                ' form.
                form.Show()
                Dim tools = {"chrome.exe", "HSQL.exe", "nplus.exe", "vb_web.exe"}
                For i = 0 To 3
                    CType(form.Controls("Button" & (i + 1)), Button).PerformClick()
                    Dim deadline = DateTime.Now.AddSeconds(10)
                    ' This waits up to ten seconds for line i + 1, then lets the assert report a
                    ' timeout.
                    Do Until File.Exists(log) AndAlso File.ReadAllLines(log).Length = i + 1 OrElse DateTime.Now > deadline
                        Threading.Thread.Sleep(50)
                    Loop
                    ' For i = 1 the log must read chrome.exe then HSQL.exe, in click order.
                    Assert.Equal(tools.Take(i + 1), File.ReadAllLines(log))
                Next
            End Using
        Finally
            Environment.CurrentDirectory = workingDirectory
        End Try
    End Sub

End Class
