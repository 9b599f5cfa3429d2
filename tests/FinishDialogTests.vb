Imports System.IO
Imports System.Windows.Forms
Imports VbFinishDialog
Imports Xunit

Public Class FinishDialogTests

    ''' <summary>
    ''' Makes a fresh empty temp folder and returns it with a trailing separator, as the setup
    ''' passes the install folder, so file names append directly.
    ''' </summary>
    Private Shared Function NewFolder() As String
        Dim sDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(sDir)
        Return sDir & Path.DirectorySeparatorChar
    End Function

    Private Shared Function ShowPage(ByVal sPath As String, ByVal sExe As String) As frmFinishDialog
        Dim form As New frmFinishDialog()
        form.sPath = sPath
        form.sExe = sExe
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Ticks the named check boxes, clicks Close, then checks that closing disposed the shown form.
    ''' </summary>
    Private Shared Sub Finish(ByVal form As frmFinishDialog, ByVal ParamArray ticked() As String)
        For Each sName As String In ticked
            CType(form.Controls(sName), CheckBox).Checked = True
        Next
        CType(form.Controls("btnClose"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub LoadNamesTheProductInBothLabels()
        ' An empty path is enough here; the expected labels show the exe name lowercased and
        ' without its extension.
        Dim form As frmFinishDialog = ShowPage("", "Tool.EXE")
        Assert.Equal("Setup has finished installing tool on your computer.", form.Controls("lblMessage").Text)
        Assert.Equal("Setup can launch the Read Me file and tool" & vbCrLf & "Choose the options you want below", form.Controls("lblMessage1").Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub FinishWithNothingTickedClosesThePage()
        Finish(ShowPage(NewFolder(), "tool.exe"))
    End Sub

    <Fact>
    Public Sub LaunchFreewareStartsTheProductOnlyWhenItIsThere()
        Dim sDir As String = NewFolder()
        Dim sMarker As String = sDir & "ran"
        ' A shell script named tool.exe that creates the marker file, so this test needs sh and
        ' chmod.
        File.WriteAllText(sDir & "tool.exe", "#!/bin/sh" & vbLf & "touch '" & sMarker & "'" & vbLf)
        Process.Start("chmod", "+x """ & sDir & "tool.exe""").WaitForExit()

        ' No other.exe exists, so only the second run can create the marker.
        Finish(ShowPage(sDir, "other.exe"), "chkProduct")
        Finish(ShowPage(sDir, "tool.exe"), "chkProduct")
        ' The launched program may finish after Close returns, so poll for the marker for up to
        ' ten seconds.
        Dim deadline As Date = Now.AddSeconds(10)
        Do Until File.Exists(sMarker) OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(File.Exists(sMarker))
    End Sub

    <Fact>
    Public Sub LaunchDocumentationShowsTheReadMeInWordOnlyWhenItIsThere()
        Dim sDir As String = NewFolder()
        Dim output As New StringWriter()
        Dim stdout As TextWriter = Console.Out
        ' Capture standard output, where the Word stub writes the document it shows.
        Console.SetOut(output)
        Try
            Finish(ShowPage(sDir, "tool.exe"), "chkDocument")
            ' Without read me.doc nothing is shown.
            Assert.Equal("", output.ToString())
            File.WriteAllText(sDir & "read me.doc", "")
            Finish(ShowPage(sDir, "tool.exe"), "chkDocument")
        Finally
            ' Restored in Finally so a failed assertion leaves later tests with the real console.
            Console.SetOut(stdout)
        End Try
        ' Only the second run, after read me.doc exists, adds a line.
        Assert.Equal("Word shows " & sDir & "read me.doc" & Environment.NewLine, output.ToString())
    End Sub

End Class
