Imports ExpressIt

''' <summary>The main window's jobs, through its own buttons and menus.</summary>
Public Class MainWindowTests
    Inherits FormTest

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
        Settings.Save()

        Dim Main = Restart()

        For Slot = 1 To 12
            Dim Button = Control(Main, "btnCustom" & Slot)
            Assert.Equal("Name" & Slot, Button.Text)
            Assert.Equal("Talk" & Slot, Main.ToolTip1.GetToolTip(Button))
        Next
        For Slot = 1 To 32
            Assert.Equal("Line" & Slot & vbCrLf & "Next", Main.ToolTip1.GetToolTip(Control(Main, "btnMacro" & Slot)))
        Next
        Assert.True(Main.TopMost)
        Assert.True(Main.AlwaysOnTopToolStripMenuItem.Checked)
        Assert.True(Main.ClientSize.Height <= Main.btnMacro1.Top, "The small window shows no macros.")
        Assert.Equal(New Point(40, 30), Main.Location)
    End Sub
End Class
