<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblCustomButtonName = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.RichTextBoxCustomButtonTalk = New System.Windows.Forms.RichTextBox()
        Me.btnSaveCustom5 = New System.Windows.Forms.Button()
        Me.btnSaveCustom6 = New System.Windows.Forms.Button()
        Me.btnSaveCustom4 = New System.Windows.Forms.Button()
        Me.btnSaveCustom2 = New System.Windows.Forms.Button()
        Me.btnSaveCustom3 = New System.Windows.Forms.Button()
        Me.btnSaveCustom1 = New System.Windows.Forms.Button()
        Me.RichTextBoxCustomButtonName = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnFace8 = New System.Windows.Forms.Button()
        Me.btnFace10 = New System.Windows.Forms.Button()
        Me.btnFace11 = New System.Windows.Forms.Button()
        Me.btnFace7 = New System.Windows.Forms.Button()
        Me.btnFace3 = New System.Windows.Forms.Button()
        Me.btnFace4 = New System.Windows.Forms.Button()
        Me.btnFace6 = New System.Windows.Forms.Button()
        Me.btnFace5 = New System.Windows.Forms.Button()
        Me.btnFace2 = New System.Windows.Forms.Button()
        Me.btnSaveCustom11 = New System.Windows.Forms.Button()
        Me.btnSaveCustom12 = New System.Windows.Forms.Button()
        Me.btnSaveCustom10 = New System.Windows.Forms.Button()
        Me.btnSaveCustom8 = New System.Windows.Forms.Button()
        Me.btnSaveCustom9 = New System.Windows.Forms.Button()
        Me.btnSaveCustom7 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(36, 226)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 24
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblCustomButtonName
        '
        Me.lblCustomButtonName.AutoSize = True
        Me.lblCustomButtonName.Location = New System.Drawing.Point(19, 14)
        Me.lblCustomButtonName.Name = "lblCustomButtonName"
        Me.lblCustomButtonName.Size = New System.Drawing.Size(168, 13)
        Me.lblCustomButtonName.TabIndex = 52
        Me.lblCustomButtonName.Text = "Custom Button Name (8 char max)"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(117, 226)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 25
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'RichTextBoxCustomButtonTalk
        '
        Me.RichTextBoxCustomButtonTalk.Location = New System.Drawing.Point(20, 78)
        Me.RichTextBoxCustomButtonTalk.MaxLength = 30
        Me.RichTextBoxCustomButtonTalk.Multiline = False
        Me.RichTextBoxCustomButtonTalk.Name = "RichTextBoxCustomButtonTalk"
        Me.RichTextBoxCustomButtonTalk.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBoxCustomButtonTalk.Size = New System.Drawing.Size(188, 20)
        Me.RichTextBoxCustomButtonTalk.TabIndex = 2
        Me.RichTextBoxCustomButtonTalk.Text = ""
        Me.RichTextBoxCustomButtonTalk.WordWrap = False
        '
        'btnSaveCustom5
        '
        Me.btnSaveCustom5.Location = New System.Drawing.Point(148, 156)
        Me.btnSaveCustom5.Name = "btnSaveCustom5"
        Me.btnSaveCustom5.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom5.TabIndex = 16
        Me.btnSaveCustom5.Text = "5"
        Me.btnSaveCustom5.UseVisualStyleBackColor = True
        '
        'btnSaveCustom6
        '
        Me.btnSaveCustom6.Location = New System.Drawing.Point(180, 156)
        Me.btnSaveCustom6.Name = "btnSaveCustom6"
        Me.btnSaveCustom6.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom6.TabIndex = 17
        Me.btnSaveCustom6.Text = "6"
        Me.btnSaveCustom6.UseVisualStyleBackColor = True
        '
        'btnSaveCustom4
        '
        Me.btnSaveCustom4.Location = New System.Drawing.Point(116, 156)
        Me.btnSaveCustom4.Name = "btnSaveCustom4"
        Me.btnSaveCustom4.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom4.TabIndex = 15
        Me.btnSaveCustom4.Text = "4"
        Me.btnSaveCustom4.UseVisualStyleBackColor = True
        '
        'btnSaveCustom2
        '
        Me.btnSaveCustom2.Location = New System.Drawing.Point(52, 156)
        Me.btnSaveCustom2.Name = "btnSaveCustom2"
        Me.btnSaveCustom2.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom2.TabIndex = 13
        Me.btnSaveCustom2.Text = "2"
        Me.btnSaveCustom2.UseVisualStyleBackColor = True
        '
        'btnSaveCustom3
        '
        Me.btnSaveCustom3.Location = New System.Drawing.Point(84, 156)
        Me.btnSaveCustom3.Name = "btnSaveCustom3"
        Me.btnSaveCustom3.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom3.TabIndex = 14
        Me.btnSaveCustom3.Text = "3"
        Me.btnSaveCustom3.UseVisualStyleBackColor = True
        '
        'btnSaveCustom1
        '
        Me.btnSaveCustom1.Location = New System.Drawing.Point(20, 156)
        Me.btnSaveCustom1.Name = "btnSaveCustom1"
        Me.btnSaveCustom1.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom1.TabIndex = 12
        Me.btnSaveCustom1.Text = "1"
        Me.btnSaveCustom1.UseVisualStyleBackColor = True
        '
        'RichTextBoxCustomButtonName
        '
        Me.RichTextBoxCustomButtonName.Location = New System.Drawing.Point(19, 30)
        Me.RichTextBoxCustomButtonName.MaxLength = 8
        Me.RichTextBoxCustomButtonName.Multiline = False
        Me.RichTextBoxCustomButtonName.Name = "RichTextBoxCustomButtonName"
        Me.RichTextBoxCustomButtonName.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBoxCustomButtonName.Size = New System.Drawing.Size(106, 20)
        Me.RichTextBoxCustomButtonName.TabIndex = 1
        Me.RichTextBoxCustomButtonName.Text = ""
        Me.RichTextBoxCustomButtonName.WordWrap = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(167, 13)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Custom Button Talk (30 char max)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 13)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Click Button Number to Save"
        '
        'btnFace8
        '
        Me.btnFace8.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face8
        Me.btnFace8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace8.Location = New System.Drawing.Point(145, 102)
        Me.btnFace8.Name = "btnFace8"
        Me.btnFace8.Size = New System.Drawing.Size(22, 22)
        Me.btnFace8.TabIndex = 9
        Me.btnFace8.UseVisualStyleBackColor = True
        '
        'btnFace10
        '
        Me.btnFace10.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face10
        Me.btnFace10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace10.Location = New System.Drawing.Point(166, 102)
        Me.btnFace10.Name = "btnFace10"
        Me.btnFace10.Size = New System.Drawing.Size(22, 22)
        Me.btnFace10.TabIndex = 10
        Me.btnFace10.UseVisualStyleBackColor = True
        '
        'btnFace11
        '
        Me.btnFace11.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face11
        Me.btnFace11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace11.Location = New System.Drawing.Point(187, 102)
        Me.btnFace11.Name = "btnFace11"
        Me.btnFace11.Size = New System.Drawing.Size(22, 22)
        Me.btnFace11.TabIndex = 11
        Me.btnFace11.UseVisualStyleBackColor = True
        '
        'btnFace7
        '
        Me.btnFace7.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face7
        Me.btnFace7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace7.Location = New System.Drawing.Point(124, 102)
        Me.btnFace7.Name = "btnFace7"
        Me.btnFace7.Size = New System.Drawing.Size(22, 22)
        Me.btnFace7.TabIndex = 8
        Me.btnFace7.UseVisualStyleBackColor = True
        '
        'btnFace3
        '
        Me.btnFace3.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face3
        Me.btnFace3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace3.Location = New System.Drawing.Point(40, 102)
        Me.btnFace3.Name = "btnFace3"
        Me.btnFace3.Size = New System.Drawing.Size(22, 22)
        Me.btnFace3.TabIndex = 4
        Me.btnFace3.UseVisualStyleBackColor = True
        '
        'btnFace4
        '
        Me.btnFace4.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face4
        Me.btnFace4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace4.Location = New System.Drawing.Point(61, 102)
        Me.btnFace4.Name = "btnFace4"
        Me.btnFace4.Size = New System.Drawing.Size(22, 22)
        Me.btnFace4.TabIndex = 5
        Me.btnFace4.UseVisualStyleBackColor = True
        '
        'btnFace6
        '
        Me.btnFace6.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face6
        Me.btnFace6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace6.Location = New System.Drawing.Point(103, 102)
        Me.btnFace6.Name = "btnFace6"
        Me.btnFace6.Size = New System.Drawing.Size(22, 22)
        Me.btnFace6.TabIndex = 7
        Me.btnFace6.UseVisualStyleBackColor = True
        '
        'btnFace5
        '
        Me.btnFace5.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face5
        Me.btnFace5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace5.Location = New System.Drawing.Point(82, 102)
        Me.btnFace5.Name = "btnFace5"
        Me.btnFace5.Size = New System.Drawing.Size(22, 22)
        Me.btnFace5.TabIndex = 6
        Me.btnFace5.UseVisualStyleBackColor = True
        '
        'btnFace2
        '
        Me.btnFace2.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face2
        Me.btnFace2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace2.Location = New System.Drawing.Point(19, 102)
        Me.btnFace2.Name = "btnFace2"
        Me.btnFace2.Size = New System.Drawing.Size(22, 22)
        Me.btnFace2.TabIndex = 3
        Me.btnFace2.UseVisualStyleBackColor = True
        '
        'btnSaveCustom11
        '
        Me.btnSaveCustom11.Location = New System.Drawing.Point(148, 185)
        Me.btnSaveCustom11.Name = "btnSaveCustom11"
        Me.btnSaveCustom11.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom11.TabIndex = 22
        Me.btnSaveCustom11.Text = "11"
        Me.btnSaveCustom11.UseVisualStyleBackColor = True
        '
        'btnSaveCustom12
        '
        Me.btnSaveCustom12.Location = New System.Drawing.Point(180, 185)
        Me.btnSaveCustom12.Name = "btnSaveCustom12"
        Me.btnSaveCustom12.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom12.TabIndex = 23
        Me.btnSaveCustom12.Text = "12"
        Me.btnSaveCustom12.UseVisualStyleBackColor = True
        '
        'btnSaveCustom10
        '
        Me.btnSaveCustom10.Location = New System.Drawing.Point(116, 185)
        Me.btnSaveCustom10.Name = "btnSaveCustom10"
        Me.btnSaveCustom10.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom10.TabIndex = 21
        Me.btnSaveCustom10.Text = "10"
        Me.btnSaveCustom10.UseVisualStyleBackColor = True
        '
        'btnSaveCustom8
        '
        Me.btnSaveCustom8.Location = New System.Drawing.Point(52, 185)
        Me.btnSaveCustom8.Name = "btnSaveCustom8"
        Me.btnSaveCustom8.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom8.TabIndex = 19
        Me.btnSaveCustom8.Text = "8"
        Me.btnSaveCustom8.UseVisualStyleBackColor = True
        '
        'btnSaveCustom9
        '
        Me.btnSaveCustom9.Location = New System.Drawing.Point(84, 185)
        Me.btnSaveCustom9.Name = "btnSaveCustom9"
        Me.btnSaveCustom9.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom9.TabIndex = 20
        Me.btnSaveCustom9.Text = "9"
        Me.btnSaveCustom9.UseVisualStyleBackColor = True
        '
        'btnSaveCustom7
        '
        Me.btnSaveCustom7.Location = New System.Drawing.Point(20, 185)
        Me.btnSaveCustom7.Name = "btnSaveCustom7"
        Me.btnSaveCustom7.Size = New System.Drawing.Size(28, 23)
        Me.btnSaveCustom7.TabIndex = 18
        Me.btnSaveCustom7.Text = "7"
        Me.btnSaveCustom7.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(230, 264)
        Me.Controls.Add(Me.btnSaveCustom11)
        Me.Controls.Add(Me.btnSaveCustom12)
        Me.Controls.Add(Me.btnSaveCustom10)
        Me.Controls.Add(Me.btnSaveCustom8)
        Me.Controls.Add(Me.btnSaveCustom9)
        Me.Controls.Add(Me.btnSaveCustom7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBoxCustomButtonName)
        Me.Controls.Add(Me.btnFace8)
        Me.Controls.Add(Me.btnFace10)
        Me.Controls.Add(Me.btnFace11)
        Me.Controls.Add(Me.btnFace7)
        Me.Controls.Add(Me.btnFace3)
        Me.Controls.Add(Me.btnFace4)
        Me.Controls.Add(Me.btnFace6)
        Me.Controls.Add(Me.btnFace5)
        Me.Controls.Add(Me.btnFace2)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblCustomButtonName)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.RichTextBoxCustomButtonTalk)
        Me.Controls.Add(Me.btnSaveCustom5)
        Me.Controls.Add(Me.btnSaveCustom6)
        Me.Controls.Add(Me.btnSaveCustom4)
        Me.Controls.Add(Me.btnSaveCustom2)
        Me.Controls.Add(Me.btnSaveCustom3)
        Me.Controls.Add(Me.btnSaveCustom1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Button Settings"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFace8 As System.Windows.Forms.Button
    Friend WithEvents btnFace10 As System.Windows.Forms.Button
    Friend WithEvents btnFace11 As System.Windows.Forms.Button
    Friend WithEvents btnFace7 As System.Windows.Forms.Button
    Friend WithEvents btnFace3 As System.Windows.Forms.Button
    Friend WithEvents btnFace4 As System.Windows.Forms.Button
    Friend WithEvents btnFace6 As System.Windows.Forms.Button
    Friend WithEvents btnFace5 As System.Windows.Forms.Button
    Friend WithEvents btnFace2 As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblCustomButtonName As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxCustomButtonTalk As System.Windows.Forms.RichTextBox
    Friend WithEvents btnSaveCustom5 As System.Windows.Forms.Button
    Friend WithEvents btnSaveCustom6 As System.Windows.Forms.Button
    Friend WithEvents btnSaveCustom4 As System.Windows.Forms.Button
    Friend WithEvents btnSaveCustom2 As System.Windows.Forms.Button
    Friend WithEvents btnSaveCustom3 As System.Windows.Forms.Button
    Friend WithEvents btnSaveCustom1 As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxCustomButtonName As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSaveCustom11 As System.Windows.Forms.Button
    Friend WithEvents btnSaveCustom12 As System.Windows.Forms.Button
    Friend WithEvents btnSaveCustom10 As System.Windows.Forms.Button
    Friend WithEvents btnSaveCustom8 As System.Windows.Forms.Button
    Friend WithEvents btnSaveCustom9 As System.Windows.Forms.Button
    Friend WithEvents btnSaveCustom7 As System.Windows.Forms.Button
End Class
