''' <summary>
''' Settings window that edits 32 numbered macros in one shared text box. NumericUpDownMacro (1 to
''' 32) picks the slot. lblMacro's text, such as "Macro 7", records which slot is loaded, and the
''' save handler matches that exact text.
''' </summary>
Public Class Form4

    ''' <summary>
    ''' Each holds the text last saved to its macro slot from this window.
    ''' </summary>
    Dim macro1, macro2, macro3, macro4, macro5, macro6, macro7, macro8, _
        macro9, macro10, macro11, macro12, macro13, macro14, macro15, macro16, _
        macro17, macro18, macro19, macro20, macro21, macro22, macro23, macro24, _
        macro25, macro26, macro27, macro28, macro29, macro30, macro31, macro32 As String

    ''' <summary>
    ''' Loads slot 1 into the editor by setting the label key and the box text, the same two steps
    ''' NumericUpDownMacro_ValueChanged takes for Value 1. It declares no Handles clause, so it runs
    ''' only when other code attaches it to an event. It leaves NumericUpDownMacro.Value unchanged,
    ''' so afterwards the spinner can show a different number from the label, and saving follows the
    ''' label.
    ''' </summary>
    Private Sub btnMacro1_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' The key is set first. Both save handlers read lblMacro.Text, not the spinner, to decide
        ' which setting receives the box text.
        Me.lblMacro.Text = "Macro 1"
        ' Empties the box. The assignment below then replaces the whole content, so nothing from
        ' the slot shown before remains.
        Me.RichTextBoxMacros.Clear()
        ' Moves keyboard focus to the editor so typing goes straight into it. Focus returns
        ' whether it succeeded, and that result is ignored here.
        Me.RichTextBoxMacros.Focus()
        ' Reads the stored MacroOne user setting into the box. Only the Text property is set, so
        ' the content is shown as plain text, and an empty setting leaves the box empty.
        Me.RichTextBoxMacros.Text = My.Settings.MacroOne

    End Sub

    ''' <summary>
    ''' Loads slot 2: label "Macro 2" and text from MacroTwo, the same pair the save handlers use
    ''' for that label.
    ''' </summary>
    Private Sub btnMacro2_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 2"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwo

    End Sub

    ''' <summary>
    ''' Loads slot 3 from MacroThree. Setting names spell the number as a word, so the digit and the
    ''' word are paired by hand in every handler that touches slot 3.
    ''' </summary>
    Private Sub btnMacro3_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 3"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroThree

    End Sub

    ''' <summary>
    ''' Loads slot 4 from MacroFour. The spinner handler loads the same setting for Value 4, so both
    ''' routes show the same stored text.
    ''' </summary>
    Private Sub btnMacro4_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 4"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroFour

    End Sub

    ''' <summary>
    ''' Loads slot 5 from MacroFive. The spinner keeps whatever number it showed, so after this
    ''' click a save goes to slot 5 even if the spinner reads another value.
    ''' </summary>
    Private Sub btnMacro5_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 5"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroFive

    End Sub

    ''' <summary>
    ''' Loads slot 6 from MacroSix. Saving it later also refreshes the tooltip on Form1.btnMacro6.
    ''' </summary>
    Private Sub btnMacro6_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 6"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroSix

    End Sub

    ''' <summary>
    ''' Loads slot 7 from MacroSeven. The box text is replaced, so edits to the previous slot are
    ''' lost unless they were saved first.
    ''' </summary>
    Private Sub btnMacro7_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 7"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroSeven

    End Sub

    ''' <summary>
    ''' Loads slot 8 from MacroEight. The label "Macro 8" must match the save handlers' test
    ''' exactly, including the single space.
    ''' </summary>
    Private Sub btnMacro8_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 8"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroEight

    End Sub

    ''' <summary>
    ''' Loads slot 9 from MacroNine, the last label with a single digit.
    ''' </summary>
    Private Sub btnMacro9_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 9"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroNine

    End Sub

    ''' <summary>
    ''' Loads slot 10 from MacroTen. "Macro 10" and "Macro 1" are different strings under
    ''' whole-string equality, so the save handlers never confuse the two.
    ''' </summary>
    Private Sub btnMacro10_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 10"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTen

    End Sub

    ''' <summary>
    ''' Loads slot 11 from MacroEleven. The label has two digits and no padding, which matches the
    ''' "Macro " &amp; Value format used in Form4_Load.
    ''' </summary>
    Private Sub btnMacro11_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 11"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroEleven

    End Sub

    ''' <summary>
    ''' Loads slot 12 from MacroTwelve and focuses the box so typing lands there.
    ''' </summary>
    Private Sub btnMacro12_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 12"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwelve

    End Sub

    ''' <summary>
    ''' Loads slot 13 from MacroThirteen. A later save writes MacroThirteen and the tooltip of
    ''' Form1.btnMacro13.
    ''' </summary>
    Private Sub btnMacro13_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 13"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroThirteen

    End Sub

    ''' <summary>
    ''' Loads slot 14 from MacroFourteen under the label "Macro 14".
    ''' </summary>
    Private Sub btnMacro14_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 14"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroFourteen

    End Sub

    ''' <summary>
    ''' Loads slot 15 from MacroFifteen under the label "Macro 15".
    ''' </summary>
    Private Sub btnMacro15_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 15"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroFifteen

    End Sub

    ''' <summary>
    ''' Loads slot 16 from MacroSixteen. Like every load handler, it reads the setting and not the
    ''' macro16 field.
    ''' </summary>
    Private Sub btnMacro16_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 16"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroSixteen

    End Sub

    ''' <summary>
    ''' Loads slot 17 from MacroSeventeen under the label "Macro 17".
    ''' </summary>
    Private Sub btnMacro17_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 17"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroSeventeen

    End Sub

    ''' <summary>
    ''' Loads slot 18 from MacroEighteen under the label "Macro 18".
    ''' </summary>
    Private Sub btnMacro18_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 18"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroEighteen

    End Sub

    ''' <summary>
    ''' Loads slot 19 from MacroNineteen under the label "Macro 19".
    ''' </summary>
    Private Sub btnMacro19_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 19"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroNineteen

    End Sub

    ''' <summary>
    ''' Loads slot 20 from MacroTwenty under the label "Macro 20".
    ''' </summary>
    Private Sub btnMacro20_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 20"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwenty

    End Sub

    ''' <summary>
    ''' Loads slot 21 from MacroTwentyOne. In the setting names, compound numbers are joined into
    ''' one word.
    ''' </summary>
    Private Sub btnMacro21_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 21"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyOne

    End Sub

    ''' <summary>
    ''' Loads slot 22 from MacroTwentyTwo under the label "Macro 22".
    ''' </summary>
    Private Sub btnMacro22_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 22"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyTwo

    End Sub

    ''' <summary>
    ''' Loads slot 23 from MacroTwentyThree under the label "Macro 23".
    ''' </summary>
    Private Sub btnMacro23_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 23"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyThree

    End Sub

    ''' <summary>
    ''' Loads slot 24 from MacroTwentyFour under the label "Macro 24".
    ''' </summary>
    Private Sub btnMacro24_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 24"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyFour

    End Sub

    ''' <summary>
    ''' Loads slot 25 from MacroTwentyFive under the label "Macro 25".
    ''' </summary>
    Private Sub btnMacro25_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 25"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyFive

    End Sub

    ''' <summary>
    ''' Loads slot 26 from MacroTwentySix under the label "Macro 26".
    ''' </summary>
    Private Sub btnMacro26_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 26"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwentySix

    End Sub

    ''' <summary>
    ''' Loads slot 27 from MacroTwentySeven under the label "Macro 27".
    ''' </summary>
    Private Sub btnMacro27_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 27"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwentySeven

    End Sub

    ''' <summary>
    ''' Loads slot 28 from MacroTwentyEight under the label "Macro 28".
    ''' </summary>
    Private Sub btnMacro28_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 28"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyEight

    End Sub

    ''' <summary>
    ''' Loads slot 29 from MacroTwentyNine under the label "Macro 29".
    ''' </summary>
    Private Sub btnMacro29_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 29"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyNine

    End Sub

    ''' <summary>
    ''' Loads slot 30 from MacroThirty under the label "Macro 30".
    ''' </summary>
    Private Sub btnMacro30_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 30"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroThirty

    End Sub

    ''' <summary>
    ''' Loads slot 31 from MacroThirtyOne under the label "Macro 31".
    ''' </summary>
    Private Sub btnMacro31_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 31"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroThirtyOne

    End Sub

    ''' <summary>
    ''' Loads slot 32 from MacroThirtyTwo, the highest slot, matching the spinner's upper bound.
    ''' </summary>
    Private Sub btnMacro32_Click(ByVal sender As Object, ByVal e As EventArgs)

        Me.lblMacro.Text = "Macro 32"
        Me.RichTextBoxMacros.Clear()
        Me.RichTextBoxMacros.Focus()
        Me.RichTextBoxMacros.Text = My.Settings.MacroThirtyTwo

    End Sub

    ''' <summary>
    ''' Stores the box text into the slot named by lblMacro, like btnSaveMacro_Click, with two
    ''' differences. It calls My.Settings.Save once after all the tests, even when no label matched,
    ''' and it leaves Form1's tooltips untouched. It has no Handles clause, so it runs only if other
    ''' code attaches it. For example, with the label "Macro 3", only the third block runs, and then
    ''' Save writes every user setting.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' These are plain If blocks, not ElseIf, so all 32 comparisons run on every click.
        ' Whole-string equality means "Macro 1" never matches a label such as "Macro 10", and with
        ' the default binary comparison the test is also case-sensitive.
        If Me.lblMacro.Text = "Macro 1" Then
            ' The setting changes in memory here. It reaches disk only when the Save call at the
            ' end runs.
            My.Settings.MacroOne = Me.RichTextBoxMacros.Text
            ' Reads back the value just assigned, so macro1 equals the setting.
            macro1 = My.Settings.MacroOne
        End If

        If Me.lblMacro.Text = "Macro 2" Then
            My.Settings.MacroTwo = Me.RichTextBoxMacros.Text
            macro2 = My.Settings.MacroTwo
        End If

        If Me.lblMacro.Text = "Macro 3" Then
            My.Settings.MacroThree = Me.RichTextBoxMacros.Text
            macro3 = My.Settings.MacroThree
        End If

        If Me.lblMacro.Text = "Macro 4" Then
            My.Settings.MacroFour = Me.RichTextBoxMacros.Text
            macro4 = My.Settings.MacroFour
        End If

        If Me.lblMacro.Text = "Macro 5" Then
            My.Settings.MacroFive = Me.RichTextBoxMacros.Text
            macro5 = My.Settings.MacroFive
        End If

        If Me.lblMacro.Text = "Macro 6" Then
            My.Settings.MacroSix = Me.RichTextBoxMacros.Text
            macro6 = My.Settings.MacroSix
        End If

        If Me.lblMacro.Text = "Macro 7" Then
            My.Settings.MacroSeven = Me.RichTextBoxMacros.Text
            macro7 = My.Settings.MacroSeven
        End If

        If Me.lblMacro.Text = "Macro 8" Then
            My.Settings.MacroEight = Me.RichTextBoxMacros.Text
            macro8 = My.Settings.MacroEight
        End If

        If Me.lblMacro.Text = "Macro 9" Then
            My.Settings.MacroNine = Me.RichTextBoxMacros.Text
            macro9 = My.Settings.MacroNine
        End If

        ' From here on, labels have two digits. The concatenation in Form4_Load produces exactly
        ' these strings; for example, Value 10 gives "Macro 10".
        If Me.lblMacro.Text = "Macro 10" Then
            My.Settings.MacroTen = Me.RichTextBoxMacros.Text
            macro10 = My.Settings.MacroTen
        End If

        If Me.lblMacro.Text = "Macro 11" Then
            My.Settings.MacroEleven = Me.RichTextBoxMacros.Text
            macro11 = My.Settings.MacroEleven
        End If

        If Me.lblMacro.Text = "Macro 12" Then
            My.Settings.MacroTwelve = Me.RichTextBoxMacros.Text
            macro12 = My.Settings.MacroTwelve
        End If

        If Me.lblMacro.Text = "Macro 13" Then
            My.Settings.MacroThirteen = Me.RichTextBoxMacros.Text
            macro13 = My.Settings.MacroThirteen
        End If

        If Me.lblMacro.Text = "Macro 14" Then
            My.Settings.MacroFourteen = Me.RichTextBoxMacros.Text
            macro14 = My.Settings.MacroFourteen
        End If

        If Me.lblMacro.Text = "Macro 15" Then
            My.Settings.MacroFifteen = Me.RichTextBoxMacros.Text
            macro15 = My.Settings.MacroFifteen
        End If

        If Me.lblMacro.Text = "Macro 16" Then
            My.Settings.MacroSixteen = Me.RichTextBoxMacros.Text
            macro16 = My.Settings.MacroSixteen
        End If

        If Me.lblMacro.Text = "Macro 17" Then
            My.Settings.MacroSeventeen = Me.RichTextBoxMacros.Text
            macro17 = My.Settings.MacroSeventeen
        End If

        If Me.lblMacro.Text = "Macro 18" Then
            My.Settings.MacroEighteen = Me.RichTextBoxMacros.Text
            macro18 = My.Settings.MacroEighteen
        End If

        If Me.lblMacro.Text = "Macro 19" Then
            My.Settings.MacroNineteen = Me.RichTextBoxMacros.Text
            macro19 = My.Settings.MacroNineteen
        End If

        If Me.lblMacro.Text = "Macro 20" Then
            My.Settings.MacroTwenty = Me.RichTextBoxMacros.Text
            macro20 = My.Settings.MacroTwenty
        End If

        If Me.lblMacro.Text = "Macro 21" Then
            My.Settings.MacroTwentyOne = Me.RichTextBoxMacros.Text
            macro21 = My.Settings.MacroTwentyOne
        End If

        If Me.lblMacro.Text = "Macro 22" Then
            My.Settings.MacroTwentyTwo = Me.RichTextBoxMacros.Text
            macro22 = My.Settings.MacroTwentyTwo
        End If

        If Me.lblMacro.Text = "Macro 23" Then
            My.Settings.MacroTwentyThree = Me.RichTextBoxMacros.Text
            macro23 = My.Settings.MacroTwentyThree
        End If

        If Me.lblMacro.Text = "Macro 24" Then
            My.Settings.MacroTwentyFour = Me.RichTextBoxMacros.Text
            macro24 = My.Settings.MacroTwentyFour
        End If

        If Me.lblMacro.Text = "Macro 25" Then
            My.Settings.MacroTwentyFive = Me.RichTextBoxMacros.Text
            macro25 = My.Settings.MacroTwentyFive
        End If

        If Me.lblMacro.Text = "Macro 26" Then
            My.Settings.MacroTwentySix = Me.RichTextBoxMacros.Text
            macro26 = My.Settings.MacroTwentySix
        End If

        If Me.lblMacro.Text = "Macro 27" Then
            My.Settings.MacroTwentySeven = Me.RichTextBoxMacros.Text
            macro27 = My.Settings.MacroTwentySeven
        End If

        If Me.lblMacro.Text = "Macro 28" Then
            My.Settings.MacroTwentyEight = Me.RichTextBoxMacros.Text
            macro28 = My.Settings.MacroTwentyEight
        End If

        If Me.lblMacro.Text = "Macro 29" Then
            My.Settings.MacroTwentyNine = Me.RichTextBoxMacros.Text
            macro29 = My.Settings.MacroTwentyNine
        End If

        If Me.lblMacro.Text = "Macro 30" Then
            My.Settings.MacroThirty = Me.RichTextBoxMacros.Text
            macro30 = My.Settings.MacroThirty

        End If

        If Me.lblMacro.Text = "Macro 31" Then
            My.Settings.MacroThirtyOne = Me.RichTextBoxMacros.Text
            macro31 = My.Settings.MacroThirtyOne

        End If

        If Me.lblMacro.Text = "Macro 32" Then
            My.Settings.MacroThirtyTwo = Me.RichTextBoxMacros.Text
            macro32 = My.Settings.MacroThirtyTwo
        End If

        ' Runs after every test, so it persists all user settings even when the label matched no
        ' slot and nothing changed. If it throws, the in-memory setting and the macroN field keep
        ' the new text, while the stored file keeps the old.
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Only the label is set here. The text box is filled when NumericUpDownMacro.ValueChanged
    ''' runs. Saving is keyed on the label, so the label must always name the slot whose text is in
    ''' the box.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Concatenating the Decimal value gives the label key. For example, Value 7 gives "Macro
        ' 7", which is the exact string btnSaveMacro_Click compares against. Any change to this
        ' format, such as padding or a different word, must also be made in every comparison in
        ' the save handler.
        Me.lblMacro.Text = "Macro " & Me.NumericUpDownMacro.Value

        Me.RichTextBoxMacros.Focus()

    End Sub

    ''' <summary>
    ''' Closes without saving, so edits made since the last "Save Macro" click are dropped. The
    ''' stored settings and Form1's tooltips keep their previous values.
    ''' </summary>
    Private Sub btnExitSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitSettings.Click
        ' The macroN fields belong to this instance, so only values already written to My.Settings
        ' outlast the window.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the box text to the slot named by lblMacro, saves the user settings and refreshes the
    ''' matching tooltip on Form1. Each block tests a different exact label, so at most one block
    ''' runs per click. If the label matches none of them, nothing is stored. Only the Text property
    ''' is stored, so rich-text formatting in the box is never saved.
    ''' </summary>
    Private Sub btnSaveMacro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveMacro.Click

        ' With the label "Macro 12", this test fails and only the "Macro 12" test further down
        ' succeeds. Under the default binary Option Compare, the match is also case-sensitive.
        If Me.lblMacro.Text = "Macro 1" Then
            ' The setting is changed in memory first. If the Save call below throws, this value
            ' and macro1 are already updated for the running session, but the tooltip is not, and
            ' the file on disk keeps the old text.
            My.Settings.MacroOne = Me.RichTextBoxMacros.Text
            ' Keeps macro1 equal to the setting just written.
            macro1 = My.Settings.MacroOne
            ' Persists all user settings on every click, not only the slot being saved.
            My.Settings.Save()
            ' Uses the default Form1 instance. Form1.btnMacro1 must exist for this line, and each
            ' later block needs the button with its own number. After this line, the tooltip shows
            ' the newly saved text without reloading settings.
            Form1.ToolTip1.SetToolTip(Form1.btnMacro1, My.Settings.MacroOne)

        End If

        ' Follows the slot-1 steps, writing MacroTwo and then refreshing Form1.btnMacro2. The
        ' blocks differ only in their label, setting and button.
        If Me.lblMacro.Text = "Macro 2" Then
            My.Settings.MacroTwo = Me.RichTextBoxMacros.Text
            macro2 = My.Settings.MacroTwo
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro2, My.Settings.MacroTwo)

        End If

        If Me.lblMacro.Text = "Macro 3" Then
            My.Settings.MacroThree = Me.RichTextBoxMacros.Text
            macro3 = My.Settings.MacroThree
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro3, My.Settings.MacroThree)
        End If

        If Me.lblMacro.Text = "Macro 4" Then
            My.Settings.MacroFour = Me.RichTextBoxMacros.Text
            macro4 = My.Settings.MacroFour
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro4, My.Settings.MacroFour)
        End If

        If Me.lblMacro.Text = "Macro 5" Then
            My.Settings.MacroFive = Me.RichTextBoxMacros.Text
            macro5 = My.Settings.MacroFive
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro5, My.Settings.MacroFive)
        End If

        If Me.lblMacro.Text = "Macro 6" Then
            My.Settings.MacroSix = Me.RichTextBoxMacros.Text
            macro6 = My.Settings.MacroSix
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro6, My.Settings.MacroSix)
        End If

        If Me.lblMacro.Text = "Macro 7" Then
            My.Settings.MacroSeven = Me.RichTextBoxMacros.Text
            macro7 = My.Settings.MacroSeven
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro7, My.Settings.MacroSeven)
        End If

        If Me.lblMacro.Text = "Macro 8" Then
            My.Settings.MacroEight = Me.RichTextBoxMacros.Text
            macro8 = My.Settings.MacroEight
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro8, My.Settings.MacroEight)
        End If

        If Me.lblMacro.Text = "Macro 9" Then
            My.Settings.MacroNine = Me.RichTextBoxMacros.Text
            macro9 = My.Settings.MacroNine
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro9, My.Settings.MacroNine)
        End If

        ' From slot 10 on, each block refers to its Form1 button by name, from btnMacro10 to
        ' btnMacro32, so renaming a button on Form1 requires changing the matching block here.
        If Me.lblMacro.Text = "Macro 10" Then
            My.Settings.MacroTen = Me.RichTextBoxMacros.Text
            macro10 = My.Settings.MacroTen
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro10, My.Settings.MacroTen)
        End If

        If Me.lblMacro.Text = "Macro 11" Then
            My.Settings.MacroEleven = Me.RichTextBoxMacros.Text
            macro11 = My.Settings.MacroEleven
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro11, My.Settings.MacroEleven)
        End If

        If Me.lblMacro.Text = "Macro 12" Then
            My.Settings.MacroTwelve = Me.RichTextBoxMacros.Text
            macro12 = My.Settings.MacroTwelve
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro12, My.Settings.MacroTwelve)
        End If

        If Me.lblMacro.Text = "Macro 13" Then
            My.Settings.MacroThirteen = Me.RichTextBoxMacros.Text
            macro13 = My.Settings.MacroThirteen
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro13, My.Settings.MacroThirteen)

        End If

        If Me.lblMacro.Text = "Macro 14" Then
            My.Settings.MacroFourteen = Me.RichTextBoxMacros.Text
            macro14 = My.Settings.MacroFourteen
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro14, My.Settings.MacroFourteen)

        End If

        If Me.lblMacro.Text = "Macro 15" Then
            My.Settings.MacroFifteen = Me.RichTextBoxMacros.Text
            macro15 = My.Settings.MacroFifteen
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro15, My.Settings.MacroFifteen)
        End If

        If Me.lblMacro.Text = "Macro 16" Then
            My.Settings.MacroSixteen = Me.RichTextBoxMacros.Text
            macro16 = My.Settings.MacroSixteen
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro16, My.Settings.MacroSixteen)

        End If

        If Me.lblMacro.Text = "Macro 17" Then
            My.Settings.MacroSeventeen = Me.RichTextBoxMacros.Text
            macro17 = My.Settings.MacroSeventeen
            My.Settings.Save()
            Form1.ToolTip1.SetToolTip(Form1.btnMacro17, My.Settings.MacroSeventeen)

        End If

        If Me.lblMacro.Text = "Macro 18" Then
            My.Settings.MacroEighteen = Me.RichTextBoxMacros.Text
            macro18 = My.Settings.MacroEighteen
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro18, My.Settings.MacroEighteen)

        End If

        If Me.lblMacro.Text = "Macro 19" Then
            My.Settings.MacroNineteen = Me.RichTextBoxMacros.Text
            macro19 = My.Settings.MacroNineteen
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro19, My.Settings.MacroNineteen)

        End If

        If Me.lblMacro.Text = "Macro 20" Then
            My.Settings.MacroTwenty = Me.RichTextBoxMacros.Text
            macro20 = My.Settings.MacroTwenty
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro20, My.Settings.MacroTwenty)

        End If

        If Me.lblMacro.Text = "Macro 21" Then
            My.Settings.MacroTwentyOne = Me.RichTextBoxMacros.Text
            macro21 = My.Settings.MacroTwentyOne
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro21, My.Settings.MacroTwentyOne)

        End If

        If Me.lblMacro.Text = "Macro 22" Then
            My.Settings.MacroTwentyTwo = Me.RichTextBoxMacros.Text
            macro22 = My.Settings.MacroTwentyTwo
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro22, My.Settings.MacroTwentyTwo)

        End If

        If Me.lblMacro.Text = "Macro 23" Then
            My.Settings.MacroTwentyThree = Me.RichTextBoxMacros.Text
            macro23 = My.Settings.MacroTwentyThree
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro23, My.Settings.MacroTwentyThree)

        End If

        If Me.lblMacro.Text = "Macro 24" Then
            My.Settings.MacroTwentyFour = Me.RichTextBoxMacros.Text
            macro24 = My.Settings.MacroTwentyFour
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro24, My.Settings.MacroTwentyFour)

        End If

        If Me.lblMacro.Text = "Macro 25" Then
            My.Settings.MacroTwentyFive = Me.RichTextBoxMacros.Text
            macro25 = My.Settings.MacroTwentyFive
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro25, My.Settings.MacroTwentyFive)

        End If

        If Me.lblMacro.Text = "Macro 26" Then
            My.Settings.MacroTwentySix = Me.RichTextBoxMacros.Text
            macro26 = My.Settings.MacroTwentySix
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro26, My.Settings.MacroTwentySix)

        End If

        If Me.lblMacro.Text = "Macro 27" Then
            My.Settings.MacroTwentySeven = Me.RichTextBoxMacros.Text
            macro27 = My.Settings.MacroTwentySeven
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro27, My.Settings.MacroTwentySeven)

        End If

        If Me.lblMacro.Text = "Macro 28" Then
            My.Settings.MacroTwentyEight = Me.RichTextBoxMacros.Text
            macro28 = My.Settings.MacroTwentyEight
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro28, My.Settings.MacroTwentyEight)

        End If

        If Me.lblMacro.Text = "Macro 29" Then
            My.Settings.MacroTwentyNine = Me.RichTextBoxMacros.Text
            macro29 = My.Settings.MacroTwentyNine
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro29, My.Settings.MacroTwentyNine)

        End If

        If Me.lblMacro.Text = "Macro 30" Then
            My.Settings.MacroThirty = Me.RichTextBoxMacros.Text
            macro30 = My.Settings.MacroThirty
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro30, My.Settings.MacroThirty)

        End If

        If Me.lblMacro.Text = "Macro 31" Then
            My.Settings.MacroThirtyOne = Me.RichTextBoxMacros.Text
            macro31 = My.Settings.MacroThirtyOne
            My.Settings.Save()

            ' The tooltip text is read back from the setting rather than from the box, so it shows
            ' exactly what was stored.
            Form1.ToolTip1.SetToolTip(Form1.btnMacro31, My.Settings.MacroThirtyOne)

        End If

        ' Slot 32 is the Maximum of NumericUpDownMacro. Adding a slot takes a new setting, a Form1
        ' button, a raised Maximum, a block here and a block in NumericUpDownMacro_ValueChanged.
        If Me.lblMacro.Text = "Macro 32" Then
            My.Settings.MacroThirtyTwo = Me.RichTextBoxMacros.Text
            macro32 = My.Settings.MacroThirtyTwo
            My.Settings.Save()

            Form1.ToolTip1.SetToolTip(Form1.btnMacro32, My.Settings.MacroThirtyTwo)

        End If

    End Sub


    ''' <summary>
    ''' Loads the chosen slot's stored text into the box and relabels it. Any unsaved edits in the
    ''' box are replaced without a prompt. Minimum 1 and Maximum 32 on the control keep Value in the
    ''' range these blocks cover, so one block matches each whole value.
    ''' </summary>
    Private Sub NumericUpDownMacro_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownMacro.ValueChanged

        ' The label is set alongside the text because the save handler relies on the label, not on
        ' NumericUpDownMacro.Value, to choose the target slot.
        If NumericUpDownMacro.Value = 1 Then
            Me.RichTextBoxMacros.Clear()
            ' Uses the same label string the save handlers test. For Value 1, this is "Macro 1".
            Me.lblMacro.Text = "Macro 1"
            ' Loads from MacroOne, the setting btnSaveMacro_Click writes for this label, so a
            ' saved slot shows its saved text when it is selected again.
            Me.RichTextBoxMacros.Text = My.Settings.MacroOne

        End If

        ' NumericUpDown.Value is a Decimal compared with whole numbers here. A fractional value
        ' such as 1.5, possible only if the control allowed decimal places, would match no block
        ' and would leave the previous label and text.
        If NumericUpDownMacro.Value = 2 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 2"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwo
        End If

        If NumericUpDownMacro.Value = 3 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 3"
            Me.RichTextBoxMacros.Text = My.Settings.MacroThree
        End If

        If NumericUpDownMacro.Value = 4 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 4"
            Me.RichTextBoxMacros.Text = My.Settings.MacroFour
        End If

        If NumericUpDownMacro.Value = 5 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 5"
            Me.RichTextBoxMacros.Text = My.Settings.MacroFive
        End If

        If NumericUpDownMacro.Value = 6 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 6"
            Me.RichTextBoxMacros.Text = My.Settings.MacroSix
        End If

        If NumericUpDownMacro.Value = 7 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 7"
            Me.RichTextBoxMacros.Text = My.Settings.MacroSeven
        End If

        If NumericUpDownMacro.Value = 8 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 8"
            Me.RichTextBoxMacros.Text = My.Settings.MacroEight
        End If


        If NumericUpDownMacro.Value = 9 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 9"
            Me.RichTextBoxMacros.Text = My.Settings.MacroNine
        End If


        ' Value 10 sets "Macro 10". Value holds one number, so exactly one of these tests can be
        ' true, though all 32 are evaluated on each change.
        If NumericUpDownMacro.Value = 10 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 10"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTen
        End If

        If NumericUpDownMacro.Value = 11 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 11"
            Me.RichTextBoxMacros.Text = My.Settings.MacroEleven
        End If

        If NumericUpDownMacro.Value = 12 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 12"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwelve
        End If

        If NumericUpDownMacro.Value = 13 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 13"
            Me.RichTextBoxMacros.Text = My.Settings.MacroThirteen
        End If

        If NumericUpDownMacro.Value = 14 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 14"
            Me.RichTextBoxMacros.Text = My.Settings.MacroFourteen
        End If

        If NumericUpDownMacro.Value = 15 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 15"
            Me.RichTextBoxMacros.Text = My.Settings.MacroFifteen
        End If

        If NumericUpDownMacro.Value = 16 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 16"
            Me.RichTextBoxMacros.Text = My.Settings.MacroSixteen
        End If

        If NumericUpDownMacro.Value = 17 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 17"
            Me.RichTextBoxMacros.Text = My.Settings.MacroSeventeen
        End If

        If NumericUpDownMacro.Value = 18 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 18"
            Me.RichTextBoxMacros.Text = My.Settings.MacroEighteen
        End If

        If NumericUpDownMacro.Value = 19 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 19"
            Me.RichTextBoxMacros.Text = My.Settings.MacroNineteen
        End If

        If NumericUpDownMacro.Value = 20 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 20"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwenty
        End If

        If NumericUpDownMacro.Value = 21 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 21"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyOne
        End If

        If NumericUpDownMacro.Value = 22 Then
            Me.RichTextBoxMacros.Clear()


            Me.lblMacro.Text = "Macro 22"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyTwo
        End If

        If NumericUpDownMacro.Value = 23 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 23"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyThree
        End If

        If NumericUpDownMacro.Value = 24 Then
            Me.RichTextBoxMacros.Clear()


            Me.lblMacro.Text = "Macro 24"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyFour
        End If

        If NumericUpDownMacro.Value = 25 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 25"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyFive
        End If

        If NumericUpDownMacro.Value = 26 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 26"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwentySix
        End If

        If NumericUpDownMacro.Value = 27 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 27"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwentySeven
        End If

        If NumericUpDownMacro.Value = 28 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 28"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyEight
        End If

        If NumericUpDownMacro.Value = 29 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 29"
            Me.RichTextBoxMacros.Text = My.Settings.MacroTwentyNine
        End If

        If NumericUpDownMacro.Value = 30 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 30"
            Me.RichTextBoxMacros.Text = My.Settings.MacroThirty
        End If

        If NumericUpDownMacro.Value = 31 Then
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 31"
            Me.RichTextBoxMacros.Text = My.Settings.MacroThirtyOne
        End If

        ' This is the last block and must stay in step with NumericUpDownMacro.Maximum. A value
        ' above 32 would match no block, leaving the previous slot's label and text in place.
        If NumericUpDownMacro.Value = 32 Then
            ' Choosing the number already shown raises no ValueChanged, so the box is reloaded
            ' only when the spinner value actually changes.
            Me.RichTextBoxMacros.Clear()

            Me.lblMacro.Text = "Macro 32"
            Me.RichTextBoxMacros.Text = My.Settings.MacroThirtyTwo
        End If

    End Sub

    ''' <summary>
    ''' The symbol buttons are wired to MouseClick rather than Click, so a symbol is added only by a
    ''' mouse click. Pressing Space or Enter on a focused symbol button adds nothing. The character
    ''' is always appended to the end of the text, whatever the caret position. For example, "25"
    ''' becomes "25°". The box is not saved automatically; the user still has to click "Save Macro".
    ''' </summary>
    Private Sub btnFace2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace2.MouseClick
        ' Reassigns the whole string rather than inserting at the selection, so selected text is
        ' kept. With "25" selected, a click yields "25°", not "°". Each click adds one character,
        ' so two clicks give "25°°".
        Me.RichTextBoxMacros.Text = Me.RichTextBoxMacros.Text + "°"
    End Sub

    ''' <summary>
    ''' Buttons left to right are btnFace2 to btnFace8, then btnFace10 and btnFace11; there is no
    ''' btnFace9. The character each one inserts is set only in its handler, not by its image.
    ''' </summary>
    Private Sub btnFace3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace3.MouseClick
        ' Inserts superscript three, while btnFace5 inserts superscript two. The button numbers do
        ' not follow the symbols' order.
        Me.RichTextBoxMacros.Text = Me.RichTextBoxMacros.Text + "³"
    End Sub

    ''' <summary>
    ''' Like the other symbol handlers, it reads the box's current Text, so an unsaved edit in the
    ''' box is kept and extended, not replaced by the stored setting.
    ''' </summary>
    Private Sub btnFace4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace4.MouseClick
        ' Appends the plus-minus sign. On an empty box, the result is just that one character.
        Me.RichTextBoxMacros.Text = Me.RichTextBoxMacros.Text + "±"
    End Sub

    Private Sub btnFace5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace5.MouseClick
        ' Assigning Text replaces the content as plain text, so character formatting applied in
        ' the box does not survive the click.
        Me.RichTextBoxMacros.Text = Me.RichTextBoxMacros.Text + "²"
    End Sub

    Private Sub btnFace6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace6.MouseClick
        Me.RichTextBoxMacros.Text = Me.RichTextBoxMacros.Text + "µ"
    End Sub

    Private Sub btnFace7_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace7.MouseClick
        ' Appends a middle dot, which is a different character from a full stop, so a search for
        ' "." in the stored text will not find it.
        Me.RichTextBoxMacros.Text = Me.RichTextBoxMacros.Text + "·"
    End Sub

    Private Sub btnFace8_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace8.MouseClick
        ' Inserts a cedilla (U+00B8), not a comma, even though the two look alike.
        Me.RichTextBoxMacros.Text = Me.RichTextBoxMacros.Text + "¸"
    End Sub

    Private Sub btnFace10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace10.MouseClick
        ' Inserts an acute accent (U+00B4), not an apostrophe.
        Me.RichTextBoxMacros.Text = Me.RichTextBoxMacros.Text + "´"
    End Sub

    ''' <summary>
    ''' The pilcrow is an ordinary character in the appended string. It does not start a new line in
    ''' the box.
    ''' </summary>
    Private Sub btnFace11_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace11.MouseClick
        Me.RichTextBoxMacros.Text = Me.RichTextBoxMacros.Text + "¶"
    End Sub
End Class
