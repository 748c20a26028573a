''' <summary>
''' Settings window that writes one custom button's caption and spoken text into whichever of the
''' twelve slots is clicked. Each slot handler ties btnSaveCustomN to Form1.btnCustomN and to the
''' settings with the matching number word. For example, btnSaveCustom3 goes with btnCustom3,
''' CustomThreeName and CustomThreeTalk. All twelve must stay in step.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Slot 1 save. The caption on Form1 changes first, then both text boxes are copied into this
    ''' slot's Name and Talk settings. Save() has to come after both assignments so that the pair
    ''' persists together; without it the values last only for the running session. The tooltip is
    ''' set last and reads the Talk value back from My.Settings, so hovering btnCustom1 shows
    ''' exactly what was stored. Empty boxes are not rejected, so an empty name box gives a blank
    ''' caption.
    ''' </summary>
    Private Sub btnSaveCustom1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom1.MouseClick
        Form1.btnCustom1.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomOneName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomOneTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom1, My.Settings.CustomOneTalk)
    End Sub

    ''' <summary>
    ''' Resets only the editor. Nothing in My.Settings or on Form1 changes, so slots already saved
    ''' keep their values. Focus goes back to the name box so that the next entry starts with the
    ''' caption.
    ''' </summary>
    Private Sub btnClear_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClear.MouseClick
        RichTextBoxCustomButtonName.Text = Nothing
        RichTextBoxCustomButtonTalk.Text = Nothing
        RichTextBoxCustomButtonName.Focus()
    End Sub

    ''' <summary>
    ''' Closes this window without saving. Text still in the two boxes is lost unless a save button
    ''' was clicked first.
    ''' </summary>
    Private Sub btnExit_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnExit.MouseClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Slot 2 uses the same order as slot 1, with CustomTwoName and CustomTwoTalk. Each save writes
    ''' only its own pair of settings, so saving here leaves the other slots as they were.
    ''' </summary>
    Private Sub btnSaveCustom2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom2.MouseClick
        Form1.btnCustom2.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomTwoName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomTwoTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom2, My.Settings.CustomTwoTalk)
    End Sub

    ''' <summary>
    ''' Each click saves whatever the boxes hold at that moment. Clicking twice just writes the same
    ''' values again.
    ''' </summary>
    Private Sub btnSaveCustom3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom3.MouseClick
        Form1.btnCustom3.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomThreeName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomThreeTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom3, My.Settings.CustomThreeTalk)
    End Sub

    ''' <summary>
    ''' One pair of boxes feeds every slot. After a save the boxes still hold the same text, so
    ''' clicking another save button copies it into that slot as well.
    ''' </summary>
    Private Sub btnSaveCustom4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom4.MouseClick
        Form1.btnCustom4.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomFourName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomFourTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom4, My.Settings.CustomFourTalk)
    End Sub

    ''' <summary>
    ''' My.Settings.Save() writes the whole settings object. Any other setting changed elsewhere in
    ''' the program is persisted here too.
    ''' </summary>
    Private Sub btnSaveCustom5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom5.MouseClick
        Form1.btnCustom5.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomFiveName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomFiveTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom5, My.Settings.CustomFiveTalk)
    End Sub

    ''' <summary>
    ''' SetToolTip replaces any earlier tip on btnCustom6, so the hover text always follows the
    ''' latest save of this slot.
    ''' </summary>
    Private Sub btnSaveCustom6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom6.MouseClick
        Form1.btnCustom6.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomSixName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomSixTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom6, My.Settings.CustomSixTalk)
    End Sub

    ''' <summary>
    ''' Each symbol button appends one character to the end of the talk box, never to the name box.
    ''' The whole Text is reassigned, so the caret position is not used and the character always
    ''' lands at the end. These characters then flow into the saved Talk setting and the tooltip.
    ''' </summary>
    Private Sub btnFace2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace2.MouseClick
        RichTextBoxCustomButtonTalk.Text = RichTextBoxCustomButtonTalk.Text + "°"
    End Sub

    Private Sub btnFace3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace3.MouseClick
        RichTextBoxCustomButtonTalk.Text = RichTextBoxCustomButtonTalk.Text + "³"
    End Sub

    Private Sub btnFace4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace4.MouseClick
        RichTextBoxCustomButtonTalk.Text = RichTextBoxCustomButtonTalk.Text + "±"
    End Sub

    Private Sub btnFace5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace5.MouseClick
        RichTextBoxCustomButtonTalk.Text = RichTextBoxCustomButtonTalk.Text + "²"
    End Sub

    Private Sub btnFace6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace6.MouseClick
        RichTextBoxCustomButtonTalk.Text = RichTextBoxCustomButtonTalk.Text + "µ"
    End Sub

    Private Sub btnFace7_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace7.MouseClick
        RichTextBoxCustomButtonTalk.Text = RichTextBoxCustomButtonTalk.Text + "·"
    End Sub

    Private Sub btnFace8_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace8.MouseClick
        ' Like the other symbol buttons, this one changes only the text waiting in the box.
        ' Nothing is stored until a save button is clicked.
        RichTextBoxCustomButtonTalk.Text = RichTextBoxCustomButtonTalk.Text + "¸"

    End Sub
    Private Sub btnFace10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace10.MouseClick
        RichTextBoxCustomButtonTalk.Text = RichTextBoxCustomButtonTalk.Text + "´"
    End Sub

    Private Sub btnFace11_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFace11.MouseClick
        RichTextBoxCustomButtonTalk.Text = RichTextBoxCustomButtonTalk.Text + "¶"
    End Sub

    ''' <summary>
    ''' Slot 7. The Handles clause binds each handler, not its place in the file, so slots placed
    ''' after the symbol buttons behave the same as slots 1 to 6.
    ''' </summary>
    Private Sub btnSaveCustom7_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom7.MouseClick
        Form1.btnCustom7.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomSevenName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomSevenTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom7, My.Settings.CustomSevenTalk)
    End Sub

    ''' <summary>
    ''' Slot 8. The caption and the stored name come from the same box read, so they match right
    ''' after saving.
    ''' </summary>
    Private Sub btnSaveCustom8_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom8.MouseClick
        Form1.btnCustom8.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomEightName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomEightTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom8, My.Settings.CustomEightTalk)
    End Sub

    ''' <summary>
    ''' Slot 9. If Form1 has been closed and disposed, writing to its button would fail before the
    ''' settings are saved, because the caption is updated first.
    ''' </summary>
    Private Sub btnSaveCustom9_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom9.MouseClick
        Form1.btnCustom9.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomNineName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomNineTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom9, My.Settings.CustomNineTalk)
    End Sub

    ''' <summary>
    ''' Slot 10. The number is spelled as a word in the setting names (CustomTenName), while the
    ''' controls use digits (btnSaveCustom10, btnCustom10).
    ''' </summary>
    Private Sub btnSaveCustom10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom10.MouseClick
        Form1.btnCustom10.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomTenName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomTenTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom10, My.Settings.CustomTenTalk)
    End Sub

    ''' <summary>
    ''' Slot 11. The talk text goes only into the setting and the tooltip. The button caption shows
    ''' the name box alone.
    ''' </summary>
    Private Sub btnSaveCustom11_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom11.MouseClick
        Form1.btnCustom11.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomElevenName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomElevenTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom11, My.Settings.CustomElevenTalk)
    End Sub

    ''' <summary>
    ''' Last slot. Nothing here loops over slots, so adding a slot needs its own handler like this
    ''' one, plus a matching Form1 button and a matching pair of settings.
    ''' </summary>
    Private Sub btnSaveCustom12_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveCustom12.MouseClick
        Form1.btnCustom12.Text = RichTextBoxCustomButtonName.Text
        My.Settings.CustomTwelveName = RichTextBoxCustomButtonName.Text
        My.Settings.CustomTwelveTalk = RichTextBoxCustomButtonTalk.Text
        My.Settings.Save()
        Form1.ToolTip1.SetToolTip(Form1.btnCustom12, My.Settings.CustomTwelveTalk)
    End Sub
End Class
