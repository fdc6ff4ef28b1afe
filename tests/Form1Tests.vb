''' <summary>
''' Tests a Windows Forms window. One test checks its caption, its icon, four group boxes of eleven
''' buttons each, and buttons numbered 1 to 44. Two more click a version button and a link, then use
''' ShellWasHanded to confirm the link's URL reached the shell. ShellWasHanded changes the process
''' working directory during the click.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub WindowOpensWithItsGroupsOfVersionButtons()
        Using form As New Form1
            form.Show()
            Assert.Equal("DJI GO APK for drones before P4 V3", form.Text)
            Assert.NotNull(form.Icon)
            For group = 1 To 4
                ' GroupBoxes are searched among direct children only. Buttons below are searched
                ' recursively, so the 4 × 11 = 44 nested buttons are found.
                Dim box = form.Controls.Find("GroupBox" & group, False).Single()
                Assert.Equal(11, box.Controls.OfType(Of Button)().Count())
            Next
            For number = 1 To 44
                Assert.Single(form.Controls.Find("Button" & number, True))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub VersionButtonHandsItsLinkToTheShell()
        Using form As New Form1
            form.Show()
            Dim button = CType(form.Controls.Find("Button1", True).Single(), Button)
            Assert.True(ShellWasHanded("https://drive.google.com/file/d/1fi4e1rwTsfs6EazOejvGAwn9sz1SxYsg/view", AddressOf button.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub CoffeeLinkHandsItsLinkToTheShell()
        Using form As New Form1
            form.Show()
            Dim link = CType(form.Controls.Find("LinkLabel1", True).Single(), LinkLabel)
            ' OnLinkClicked is not public, so reflection raises the link's click without
            ' simulating a mouse.
            Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Assert.True(ShellWasHanded("https://www.buymeacoffee.com/exampleuser",
                Sub() onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})))
        End Using
    End Sub

    ''' <summary>
    ''' Mono's shell execute runs an executable found at the given name, relative to the working
    ''' directory. This writes a stand-in browser there, a two-line sh script that only records that
    ''' it ran, and reports whether it ran within a few seconds of the click.
    ''' </summary>
    Private Shared Function ShellWasHanded(url As String, click As Action) As Boolean
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' The unrooted URL becomes a relative path, and its slashes create nested folders, so the
        ' parent is created first.
        Dim browser = Path.Combine(dir, url)
        Dim record = Path.Combine(dir, "opened")
        Directory.CreateDirectory(Path.GetDirectoryName(browser))
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "touch '" & record & "'" & vbLf)
        ' Without the execute bit the shell cannot run the script. The wait ensures it is set
        ' before the click.
        Diagnostics.Process.Start("chmod", "+x """ & browser & """").WaitForExit()
        Dim before = Directory.GetCurrentDirectory()
        Directory.SetCurrentDirectory(dir)
        Try
            click()
        Finally
            ' Restoring in Finally keeps a failing click from leaving the process in the temporary
            ' directory.
            Directory.SetCurrentDirectory(before)
        End Try
        ' The script may run after the click returns, so this polls every 50 ms for up to 5
        ' seconds.
        Dim until = DateTime.Now.AddSeconds(5)
        Do Until File.Exists(record) OrElse DateTime.Now > until
            Threading.Thread.Sleep(50)
        Loop
        Return File.Exists(record)
    End Function
End Class
