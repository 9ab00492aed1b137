''' <summary>
''' Tests that drive the program's windows as a user would, each body running on the single UI
''' thread through OnUiThread. The program opens its dialogs with ShowDialog, which blocks until
''' they close, so every test registers a WhenOpen handler before the click or Show that opens one,
''' and that handler's timer answers the dialog from inside its modal loop. Assertions after such a
''' click run only once the dialog has closed, and forms are read through their default instances,
''' which OnUiThread clears between tests.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub StartShowsTheReminderThenTheMainWindow()
        OnUiThread(Sub()
                       Dim reminder As RA.dlgNotPlus = Nothing
                       ' Registered before Show, since Show raises Load, which blocks in the
                       ' reminder's ShowDialog until this handler presses OK.
                       WhenOpen(Function(f) TypeOf f Is RA.dlgNotPlus,
                                Sub(f)
                                    reminder = f
                                    ' With AcceptButton set to OK_Button, Enter answers the
                                    ' reminder the same way as this click.
                                    Assert.Same(reminder.OK_Button, reminder.AcceptButton)
                                    reminder.OK_Button.PerformClick()
                                End Sub)
                       RA.My.MyProject.Forms.Form1.Show()

                       ' reminder was filled in by the handler during Show, which returned only
                       ' after the reminder's modal loop ended.
                       Assert.Equal(DialogResult.OK, reminder.DialogResult)
                       Assert.False(reminder.Visible)
                       Assert.True(RA.My.MyProject.Forms.Form1.Visible)
                       Assert.Equal("Remote Assistance Helper", RA.My.MyProject.Forms.Form1.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheFreeEdition()
        OnUiThread(Sub()
                       Dim main = StartMainWindow()
                       Dim about As RA.About = Nothing
                       ' About.ShowDialog is modal, so the click below returns only after this
                       ' handler closes it with btCloseAbout.
                       WhenOpen(Function(f) TypeOf f Is RA.About,
                                Sub(f)
                                    about = f
                                    Assert.True(about.Panel1.Visible AndAlso about.Panel2.Visible)
                                    Assert.True(about.btUpgrade.Visible)
                                    Assert.False(about.btUpgradePlus.Visible)
                                    Assert.Contains("Remote Assistance Helper eliminates", about.lbAbout.Text)
                                    Assert.StartsWith("Disclaimer:", about.lbDisclaimer.Text)
                                    Assert.Contains("25 machines", about.lbBeerWare.Text)
                                    about.btCloseAbout.PerformClick()
                                End Sub)
                       main.btAbout.PerformClick()

                       Assert.False(about.Visible)
                   End Sub)
    End Sub

    <Theory>
    <InlineData("Remote Assistance Helper Plus", False, True, False, True, 568, 350)>
    <InlineData("Remote Access Manager", False, False, False, False, 568, 240)>
    <InlineData("Some Other Title", False, True, True, False, 0, 0)>
    Public Sub AboutFollowsTheMainWindowTitle(ByVal title As String, ByVal panel1 As Boolean, ByVal panel2 As Boolean,
                                             ByVal upgrade As Boolean, ByVal upgradePlus As Boolean,
                                             ByVal width As Integer, ByVal height As Integer)
        OnUiThread(Sub()
                       Dim main = StartMainWindow()
                       ' Set before About opens, because About reads Form1 and the title chosen
                       ' here decides its layout.
                       main.Text = title
                       WhenOpen(Function(f) TypeOf f Is RA.About,
                                Sub(f)
                                    Dim about As RA.About = f
                                    Assert.Equal(panel1, about.Panel1.Visible)
                                    Assert.Equal(panel2, about.Panel2.Visible)
                                    Assert.Equal(upgrade, about.btUpgrade.Visible)
                                    Assert.Equal(upgradePlus, about.btUpgradePlus.Visible)
                                    ' A control in a hidden panel is hidden too; 0 x 0 stands for the designer's full height.
                                    If width = 0 Then
                                        ' 350 is the tallest explicit size among the rows, so a
                                        ' greater height shows About kept its full layout rather
                                        ' than a shrunken one.
                                        Assert.True(about.Height > 350)
                                    Else
                                        Assert.Equal(New Drawing.Size(width, height), about.Size)
                                    End If
                                    about.btCloseAbout.PerformClick()
                                End Sub)
                       main.btAbout.PerformClick()
                   End Sub)
    End Sub

    <Fact>
    Public Sub SystemInfoShowsTheCommandsOutputForTheMachine()
        OnUiThread(Sub()
                       Dim main = StartMainWindow()
                       ' btSysteminfo_Click reads all the command's output and waits for it to
                       ' exit before showing the window, so the text is complete once this
                       ' returns.
                       Dim window = SystemInfo(main, "PC01")

                       ' Runs the same command line a second time to get the expected text; the
                       ' comparison holds only when two runs against the machine print the same.
                       Dim standIn = Process.Start(New ProcessStartInfo("systeminfo", "/s PC01") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                       Assert.Equal("systeminfo PC01", window.Text)
                       Assert.Equal(standIn.StandardOutput.ReadToEnd(), window.txtSysteminfo.Text)
                       window.btClose.PerformClick()
                       Assert.False(window.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SaveOffersANameAndReplacesTheChosenFile()
        ' The target starts with 2000 characters, so the content check below fails if the save
        ' appended to the old file or left part of it behind.
        Dim target = Path.GetTempFileName()
        File.WriteAllText(target, New String("x"c, 2000))
        OnUiThread(Sub()
                       Dim main = StartMainWindow()
                       Dim window = SystemInfo(main, "PC01")
                       Dim offered As String = Nothing
                       Dim offeredIn As String = Nothing
                       ' The offered name carries a timestamp to the second; taking one before the
                       ' click and one while the dialog is open covers a click that crosses a
                       ' second boundary.
                       Dim times = New List(Of String) From {main.timerightnow()}
                       WhenOpen(Function(f) f.Text = "Save As",
                                Sub(f)
                                    ' Read while the dialog is up, since ChooseFile finds the name
                                    ' box by this exact text.
                                    offered = window.SaveFileDialog1.FileName
                                    offeredIn = window.SaveFileDialog1.InitialDirectory
                                    times.Add(main.timerightnow())
                                    ' The file exists, so the dialog asks before it lets the program replace it.
                                    WhenOpen(Function(prompt) prompt.GetType().Name = "MessageBoxForm", Sub(prompt) Press(prompt, "OK"))
                                    ChooseFile(f, offered, target)
                                End Sub)
                       window.btSave.PerformClick()

                       Assert.Matches("^systeminfo_PC01_[^:/]+\.txt$", offered)
                       Assert.Contains(offered, times.Select(Function(t) "systeminfo_PC01_" & t & ".txt"))
                       Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), offeredIn)
                       ' The saved file holds the window's text followed by one
                       ' Environment.NewLine and nothing of the earlier 2000 characters.
                       Assert.Equal(window.txtSysteminfo.Text & Environment.NewLine, File.ReadAllText(target))
                   End Sub)
        File.Delete(target)
    End Sub

    <Fact>
    Public Sub SaveCancelledWritesNoFile()
        ' Cancel leaves the dialog's name as offered, a full path or a name in the current folder.
        Dim folders = {Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Environment.CurrentDirectory}
        ' Snapshot of both folders; equal lists afterwards mean the cancelled save added or
        ' removed no file.
        Dim before = folders.SelectMany(AddressOf Directory.GetFiles).ToList()
        OnUiThread(Sub()
                       Dim window = SystemInfo(StartMainWindow(), "PC01")
                       WhenOpen(Function(f) f.Text = "Save As", Sub(f) Press(f, "Cancel"))
                       window.btSave.PerformClick()
                   End Sub)
        Assert.Equal(before, folders.SelectMany(AddressOf Directory.GetFiles).ToList())
    End Sub

    <Fact>
    Public Sub SaveFailureIsShownAndTheWindowStays()
        ' A name longer than the file system takes: the dialog lets it through, the writer fails.
        Dim target = Path.Combine(Path.GetTempPath(), New String("x"c, 300) & ".txt")
        OnUiThread(Sub()
                       Dim window = SystemInfo(StartMainWindow(), "PC01")
                       Dim message As String = Nothing
                       WhenOpen(Function(f) f.Text = "Save As",
                                Sub(f)
                                    WhenOpen(Function(box) box.GetType().Name = "MessageBoxForm",
                                             Sub(box)
                                                 ' The box's text is read through reflection from its
                                                 ' non-public UIAMessage property before OK dismisses
                                                 ' it.
                                                 message = box.GetType().GetProperty("UIAMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                                 Press(box, "OK")
                                             End Sub)
                                    ChooseFile(f, window.SaveFileDialog1.FileName, target)
                                End Sub)
                       window.btSave.PerformClick()

                       ' The error is reported as its message, a line break and the SaveSystemInfo
                       ' tag, the same shape as Form1's Systeminfo report.
                       Assert.EndsWith(vbCrLf & "SaveSystemInfo", message)
                       Assert.True(window.Visible)
                   End Sub)
    End Sub
End Class
