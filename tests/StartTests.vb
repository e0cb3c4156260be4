Imports System.IO
Imports System.Reflection

Public Class StartTests

    <Fact>
    Public Sub StartShowsRulesAndPlayWhichHidesThem()
        ' The test builds the application object by reflection and asks it for its main form, so
        ' it checks the form the program really starts with.
        Dim app As Object = Activator.CreateInstance(GetType(Global.cwar.cwar).Assembly.GetType("cwar.My.MyApplication"))
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form As Form = app.GetType().GetProperty("MainForm", flags Or BindingFlags.Public).GetValue(app)
        Assert.IsType(Of Global.cwar.cwar)(form)

        form.Show()
        Assert.True(form.Controls("setu").Visible)
        Assert.True(form.Controls("pl").Visible)
        ' Clicking pl must hide both the rules label setu and pl itself.
        Click(form.Controls("pl"))
        Assert.False(form.Controls("setu").Visible)
        Assert.False(form.Controls("pl").Visible)
        form.Close()
    End Sub

    ' The 読んでね label opens this file from cwar.exe's folder.
    <Fact>
    Public Sub ReadMeLiesBesideCwarExe()
        ' The folder is that of cwar's assembly, and the readme found there must mention Level1.
        Dim folder As String = Path.GetDirectoryName(GetType(Global.cwar.cwar).Assembly.Location)
        Assert.Contains("Level1", File.ReadAllText(Path.Combine(folder, "読んでね.txt")))
    End Sub

End Class
