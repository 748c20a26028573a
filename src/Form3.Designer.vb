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
        Me.lblMacro = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.RichTextBoxCustomButtonTalk = New System.Windows.Forms.RichTextBox()
        Me.btnMacro5 = New System.Windows.Forms.Button()
        Me.btnMacro6 = New System.Windows.Forms.Button()
        Me.btnMacro4 = New System.Windows.Forms.Button()
        Me.btnMacro2 = New System.Windows.Forms.Button()
        Me.btnMacro3 = New System.Windows.Forms.Button()
        Me.btnMacro1 = New System.Windows.Forms.Button()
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
        Me.btnMacro11 = New System.Windows.Forms.Button()
        Me.btnMacro12 = New System.Windows.Forms.Button()
        Me.btnMacro10 = New System.Windows.Forms.Button()
        Me.btnMacro8 = New System.Windows.Forms.Button()
        Me.btnMacro9 = New System.Windows.Forms.Button()
        Me.btnMacro7 = New System.Windows.Forms.Button()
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
        'lblMacro
        '
        Me.lblMacro.AutoSize = True
        Me.lblMacro.Location = New System.Drawing.Point(19, 14)
        Me.lblMacro.Name = "lblMacro"
        Me.lblMacro.Size = New System.Drawing.Size(168, 13)
        Me.lblMacro.TabIndex = 52
        Me.lblMacro.Text = "Custom Button Name (8 char max)"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(117, 226)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "Clear"
        Me.btnCancel.UseVisualStyleBackColor = True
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
        'btnMacro5
        '
        Me.btnMacro5.Location = New System.Drawing.Point(148, 156)
        Me.btnMacro5.Name = "btnMacro5"
        Me.btnMacro5.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro5.TabIndex = 16
        Me.btnMacro5.Text = "5"
        Me.btnMacro5.UseVisualStyleBackColor = True
        '
        'btnMacro6
        '
        Me.btnMacro6.Location = New System.Drawing.Point(180, 156)
        Me.btnMacro6.Name = "btnMacro6"
        Me.btnMacro6.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro6.TabIndex = 17
        Me.btnMacro6.Text = "6"
        Me.btnMacro6.UseVisualStyleBackColor = True
        '
        'btnMacro4
        '
        Me.btnMacro4.Location = New System.Drawing.Point(116, 156)
        Me.btnMacro4.Name = "btnMacro4"
        Me.btnMacro4.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro4.TabIndex = 15
        Me.btnMacro4.Text = "4"
        Me.btnMacro4.UseVisualStyleBackColor = True
        '
        'btnMacro2
        '
        Me.btnMacro2.Location = New System.Drawing.Point(52, 156)
        Me.btnMacro2.Name = "btnMacro2"
        Me.btnMacro2.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro2.TabIndex = 13
        Me.btnMacro2.Text = "2"
        Me.btnMacro2.UseVisualStyleBackColor = True
        '
        'btnMacro3
        '
        Me.btnMacro3.Location = New System.Drawing.Point(84, 156)
        Me.btnMacro3.Name = "btnMacro3"
        Me.btnMacro3.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro3.TabIndex = 14
        Me.btnMacro3.Text = "3"
        Me.btnMacro3.UseVisualStyleBackColor = True
        '
        'btnMacro1
        '
        Me.btnMacro1.Location = New System.Drawing.Point(20, 156)
        Me.btnMacro1.Name = "btnMacro1"
        Me.btnMacro1.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro1.TabIndex = 12
        Me.btnMacro1.Text = "1"
        Me.btnMacro1.UseVisualStyleBackColor = True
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
        'btnMacro11
        '
        Me.btnMacro11.Location = New System.Drawing.Point(148, 185)
        Me.btnMacro11.Name = "btnMacro11"
        Me.btnMacro11.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro11.TabIndex = 22
        Me.btnMacro11.Text = "11"
        Me.btnMacro11.UseVisualStyleBackColor = True
        '
        'btnMacro12
        '
        Me.btnMacro12.Location = New System.Drawing.Point(180, 185)
        Me.btnMacro12.Name = "btnMacro12"
        Me.btnMacro12.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro12.TabIndex = 23
        Me.btnMacro12.Text = "12"
        Me.btnMacro12.UseVisualStyleBackColor = True
        '
        'btnMacro10
        '
        Me.btnMacro10.Location = New System.Drawing.Point(116, 185)
        Me.btnMacro10.Name = "btnMacro10"
        Me.btnMacro10.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro10.TabIndex = 21
        Me.btnMacro10.Text = "10"
        Me.btnMacro10.UseVisualStyleBackColor = True
        '
        'btnMacro8
        '
        Me.btnMacro8.Location = New System.Drawing.Point(52, 185)
        Me.btnMacro8.Name = "btnMacro8"
        Me.btnMacro8.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro8.TabIndex = 19
        Me.btnMacro8.Text = "8"
        Me.btnMacro8.UseVisualStyleBackColor = True
        '
        'btnMacro9
        '
        Me.btnMacro9.Location = New System.Drawing.Point(84, 185)
        Me.btnMacro9.Name = "btnMacro9"
        Me.btnMacro9.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro9.TabIndex = 20
        Me.btnMacro9.Text = "9"
        Me.btnMacro9.UseVisualStyleBackColor = True
        '
        'btnMacro7
        '
        Me.btnMacro7.Location = New System.Drawing.Point(20, 185)
        Me.btnMacro7.Name = "btnMacro7"
        Me.btnMacro7.Size = New System.Drawing.Size(28, 23)
        Me.btnMacro7.TabIndex = 18
        Me.btnMacro7.Text = "7"
        Me.btnMacro7.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(230, 264)
        Me.Controls.Add(Me.btnMacro11)
        Me.Controls.Add(Me.btnMacro12)
        Me.Controls.Add(Me.btnMacro10)
        Me.Controls.Add(Me.btnMacro8)
        Me.Controls.Add(Me.btnMacro9)
        Me.Controls.Add(Me.btnMacro7)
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
        Me.Controls.Add(Me.lblMacro)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.RichTextBoxCustomButtonTalk)
        Me.Controls.Add(Me.btnMacro5)
        Me.Controls.Add(Me.btnMacro6)
        Me.Controls.Add(Me.btnMacro4)
        Me.Controls.Add(Me.btnMacro2)
        Me.Controls.Add(Me.btnMacro3)
        Me.Controls.Add(Me.btnMacro1)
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
    Friend WithEvents lblMacro As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxCustomButtonTalk As System.Windows.Forms.RichTextBox
    Friend WithEvents btnMacro5 As System.Windows.Forms.Button
    Friend WithEvents btnMacro6 As System.Windows.Forms.Button
    Friend WithEvents btnMacro4 As System.Windows.Forms.Button
    Friend WithEvents btnMacro2 As System.Windows.Forms.Button
    Friend WithEvents btnMacro3 As System.Windows.Forms.Button
    Friend WithEvents btnMacro1 As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxCustomButtonName As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnMacro11 As System.Windows.Forms.Button
    Friend WithEvents btnMacro12 As System.Windows.Forms.Button
    Friend WithEvents btnMacro10 As System.Windows.Forms.Button
    Friend WithEvents btnMacro8 As System.Windows.Forms.Button
    Friend WithEvents btnMacro9 As System.Windows.Forms.Button
    Friend WithEvents btnMacro7 As System.Windows.Forms.Button
End Class
