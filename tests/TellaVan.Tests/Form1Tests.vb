''' <summary>
''' Drives Form1 as the program shows it, on real files in a temporary folder.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Each call makes a new folder with a random name under the temp directory, so the tests never
    ''' share files.
    ''' </summary>
    Private Shared Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Shows a Form1, puts folder in its path box and clicks Start Extracting.</summary>
    Private Shared Function StartExtracting(folder As String) As Form1
        ' The form is shown before the click because PerformClick only raises Click when the
        ' button can be selected, which needs it to be visible.
        Dim form As New Form1
        form.Show()
        form.txtPath.Text = folder
        form.Button1.PerformClick()
        Return form
    End Function

    ''' <summary>Closes the next "Could not extract files" box once it shows; the result gives its caption.</summary>
    Private Shared Function CloseMessageBox() As Func(Of String)
        Dim shown As String = Nothing
        ' The timer is armed before the click. Its ticks keep arriving while the message box runs
        ' its own loop, so it can close the box that would otherwise block the click.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' The box is found among the open forms by its caption alone.
                                    ' Any other form with that caption would be closed too.
                                    Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Could not extract files")
                                    If box IsNot Nothing Then
                                        shown = box.Text
                                        closer.Stop()
                                        box.Close()
                                    End If
                                End Sub
        closer.Start()
        ' The returned function reads shown only when it is called, so it sees Nothing if the box
        ' never appeared.
        Return Function() shown
    End Function

    <Fact>
    Public Sub Start_AppendsVersionToTitleAndLeavesPathEmpty()
        Dim form As New Form1
        form.Show()
        ' The expected title is built from Form1.sVersion, so it follows that field rather than a
        ' fixed version.
        Assert.Equal("Skyline Falcon " & Form1.sVersion & " Updater for AutoCAD 2023", form.Text)
        Assert.Equal("", form.txtPath.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub StartExtracting_ReplacesOldLibrariesWithBundledOnes()
        Dim folder As String = NewFolder()
        File.WriteAllText(Path.Combine(folder, "skyline.dll"), "no version")
        Dim oldFiles As String() = {"DevExpress.Data.v15.1.dll", "DevExpress.XtraGrid.v15.1.dll", "DevExpress.Web.v15.1.dll"}
        For Each name As String In oldFiles
            File.WriteAllText(Path.Combine(folder, name), "old")
        Next
        File.WriteAllText(Path.Combine(folder, "notes.txt"), "keep")
        ' A skyline.dll without a version stops the run with a message, and a later run still writes every file.
        Dim shown As Func(Of String) = CloseMessageBox()
        Dim form As Form1 = StartExtracting(folder)
        ' By the time PerformClick returns, the timer has already closed the box, so shown() holds
        ' its caption.
        Assert.Equal("Could not extract files", shown())
        Assert.Equal("Files not extracted.", form.Label1.Text)
        ' Five files means nothing was written or deleted: skyline.dll, the three old libraries
        ' and notes.txt.
        Assert.Equal(5, Directory.GetFiles(folder).Length)
        ' A real assembly is put in place of skyline.dll so that the second run finds a readable
        ' version.
        File.Copy("/usr/lib/mono/4.5/mscorlib.dll", Path.Combine(folder, "skyline.dll"), True)
        form.Button1.PerformClick()

        For Each name As String In oldFiles
            Assert.False(File.Exists(Path.Combine(folder, name)), name)
        Next
        Assert.Equal("keep", File.ReadAllText(Path.Combine(folder, "notes.txt")))
        ' Each written file holds the bundled file of the same name.
        Dim written As Integer = 0
        ' The path climbs from the test output directory to src/Resources. Every bundled dll there
        ' must match the folder's copy byte for byte.
        For Each bundled As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../src/Resources"), "*.dll")
            Assert.Equal(File.ReadAllBytes(bundled), File.ReadAllBytes(Path.Combine(folder, Path.GetFileName(bundled))))
            written += 1
        Next
        Assert.Equal(53, written)
        ' Fifty-four is the 53 written files plus notes.txt.
        Assert.Equal(54, Directory.GetFiles(folder).Length)
        Assert.Equal(53, form.ProgressBar1.Value)
        ' The bar ends at its maximum, which here is 53, one step per bundled file.
        Assert.Equal(form.ProgressBar1.Maximum, form.ProgressBar1.Value)
        Assert.Equal("Completed Successfully!", form.Label1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub StartExtracting_OnOldInstall_ShowsMessageAndChangesNothing()
        Dim folder As String = NewFolder()
        File.Copy("/usr/lib/mono/2.0-api/mscorlib.dll", Path.Combine(folder, "skyline.dll"))
        File.WriteAllText(Path.Combine(folder, "DevExpress.Data.v15.1.dll"), "old")
        Dim before As Byte() = File.ReadAllBytes(Path.Combine(folder, "skyline.dll"))
        Dim form As Form1 = StartExtracting(folder)

        ' On an old install the form hides itself and hands control to a Message whose Mainform is
        ' that form.
        Assert.False(form.Visible)
        Dim notice As Message = Application.OpenForms.OfType(Of Message)().Single()
        Assert.Same(form, notice.Mainform)
        Assert.Equal(2, Directory.GetFiles(folder).Length)
        Assert.Equal("old", File.ReadAllText(Path.Combine(folder, "DevExpress.Data.v15.1.dll")))
        Assert.Equal(before, File.ReadAllBytes(Path.Combine(folder, "skyline.dll")))
        Assert.Equal(0, form.ProgressBar1.Value)
        notice.Close()
        ' Closing the notice also disposes the hidden form.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub StartExtracting_WithEmptyPath_ShowsMessageOnly()
        Dim shown As Func(Of String) = CloseMessageBox()
        Dim form As Form1 = StartExtracting("")

        Assert.Equal("Could not extract files", shown())
        Assert.Equal(0, form.ProgressBar1.Value)
        ' With an empty path the label keeps its starting text, unlike the failed run above, which
        ' sets "Files not extracted.".
        Assert.Equal("Click ""Start Extracting"" to begin.", form.Label1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub DownloadLink_OpensUrlInBrowserAndClosesBothForms()
        Dim folder As String = NewFolder()
        Dim browser As String = Path.Combine(folder, "browser")
        Dim record As String = Path.Combine(folder, "url.txt")
        ' The script writes its first argument to a .part file and then renames it. The record
        ' therefore appears only once it is complete, and the polling never reads half a URL.
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "printf %s ""$1"" > " & record & ".part && mv " & record & ".part " & record & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & browser).WaitForExit()
        ' With BROWSER pointing at the script, the opened URL is captured instead of starting a
        ' real browser.
        Environment.SetEnvironmentVariable("BROWSER", browser)
        Dim form As New Form1
        form.Show()
        Dim notice As New Message
        notice.Mainform = form
        form.Hide()
        notice.Show()
        Dim click As New LinkLabelLinkClickedEventArgs(notice.linkSupport.Links(0))
        ' OnLinkClicked is not public, so reflection calls it on the first link to raise
        ' LinkClicked as a user click would.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(notice.linkSupport, {click})

        Assert.True(notice.IsDisposed)
        Assert.True(form.IsDisposed)
        Dim waited As Integer = 0
        ' The browser runs as a separate process, so the test polls every 100 ms for up to five
        ' seconds.
        While Not File.Exists(record) AndAlso waited < 5000
            Threading.Thread.Sleep(100)
            waited += 100
        End While
        Assert.Equal("https://downloads.example/skyline/Skyline_4_1_0_6_2011.zip", File.ReadAllText(record))
    End Sub

    <Fact>
    Public Sub Close_ClosesForm1()
        Dim form As New Form1
        form.Show()
        ' Button2 closes the form, and closing a form opened with Show disposes it.
        form.Button2.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
