' Turns a running client into a button panel that sends text to it through vzdapi.dll's speak
' call. On load, DapiStart and DapiIsVZThere decide whether the form sets itself up or reports the
' client missing and closes, with WorldNotFound telling the closing handler to skip its save and
' prompt. Setup restores the window position, button labels and tooltips from My.Settings, then
' applies the always-on-top and window-size choices, which are stored as "Yes"/"No" strings.
' Preset, custom and macro buttons each send text; macro handlers split a stored multi-line
' setting and send one line at a time, with Delay between lines. Menu items change a setting, save
' it at once and apply it, or open the other forms.
Imports System.IO

Public Class Form1
    ''' <summary>
    ''' Set to True only in Form1_Load when the client is absent, and read only in
    ''' Form1_FormClosing. There it skips the position save and exit prompt, so a failed start does
    ''' not overwrite the stored position with the location the form had before Load could restore
    ''' it.
    ''' </summary>
    Dim WorldNotFound As Boolean = False
    ''' <summary>
    ''' The pause in milliseconds after each spoken macro line. Every macro handler reads it from
    ''' My.Settings.TalkDelay before it speaks.
    ''' </summary>
    Dim TalkDelay As Integer
    ''' <summary>
    ''' Declare without Ansi or Unicode marshals String arguments as ANSI. vzdapi.dll must be found
    ''' on the DLL search path when the first of these is called, or the call throws. DapiSpeak's text
    ''' is marked LPStr so that it is passed in only: Mono cannot copy a ByVal String back when it
    ''' holds characters such as the preset phrases' ´ and ·.
    ''' </summary>
    Private Declare Function DapiStart Lib "vzdapi.dll" (ByVal AppName As String) As Boolean
    ''' <summary>
    ''' DapiStop is called in one place only, from FormClosing after the user confirms the exit.
    ''' </summary>
    Private Declare Function DapiStop Lib "vzdapi.dll" () As Integer
    ''' <summary>
    ''' Form1_Load uses this result alone to choose between setting up the window and closing it.
    ''' </summary>
    Private Declare Function DapiIsVZThere Lib "vzdapi.dll" () As Boolean
    Private Declare Function DapiGetText Lib "vzdapi.dll" (ByVal Buffer As String, ByVal length As Integer, _
    ByVal Timeout As Integer) As String
    Private Declare Function DapiSpeak Lib "vzdapi.dll" ( _
    <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal txt As String, ByVal Timeout As Integer) As Boolean
    Private Declare Function DapiESP Lib "vzdapi.dll" (ByVal Avatar As String, ByVal txt As String, _
    ByVal Timeout As Integer) As Boolean

    'Screen reader code
    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The Boolean result of DapiStart is ignored. Only the DapiIsVZThere test on the next line
        ' decides whether the form loads or closes.
        DapiStart("ProgramName")
        If DapiIsVZThere() Then
            ' WindowPosition is written by FormClosing each time a close is attempted, so this
            ' puts the window back where it was at the last close attempt.
            Me.Location = My.Settings.WindowPosition
            'If all goes well then start loading magic.
            'Sets forms location.
            'Sets custom names
            btnCustom1.Text = My.Settings.CustomOneName
            ' A button's label and its spoken text are separate settings. The Name settings set
            ' here only label the buttons, and the Talk settings are read by the click handlers,
            ' so renaming a button never changes what it sends.
            btnCustom2.Text = My.Settings.CustomTwoName
            btnCustom3.Text = My.Settings.CustomThreeName
            btnCustom4.Text = My.Settings.CustomFourName
            btnCustom5.Text = My.Settings.CustomFiveName
            btnCustom6.Text = My.Settings.CustomSixName
            btnCustom7.Text = My.Settings.CustomSevenName
            btnCustom8.Text = My.Settings.CustomEightName
            btnCustom9.Text = My.Settings.CustomNineName
            btnCustom10.Text = My.Settings.CustomTenName
            btnCustom11.Text = My.Settings.CustomElevenName
            btnCustom12.Text = My.Settings.CustomTwelveName
            'Sets custom tooltips for custom buttons.
            ToolTip1.SetToolTip(btnCustom1, My.Settings.CustomOneTalk)
            ' Tooltips hold the settings as they stand at load time. The click handlers read the
            ' settings again on every click, so the text sent follows the current setting value.
            ToolTip1.SetToolTip(btnCustom2, My.Settings.CustomTwoTalk)
            ToolTip1.SetToolTip(btnCustom3, My.Settings.CustomThreeTalk)
            ToolTip1.SetToolTip(btnCustom4, My.Settings.CustomFourTalk)
            ToolTip1.SetToolTip(btnCustom5, My.Settings.CustomFiveTalk)
            ToolTip1.SetToolTip(btnCustom6, My.Settings.CustomSixTalk)
            ToolTip1.SetToolTip(btnCustom7, My.Settings.CustomSevenTalk)
            ToolTip1.SetToolTip(btnCustom8, My.Settings.CustomEightTalk)
            ToolTip1.SetToolTip(btnCustom9, My.Settings.CustomNineTalk)
            ToolTip1.SetToolTip(btnCustom10, My.Settings.CustomTenTalk)
            ToolTip1.SetToolTip(btnCustom11, My.Settings.CustomElevenTalk)
            ToolTip1.SetToolTip(btnCustom12, My.Settings.CustomTwelveTalk)
            'Sets macro tooltips for macro buttons
            ToolTip1.SetToolTip(btnMacro1, My.Settings.MacroOne)
            ' Each macro tooltip shows the whole multi-line macro string, the same string its
            ' click handler splits into lines.
            ToolTip1.SetToolTip(btnMacro2, My.Settings.MacroTwo)
            ToolTip1.SetToolTip(btnMacro3, My.Settings.MacroThree)
            ToolTip1.SetToolTip(btnMacro4, My.Settings.MacroFour)
            ToolTip1.SetToolTip(btnMacro5, My.Settings.MacroFive)
            ToolTip1.SetToolTip(btnMacro6, My.Settings.MacroSix)
            ToolTip1.SetToolTip(btnMacro7, My.Settings.MacroSeven)
            ToolTip1.SetToolTip(btnMacro8, My.Settings.MacroEight)
            ToolTip1.SetToolTip(btnMacro9, My.Settings.MacroNine)
            ToolTip1.SetToolTip(btnMacro10, My.Settings.MacroTen)
            ToolTip1.SetToolTip(btnMacro11, My.Settings.MacroEleven)
            ToolTip1.SetToolTip(btnMacro12, My.Settings.MacroTwelve)
            ToolTip1.SetToolTip(btnMacro13, My.Settings.MacroThirteen)
            ToolTip1.SetToolTip(btnMacro14, My.Settings.MacroFourteen)
            ToolTip1.SetToolTip(btnMacro15, My.Settings.MacroFifteen)
            ToolTip1.SetToolTip(btnMacro16, My.Settings.MacroSixteen)
            ToolTip1.SetToolTip(btnMacro17, My.Settings.MacroSeventeen)
            ToolTip1.SetToolTip(btnMacro18, My.Settings.MacroEighteen)
            ToolTip1.SetToolTip(btnMacro19, My.Settings.MacroNineteen)
            ToolTip1.SetToolTip(btnMacro20, My.Settings.MacroTwenty)
            ToolTip1.SetToolTip(btnMacro21, My.Settings.MacroTwentyOne)
            ToolTip1.SetToolTip(btnMacro22, My.Settings.MacroTwentyTwo)
            ToolTip1.SetToolTip(btnMacro23, My.Settings.MacroTwentyThree)
            ToolTip1.SetToolTip(btnMacro24, My.Settings.MacroTwentyFour)
            ToolTip1.SetToolTip(btnMacro25, My.Settings.MacroTwentyFive)
            ToolTip1.SetToolTip(btnMacro26, My.Settings.MacroTwentySix)
            ToolTip1.SetToolTip(btnMacro27, My.Settings.MacroTwentySeven)
            ToolTip1.SetToolTip(btnMacro28, My.Settings.MacroTwentyEight)
            ToolTip1.SetToolTip(btnMacro29, My.Settings.MacroTwentyNine)
            ToolTip1.SetToolTip(btnMacro30, My.Settings.MacroThirty)
            ToolTip1.SetToolTip(btnMacro31, My.Settings.MacroThirtyOne)
            ToolTip1.SetToolTip(btnMacro32, My.Settings.MacroThirtyTwo)
            'This checks user settings to see if the window is always on top.
            If My.Settings.AlwaysOnTop = "Yes" Then
                Me.TopMost = True
                AlwaysOnTopToolStripMenuItem.Checked = True
            ElseIf My.Settings.AlwaysOnTop = "No" Then
                Me.TopMost = False
                AlwaysOnTopToolStripMenuItem.Checked = False
            End If
            ' Unlike AlwaysOnTop, this test has a default: only "No" gives the short window.
            ' "Yes", an empty value or anything else gives the full window.
            If My.Settings.ShowHideWindow = "No" Then
                SmallSize()
            Else
                LargeSize()
            End If

        Else
            'If WC isn't running, then tell the user.
            Dim message = "World Client is not running!"
            Dim title = "World Client not found!"
            MessageBox.Show(message, title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The flag is set before Close so the closing handler sees it and closes without the
            ' prompt or the position save.
            WorldNotFound = True
            Me.Close()
        End If
    End Sub
    'Screen reader code    
 
    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' When the client was not found, the form closes with no question asked and nothing
        ' written to the settings.
        If WorldNotFound Then
            'Do nothing.
        Else
            ' The position is saved before the user answers. A "No" that cancels the exit still
            ' keeps the new position. A minimized window saves the position it is restored to.
            My.Settings.WindowPosition = If(Me.WindowState = FormWindowState.Minimized, Me.RestoreBounds.Location, Me.Location)
            My.Settings.Save()
            ''If WC is open save position and then create exit message.
            Dim message = "Are you sure you want to exit Express It?"
            Dim title = "Exit Express It?"
            ' Every route that closes the form reaches this prompt, including both Exit menu
            ' items, which only call Me.Close.
            Dim result As DialogResult = MessageBox.Show(message, title, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then
                ' Cancelling keeps the form open, and because DapiStop is skipped the connection
                ' started in Form1_Load stays in use.
                e.Cancel = True
            Else
                'If yes then stop the screen reader and dispose.
                DapiStop()
                Me.Dispose()
            End If
            
        End If
    End Sub

    Private Sub AlwaysOnTopToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AlwaysOnTopToolStripMenuItem.Click
        ''Turns window always on top on or off and then updates user settings.
        If Not AlwaysOnTopToolStripMenuItem.Checked Then
            AlwaysOnTopToolStripMenuItem.Checked = True
            Me.TopMost = True
            My.Settings.AlwaysOnTop = "Yes"
            My.Settings.Save()
        Else
            ' This is the mirror of the branch above; both branches must store a value Form1_Load
            ' recognises, or the next start keeps the designer default.
            AlwaysOnTopToolStripMenuItem.Checked = False
            Me.TopMost = False
            My.Settings.AlwaysOnTop = "No"
            My.Settings.Save()
        End If
    End Sub

    Private Sub btnWTG_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnWTG.MouseClick
        ' The phrase is fixed in code, including its trailing mark, and is sent as written.
        ' DapiSpeak's Boolean result is ignored here, as it is everywhere in this form, so a send
        ' that fails gives no feedback.
        DapiSpeak("WTG ´", 5000)
    End Sub

    Private Sub btnGoodLuckEveryone_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnGoodLuckEveryone.MouseClick
        DapiSpeak("Good Luck Everyone ´", 5000)
    End Sub

    Private Sub btnTYHost_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnTYHost.MouseClick
        ' Every DapiSpeak call in the form uses the same 5000 timeout, so changing it for one
        ' button means changing it in each handler.
        DapiSpeak("Thank you for hosting ·", 5000)
    End Sub

    ''' <summary>
    ''' Closing goes through Form1_FormClosing, so the user is still asked to confirm and the
    ''' position is saved.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ''Closes the program.
        Me.Close()
    End Sub
    Private Sub AboutExpressItToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutExpressItToolStripMenuItem.Click
        ' ShowDialog is modal, so Form1's buttons stay blocked until Form2 is closed. Both About
        ' menu items open this same dialog.
        Form2.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Form2.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        ' This second Exit item behaves exactly like ExitToolStripMenuItem_Click.
        Me.Close()
    End Sub

    ''Code to show custom settings form.
    Private Sub CustomButtonSettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CustomButtonSettingsToolStripMenuItem.Click
        ' Show is not modal, so Form1 stays usable while custom buttons are edited. The default
        ' instance means repeated clicks show the same Form3 for as long as it has not been
        ' disposed.
        Form3.Show()
    End Sub

    ''Custom button text to speech routines.
    Private Sub btnCustom1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom1.MouseClick
        ' The Talk setting is read at click time, so an edited phrase takes effect on the next
        ' click without a restart, even though the tooltip set at load still shows the old text.
        DapiSpeak(My.Settings.CustomOneTalk, 5000)
    End Sub

    Private Sub btnCustom2_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom2.MouseClick
        DapiSpeak(My.Settings.CustomTwoTalk, 5000)
    End Sub

    Private Sub btnCustom3_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom3.MouseClick
        DapiSpeak(My.Settings.CustomThreeTalk, 5000)
    End Sub

    Private Sub btnCustom4_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom4.MouseClick
        DapiSpeak(My.Settings.CustomFourTalk, 5000)
    End Sub

    Private Sub btnCustom5_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom5.MouseClick
        DapiSpeak(My.Settings.CustomFiveTalk, 5000)
    End Sub

    Private Sub btnCustom6_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom6.MouseClick
        DapiSpeak(My.Settings.CustomSixTalk, 5000)
    End Sub

    Private Sub btnCustom7_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom7.MouseClick
        DapiSpeak(My.Settings.CustomSevenTalk, 5000)
    End Sub

    Private Sub btnCustom8_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom8.MouseClick
        DapiSpeak(My.Settings.CustomEightTalk, 5000)
    End Sub

    Private Sub btnCustom9_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom9.MouseClick
        DapiSpeak(My.Settings.CustomNineTalk, 5000)
    End Sub

    Private Sub btnCustom10_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom10.MouseClick
        DapiSpeak(My.Settings.CustomTenTalk, 5000)
    End Sub

    Private Sub btnCustom11_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom11.MouseClick
        DapiSpeak(My.Settings.CustomElevenTalk, 5000)
    End Sub

    Private Sub btnCustom12_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnCustom12.MouseClick
        DapiSpeak(My.Settings.CustomTwelveTalk, 5000)
    End Sub

    ''The macro speech code.
    Private Sub btnMacro1_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro1.MouseClick
        ' The delay is read again on every click, so a changed TalkDelay setting applies to the
        ' next macro run. The field is shared by all macro handlers.
        TalkDelay = My.Settings.TalkDelay
        ' StringReader splits the macro at CR, LF or CRLF, so a macro typed with any of these line
        ' endings is sent one line at a time.
        Dim reader As New StringReader(My.Settings.MacroOne)
        While True
            Dim line As String = reader.ReadLine()
            ' ReadLine returns Nothing only once the text is used up. A blank line inside the
            ' macro comes back as an empty string and is still sent and followed by a delay.
            If line Is Nothing Then
                Exit While
            End If
            ' For example, with MacroOne set to "Hi" and "Bye" on two lines and TalkDelay 1000,
            ' this sends "Hi", waits about one second, sends "Bye", then waits about one second
            ' more before the handler returns.
            DapiSpeak(line, 5000)
            ' Delay pumps window messages, so a click on another button during a macro runs that
            ' button's handler inside this loop. The outer macro continues only after the inner
            ' handler has finished.
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro2_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro2.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwo)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro3_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro3.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroThree)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro4_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro4.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroFour)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro5_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro5.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroFive)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro6_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro6.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroSix)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro7_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro7.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroSeven)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro8_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro8.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroEight)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro9_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro9.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroNine)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro10_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro10.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTen)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro11_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro11.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroEleven)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro12_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro12.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwelve)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro13_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro13.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroThirteen)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro14_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro14.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroFourteen)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro15_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro15.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroFifteen)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro16_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro16.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroSixteen)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro17_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro17.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroSeventeen)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro18_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro18.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroEighteen)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro19_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro19.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroNineteen)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro20_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro20.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwenty)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro21_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro21.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwentyOne)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro22_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro22.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwentyTwo)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro23_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro23.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwentyThree)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro24_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro24.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwentyFour)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro25_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro25.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwentyFive)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro26_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro26.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwentySix)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro27_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro27.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwentySeven)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro28_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro28.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwentyEight)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro29_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro29.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroTwentyNine)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    Private Sub btnMacro30_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro30.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroThirty)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            ' The delay also follows the last line, so the handler returns only after a full
            ' TalkDelay has passed after the final send.
            Delay(TalkDelay)
        End While

    End Sub

    Private Sub btnMacro31_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro31.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroThirtyOne)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    ''' <summary>
    ''' This is the last of the 32 macro handlers. Each runs the same loop and differs only in the
    ''' setting it reads, so any change to the loop must be made in all 32.
    ''' </summary>
    Private Sub btnMacro32_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMacro32.MouseClick
        TalkDelay = My.Settings.TalkDelay
        Dim reader As New StringReader(My.Settings.MacroThirtyTwo)
        While True
            Dim line As String = reader.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            DapiSpeak(line, 5000)
            Delay(TalkDelay)
        End While
    End Sub

    ''' <summary>
    ''' Waits the given number of milliseconds while the window goes on handling its messages.
    ''' </summary>
    Private Sub Delay(ByVal Milliseconds As Integer)
        ' Time is measured with a Stopwatch rather than by counting sleeps, so time spent inside
        ' DoEvents running other handlers counts toward the wait. A value of zero or less skips
        ' the loop at once.
        Dim Watch As Stopwatch = Stopwatch.StartNew()
        ' The test runs about every 10 ms, so the wait ends at the first check past the target.
        ' For example, Delay(1000) returns after at least 1000 ms, typically a few milliseconds
        ' more.
        While Watch.ElapsedMilliseconds < Milliseconds
            ' DoEvents keeps the window painting and answering clicks during a macro. This is also
            ' what lets other button handlers, and menu items, run in the middle of a macro.
            Application.DoEvents()
            ' The short sleep keeps the polling loop from running the processor at full load
            ' during long delays.
            Threading.Thread.Sleep(10)
        End While
    End Sub
    'The macro speech code.

    'View long and short window routines.
    Private Sub ShowWindowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowWindowToolStripMenuItem.Click
        ' "Yes" is one of the values Form1_Load treats as the full window. It is saved before
        ' resizing so the choice persists even if FormClosing never saves again.
        My.Settings.ShowHideWindow = "Yes"
        My.Settings.Save()
        LargeSize()
    End Sub

    Private Sub HideWindowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HideWindowToolStripMenuItem.Click
        ' "No" is the only value Form1_Load treats as the short window, so it must match exactly.
        My.Settings.ShowHideWindow = "No"
        My.Settings.Save()
        SmallSize()
    End Sub

    ''' <summary>
    ''' Only one of the two View menu items is visible at a time, so the menu offers the action that
    ''' changes the current size.
    ''' </summary>
    Public Sub SmallSize()
        Me.HideWindowToolStripMenuItem.Visible = False
        Me.ShowWindowToolStripMenuItem.Visible = True
        ' The height stops at the settings group box's top edge, which hides the box and anything
        ' below it, while the width still reaches the box's right edge. For example, a box at (12,
        ' 200) sized 400 by 150 gives a client area of 412 by 200.
        Me.ClientSize = New System.Drawing.Size(GroupBox_settings.Location.X + GroupBox_settings.Width, GroupBox_settings.Location.Y)
    End Sub

    Public Sub LargeSize()
        Me.HideWindowToolStripMenuItem.Visible = True
        Me.ShowWindowToolStripMenuItem.Visible = False
        ' The height now reaches the box's bottom edge. With the same box at (12, 200) sized 400
        ' by 150, the client area is 412 by 350, so both sizes follow the designer layout of
        ' GroupBox_settings.
        Me.ClientSize = New System.Drawing.Size(GroupBox_settings.Location.X + GroupBox_settings.Width, GroupBox_settings.Location.Y + GroupBox_settings.Height)
    End Sub
    'View long and short window routines.

    Private Sub MacroSettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MacroSettingsToolStripMenuItem.Click
        ' Like Form3, Form4 opens without blocking Form1, through its default instance, so
        ' repeated clicks reuse one window until it is disposed.
        Form4.Show()
    End Sub

End Class
