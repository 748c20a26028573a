<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.NumericUpDownMacro = New System.Windows.Forms.NumericUpDown()
        Me.btnFace8 = New System.Windows.Forms.Button()
        Me.btnFace10 = New System.Windows.Forms.Button()
        Me.btnFace11 = New System.Windows.Forms.Button()
        Me.btnFace7 = New System.Windows.Forms.Button()
        Me.btnFace3 = New System.Windows.Forms.Button()
        Me.btnFace4 = New System.Windows.Forms.Button()
        Me.btnFace6 = New System.Windows.Forms.Button()
        Me.btnFace5 = New System.Windows.Forms.Button()
        Me.btnFace2 = New System.Windows.Forms.Button()
        Me.lblMacro = New System.Windows.Forms.Label()
        Me.btnExitSettings = New System.Windows.Forms.Button()
        Me.btnSaveMacro = New System.Windows.Forms.Button()
        Me.RichTextBoxMacros = New System.Windows.Forms.RichTextBox()
        CType(Me.NumericUpDownMacro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumericUpDownMacro
        '
        Me.NumericUpDownMacro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownMacro.Location = New System.Drawing.Point(94, 164)
        Me.NumericUpDownMacro.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDownMacro.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownMacro.Name = "NumericUpDownMacro"
        Me.NumericUpDownMacro.Size = New System.Drawing.Size(34, 20)
        Me.NumericUpDownMacro.TabIndex = 26
        Me.NumericUpDownMacro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownMacro.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnFace8
        '
        Me.btnFace8.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face8
        Me.btnFace8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace8.Location = New System.Drawing.Point(144, 126)
        Me.btnFace8.Name = "btnFace8"
        Me.btnFace8.Size = New System.Drawing.Size(22, 22)
        Me.btnFace8.TabIndex = 22
        Me.btnFace8.UseVisualStyleBackColor = True
        '
        'btnFace10
        '
        Me.btnFace10.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face10
        Me.btnFace10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace10.Location = New System.Drawing.Point(166, 126)
        Me.btnFace10.Name = "btnFace10"
        Me.btnFace10.Size = New System.Drawing.Size(22, 22)
        Me.btnFace10.TabIndex = 23
        Me.btnFace10.UseVisualStyleBackColor = True
        '
        'btnFace11
        '
        Me.btnFace11.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face11
        Me.btnFace11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace11.Location = New System.Drawing.Point(188, 126)
        Me.btnFace11.Name = "btnFace11"
        Me.btnFace11.Size = New System.Drawing.Size(22, 22)
        Me.btnFace11.TabIndex = 24
        Me.btnFace11.UseVisualStyleBackColor = True
        '
        'btnFace7
        '
        Me.btnFace7.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face7
        Me.btnFace7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace7.Location = New System.Drawing.Point(122, 126)
        Me.btnFace7.Name = "btnFace7"
        Me.btnFace7.Size = New System.Drawing.Size(22, 22)
        Me.btnFace7.TabIndex = 21
        Me.btnFace7.UseVisualStyleBackColor = True
        '
        'btnFace3
        '
        Me.btnFace3.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face3
        Me.btnFace3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace3.Location = New System.Drawing.Point(34, 126)
        Me.btnFace3.Name = "btnFace3"
        Me.btnFace3.Size = New System.Drawing.Size(22, 22)
        Me.btnFace3.TabIndex = 17
        Me.btnFace3.UseVisualStyleBackColor = True
        '
        'btnFace4
        '
        Me.btnFace4.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face4
        Me.btnFace4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace4.Location = New System.Drawing.Point(56, 126)
        Me.btnFace4.Name = "btnFace4"
        Me.btnFace4.Size = New System.Drawing.Size(22, 22)
        Me.btnFace4.TabIndex = 18
        Me.btnFace4.UseVisualStyleBackColor = True
        '
        'btnFace6
        '
        Me.btnFace6.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face6
        Me.btnFace6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace6.Location = New System.Drawing.Point(100, 126)
        Me.btnFace6.Name = "btnFace6"
        Me.btnFace6.Size = New System.Drawing.Size(22, 22)
        Me.btnFace6.TabIndex = 20
        Me.btnFace6.UseVisualStyleBackColor = True
        '
        'btnFace5
        '
        Me.btnFace5.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face5
        Me.btnFace5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace5.Location = New System.Drawing.Point(78, 126)
        Me.btnFace5.Name = "btnFace5"
        Me.btnFace5.Size = New System.Drawing.Size(22, 22)
        Me.btnFace5.TabIndex = 19
        Me.btnFace5.UseVisualStyleBackColor = True
        '
        'btnFace2
        '
        Me.btnFace2.BackgroundImage = Global.ExpressIt.My.Resources.Resources.Face2
        Me.btnFace2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFace2.Location = New System.Drawing.Point(12, 126)
        Me.btnFace2.Name = "btnFace2"
        Me.btnFace2.Size = New System.Drawing.Size(22, 22)
        Me.btnFace2.TabIndex = 16
        Me.btnFace2.UseVisualStyleBackColor = True
        '
        'lblMacro
        '
        Me.lblMacro.AutoSize = True
        Me.lblMacro.Location = New System.Drawing.Point(12, 11)
        Me.lblMacro.Name = "lblMacro"
        Me.lblMacro.Size = New System.Drawing.Size(46, 13)
        Me.lblMacro.TabIndex = 28
        Me.lblMacro.Text = "Macro 1"
        '
        'btnExitSettings
        '
        Me.btnExitSettings.Location = New System.Drawing.Point(135, 163)
        Me.btnExitSettings.Name = "btnExitSettings"
        Me.btnExitSettings.Size = New System.Drawing.Size(75, 22)
        Me.btnExitSettings.TabIndex = 27
        Me.btnExitSettings.Text = "Exit Settings"
        Me.btnExitSettings.UseVisualStyleBackColor = True
        '
        'btnSaveMacro
        '
        Me.btnSaveMacro.Location = New System.Drawing.Point(12, 163)
        Me.btnSaveMacro.Name = "btnSaveMacro"
        Me.btnSaveMacro.Size = New System.Drawing.Size(75, 22)
        Me.btnSaveMacro.TabIndex = 25
        Me.btnSaveMacro.Text = "Save Macro"
        Me.btnSaveMacro.UseVisualStyleBackColor = True
        '
        'RichTextBoxMacros
        '
        Me.RichTextBoxMacros.Location = New System.Drawing.Point(13, 27)
        Me.RichTextBoxMacros.Name = "RichTextBoxMacros"
        Me.RichTextBoxMacros.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBoxMacros.Size = New System.Drawing.Size(196, 96)
        Me.RichTextBoxMacros.TabIndex = 15
        Me.RichTextBoxMacros.Text = ""
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(223, 200)
        Me.Controls.Add(Me.NumericUpDownMacro)
        Me.Controls.Add(Me.btnFace8)
        Me.Controls.Add(Me.btnFace10)
        Me.Controls.Add(Me.btnFace11)
        Me.Controls.Add(Me.btnFace7)
        Me.Controls.Add(Me.btnFace3)
        Me.Controls.Add(Me.btnFace4)
        Me.Controls.Add(Me.btnFace6)
        Me.Controls.Add(Me.btnFace5)
        Me.Controls.Add(Me.btnFace2)
        Me.Controls.Add(Me.lblMacro)
        Me.Controls.Add(Me.btnExitSettings)
        Me.Controls.Add(Me.btnSaveMacro)
        Me.Controls.Add(Me.RichTextBoxMacros)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Macro Settings"
        Me.TopMost = True
        CType(Me.NumericUpDownMacro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumericUpDownMacro As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnFace8 As System.Windows.Forms.Button
    Friend WithEvents btnFace10 As System.Windows.Forms.Button
    Friend WithEvents btnFace11 As System.Windows.Forms.Button
    Friend WithEvents btnFace7 As System.Windows.Forms.Button
    Friend WithEvents btnFace3 As System.Windows.Forms.Button
    Friend WithEvents btnFace4 As System.Windows.Forms.Button
    Friend WithEvents btnFace6 As System.Windows.Forms.Button
    Friend WithEvents btnFace5 As System.Windows.Forms.Button
    Friend WithEvents btnFace2 As System.Windows.Forms.Button
    Friend WithEvents lblMacro As System.Windows.Forms.Label
    Friend WithEvents btnExitSettings As System.Windows.Forms.Button
    Friend WithEvents btnSaveMacro As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxMacros As System.Windows.Forms.RichTextBox
End Class
