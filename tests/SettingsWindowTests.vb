''' <summary>The Button Settings and Macro Settings windows, opened from the main window's Tools menu.</summary>
Public Class SettingsWindowTests
    Inherits FormTest

    <Fact>
    Public Sub ButtonSettingsSaveASlotThatRelabelsItsButtonAndIsKept()
        Dim Main = Start()
        ' The Tools menu shows the default Form3 instance, and the test reaches it through
        ' Forms.Form3.
        Main.CustomButtonSettingsToolStripMenuItem.PerformClick()
        Dim Editor = Forms.Form3
        Assert.True(Editor.Visible)
        Editor.RichTextBoxCustomButtonName.Text = "Hey"
        Editor.RichTextBoxCustomButtonTalk.Text = "Hey there"

        ' A face button adds its character to the talk text. That is why the saved text ends with
        ' a character that was never typed.
        MouseClick(Editor.btnFace2)
        ' Saving slot 3 stores CustomThree and relabels the main window's third button at once.
        MouseClick(Editor.btnSaveCustom3)

        Assert.Equal("Hey", Main.btnCustom3.Text)
        Assert.Equal("Hey there°", Main.ToolTip1.GetToolTip(Main.btnCustom3))
        MouseClick(Main.btnCustom3)
        Assert.Equal({"Hey there°"}, Said())

        ' Clear empties only the two boxes. The saved slot keeps its values, as Restart shows
        ' below.
        MouseClick(Editor.btnClear)

        Assert.Equal("", Editor.RichTextBoxCustomButtonName.Text)
        Assert.Equal("", Editor.RichTextBoxCustomButtonTalk.Text)

        ' Exit hides the editor. The slot was already saved, so Restart finds it.
        MouseClick(Editor.btnExit)

        Assert.False(Editor.Visible)
        Main = Restart()
        Assert.Equal("Hey", Main.btnCustom3.Text)
        Assert.Equal("Hey there°", Main.ToolTip1.GetToolTip(Main.btnCustom3))
    End Sub

    <Fact>
    Public Sub EveryButtonSettingsSlotSavesItsOwnButton()
        Dim Main = Start()
        Main.CustomButtonSettingsToolStripMenuItem.PerformClick()
        Dim Editor = Forms.Form3

        For Slot = 1 To 12
            Editor.RichTextBoxCustomButtonName.Text = "Name" & Slot
            Editor.RichTextBoxCustomButtonTalk.Text = "Talk" & Slot
            ' Control finds the button by name. Single fails the test if that name is missing or
            ' used twice.
            MouseClick(Control(Editor, "btnSaveCustom" & Slot))

            Dim Button = Control(Main, "btnCustom" & Slot)
            Assert.Equal("Name" & Slot, Button.Text)
            Assert.Equal("Talk" & Slot, Main.ToolTip1.GetToolTip(Button))
        Next
        ' Reload reads the user settings file back, so each slot must have reached the file and
        ' not only memory.
        Settings.Reload()
        For Slot = 1 To 12
            Assert.Equal("Name" & Slot, Settings("Custom" & Word(Slot) & "Name"))
            Assert.Equal("Talk" & Slot, Settings("Custom" & Word(Slot) & "Talk"))
        Next
    End Sub

    <Fact>
    Public Sub MacroSettingsLoadAndSaveTheChosenSlot()
        Settings.MacroFive = "stored"
        Dim Main = Start()
        Main.MacroSettingsToolStripMenuItem.PerformClick()
        Dim Editor = Forms.Form4
        Assert.Equal("Macro 1", Editor.lblMacro.Text)

        ' Changing the number loads that slot's macro into the box and relabels the caption.
        Editor.NumericUpDownMacro.Value = 5

        Assert.Equal("Macro 5", Editor.lblMacro.Text)
        Assert.Equal("stored", Editor.RichTextBoxMacros.Text)
        Editor.RichTextBoxMacros.Text = "hello" & vbLf & "world"

        MouseClick(Editor.btnFace11)
        Editor.btnSaveMacro.PerformClick()

        Assert.Equal("hello" & vbLf & "world¶", Main.ToolTip1.GetToolTip(Main.btnMacro5))
        ' MacroSix staying empty shows the save wrote only the chosen slot.
        Assert.Equal("", Settings.MacroSix)
        ' Text changed after the save is dropped on exit, so Restart finds the saved macro.
        Editor.RichTextBoxMacros.Text = "not saved"

        Editor.btnExitSettings.PerformClick()

        Assert.False(Editor.Visible)
        Main = Restart()
        Assert.Equal("hello" & vbLf & "world¶", Settings.MacroFive)
        Assert.Equal("hello" & vbLf & "world¶", Main.ToolTip1.GetToolTip(Main.btnMacro5))
    End Sub

    <Fact>
    Public Sub EveryMacroSettingsSlotLoadsAndSavesItsOwnMacro()
        For Slot = 1 To 32
            Settings("Macro" & Word(Slot)) = "Stored" & Slot
        Next
        Dim Main = Start()
        Main.MacroSettingsToolStripMenuItem.PerformClick()
        Dim Editor = Forms.Form4

        ' Counting down from 32 checks that each number loads its own slot, including the two-word
        ' names from TwentyOne to ThirtyTwo.
        For Slot = 32 To 1 Step -1
            Editor.NumericUpDownMacro.Value = Slot
            Assert.Equal("Stored" & Slot, Editor.RichTextBoxMacros.Text)
            Editor.RichTextBoxMacros.Text = "Saved" & Slot
            Editor.btnSaveMacro.PerformClick()

            Assert.Equal("Saved" & Slot, Main.ToolTip1.GetToolTip(Control(Main, "btnMacro" & Slot)))
        Next
        Settings.Reload()
        For Slot = 1 To 32
            Assert.Equal("Saved" & Slot, Settings("Macro" & Word(Slot)))
        Next
    End Sub
End Class
