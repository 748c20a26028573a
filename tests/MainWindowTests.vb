''' <summary>The main window's jobs, through its own buttons and menus.</summary>
Public Class MainWindowTests
    Inherits FormTest

    ''' <summary>
    ''' Word turns a slot number into its setting's name. Slot 7 gives CustomSevenName and
    ''' CustomSevenTalk, and slots past twenty join two words, so 21 gives MacroTwentyOne, 30 gives
    ''' MacroThirty and 32 gives MacroThirtyTwo.
    ''' </summary>
    <Fact>
    Public Sub StartWithTheClientAppliesTheSavedSettings()
        For Slot = 1 To 12
            Settings("Custom" & Word(Slot) & "Name") = "Name" & Slot
            Settings("Custom" & Word(Slot) & "Talk") = "Talk" & Slot
        Next
        For Slot = 1 To 32
            Settings("Macro" & Word(Slot)) = "Line" & Slot & vbCrLf & "Next"
        Next
        Settings.AlwaysOnTop = "Yes"
        Settings.ShowHideWindow = "No"
        Settings.WindowPosition = New Point(40, 30)
        ' Save writes the user settings file. Restart reloads from that file before opening the
        ' window, so without this the window would start from the defaults.
        Settings.Save()

        Dim Main = Restart()

        For Slot = 1 To 12
            Dim Button = Control(Main, "btnCustom" & Slot)
            Assert.Equal("Name" & Slot, Button.Text)
            ' The button shows the stored name, while its tooltip holds the text the button will
            ' say.
            Assert.Equal("Talk" & Slot, Main.ToolTip1.GetToolTip(Button))
        Next
        For Slot = 1 To 32
            Assert.Equal("Line" & Slot & vbCrLf & "Next", Main.ToolTip1.GetToolTip(Control(Main, "btnMacro" & Slot)))
        Next
        Assert.True(Main.TopMost)
        Assert.True(Main.AlwaysOnTopToolStripMenuItem.Checked)
        ' With ShowHideWindow set to No, the window is expected to open small, its client area
        ' ending above the first macro button.
        Assert.True(Main.ClientSize.Height <= Main.btnMacro1.Top, "The small window shows no macros.")
        Assert.Equal(New Point(40, 30), Main.Location)
    End Sub

    <Fact>
    Public Sub StartWithoutTheClientSaysSoAndClosesWithoutSaving()
        Environment.SetEnvironmentVariable("VZDAPI_CHAT", Nothing)
        ' This is set in memory only. The Reload at the end must bring the default back, which
        ' shows that the failed start never called Save.
        Settings.CustomOneName = "Unsaved"
        Answer("OK")
        ' The default instance is taken before Start, so the Disposed handler is on the same tray
        ' icon that the failed start disposes.
        Dim Main = Forms.Form1
        Dim TrayIconGone = False
        AddHandler Main.NotifyIcon1.Disposed, Sub() TrayIconGone = True

        Start()

        ' The watcher records each box it answers as its title, then ": " and its text.
        Assert.Equal({"World Client not found!: World Client is not running!"}, Dialogs)
        Assert.True(Main.IsDisposed)
        Assert.True(TrayIconGone, "The tray icon goes with the window.")
        Assert.Equal("Custom1", Main.btnCustom1.Text)
        Settings.Reload()
        Assert.Equal("Custom1", Settings.CustomOneName)
    End Sub

    <Fact>
    Public Sub PresetButtonsSayTheirPhrases()
        Dim Main = Start()

        ' MouseClick calls OnMouseClick directly, so the click handler runs without focus or a
        ' real cursor.
        MouseClick(Main.btnWTG)
        MouseClick(Main.btnGoodLuckEveryone)
        MouseClick(Main.btnTYHost)

        ' Each preset writes one line to the chat file, ending in its own character after a space.
        Assert.Equal({"WTG ´", "Good Luck Everyone ´", "Thank you for hosting ·"}, Said())
    End Sub

    <Fact>
    Public Sub CustomButtonsSayTheirOwnStoredTexts()
        For Slot = 1 To 12
            Settings("Custom" & Word(Slot) & "Talk") = "Talk" & Slot
        Next
        Dim Main = Start()

        For Slot = 1 To 12
            MouseClick(Control(Main, "btnCustom" & Slot))
        Next

        Assert.Equal(Enumerable.Range(1, 12).Select(Function(Slot) "Talk" & Slot), Said())
    End Sub

    <Fact>
    Public Sub MacroSaysEachLineInOrderWithAPauseAfterEach()
        ' The empty middle line is still said, as an empty line. The trailing line feed adds no
        ' fourth line, so CRLF and LF both end a line.
        Settings.MacroTwo = "one" & vbCrLf & vbCrLf & "three" & vbLf
        Settings.TalkDelay = 200
        Dim Main = Start()
        Dim Ticks = 0
        ' The timer can only tick if messages are handled during the macro, so a count above zero
        ' shows the pauses do not block the window.
        Using Clock As New Timer With {.Interval = 20, .Enabled = True}
            AddHandler Clock.Tick, Sub() Ticks += 1
            Dim Watch = Stopwatch.StartNew()

            MouseClick(Main.btnMacro2)

            Assert.True(Watch.ElapsedMilliseconds >= 3 * 200, "A pause follows each of the three lines.")
        End Using
        Assert.Equal({"one", "", "three"}, Said())
        Assert.True(Ticks > 0, "The window keeps responding during the pauses.")

        ' MacroThree is not set here, and clicking it leaves the chat file at three lines.
        MouseClick(Main.btnMacro3)

        Assert.Equal(3, Said().Length)
    End Sub

    <Fact>
    Public Sub EveryMacroButtonSaysItsOwnMacro()
        ' With a zero delay, the 32 clicks run without pauses.
        Settings.TalkDelay = 0
        For Slot = 1 To 32
            Settings("Macro" & Word(Slot)) = "Macro" & Slot
        Next
        Dim Main = Start()

        For Slot = 1 To 32
            MouseClick(Control(Main, "btnMacro" & Slot))
        Next

        Assert.Equal(Enumerable.Range(1, 32).Select(Function(Slot) "Macro" & Slot), Said())
    End Sub

    <Fact>
    Public Sub AlwaysOnTopTurnsOnAndOffAndIsKept()
        Dim Main = Start()
        Assert.False(Main.TopMost)

        ' The first click turns the setting on. Restart then shows the choice was saved, not only
        ' applied to the open window.
        Main.AlwaysOnTopToolStripMenuItem.PerformClick()

        Assert.True(Main.TopMost)
        Main = Restart()
        Assert.True(Main.TopMost)
        Assert.True(Main.AlwaysOnTopToolStripMenuItem.Checked)

        Main.AlwaysOnTopToolStripMenuItem.PerformClick()

        Assert.False(Main.TopMost)
        Assert.False(Main.AlwaysOnTopToolStripMenuItem.Checked)
        Assert.False(Restart().TopMost)
    End Sub

    <Fact>
    Public Sub SmallAndLargeWindowChangeTheHeightAndAreKept()
        Dim Main = Start()
        ' On a first start the window is large, tall enough for the last macro button.
        Assert.True(Main.ClientSize.Height >= Main.btnMacro32.Bottom, "The large window shows all macros.")

        Main.HideWindowToolStripMenuItem.PerformClick()

        Assert.True(Main.ClientSize.Height <= Main.btnMacro1.Top, "The small window shows no macros.")
        Main = Restart()
        Assert.True(Main.ClientSize.Height <= Main.btnMacro1.Top, "The small window is kept.")
        ' Custom1 is the default label, so changing the size left the custom names alone.
        Assert.Equal("Custom1", Main.btnCustom1.Text)

        Main.ShowWindowToolStripMenuItem.PerformClick()

        Assert.True(Main.ClientSize.Height >= Main.btnMacro32.Bottom, "The large window is back.")
        Main = Restart()
        Assert.True(Main.ClientSize.Height >= Main.btnMacro32.Bottom, "The large window is kept.")
    End Sub

    <Fact>
    Public Sub HelpAndTrayMenuOpenTheAboutDialog()
        Dim Main = Start()
        ' Two answers are queued because each menu item opens the About dialog modally. The
        ' watcher must close the first dialog before the second click can run.
        Answer("OK", "OK")

        Main.AboutExpressItToolStripMenuItem.PerformClick()
        Main.AboutToolStripMenuItem.PerformClick()

        Assert.Equal({"About Express It!", "About Express It!"}, Dialogs)
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndSavesThePositionEitherWay()
        Dim Main = Start()
        Dim TrayIconGone = False
        AddHandler Main.NotifyIcon1.Disposed, Sub() TrayIconGone = True
        Main.Location = New Point(50, 60)
        ' No refuses the first exit, yet the position is still expected in the saved settings.
        Answer("No")

        Main.ExitToolStripMenuItem.PerformClick()

        Assert.Equal({"Exit Express It?: Are you sure you want to exit Express It?"}, Dialogs)
        Assert.True(Main.Visible)
        Settings.Reload()
        Assert.Equal(New Point(50, 60), Settings.WindowPosition)

        Main.Location = New Point(70, 80)
        Answer("Yes")

        ' The tray menu's exit item asks the same question, which is why two dialogs are counted.
        Main.ExitToolStripMenuItem1.PerformClick()

        Assert.Equal(2, Dialogs.Count)
        Assert.True(Main.IsDisposed)
        Assert.True(TrayIconGone, "The tray icon goes with the window.")
        Settings.Reload()
        Assert.Equal(New Point(70, 80), Settings.WindowPosition)
    End Sub
End Class
