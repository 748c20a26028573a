<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
                'Mono leaves NotifyIcon1 out of components, so it is disposed here with the form.
                NotifyIcon1.Dispose()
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlwaysOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomButtonSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MacroSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutExpressItToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCustom4 = New System.Windows.Forms.Button()
        Me.btnCustom5 = New System.Windows.Forms.Button()
        Me.btnCustom6 = New System.Windows.Forms.Button()
        Me.btnCustom3 = New System.Windows.Forms.Button()
        Me.btnCustom2 = New System.Windows.Forms.Button()
        Me.btnCustom1 = New System.Windows.Forms.Button()
        Me.btnTYHost = New System.Windows.Forms.Button()
        Me.btnGoodLuckEveryone = New System.Windows.Forms.Button()
        Me.btnWTG = New System.Windows.Forms.Button()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnCustom9 = New System.Windows.Forms.Button()
        Me.btnCustom7 = New System.Windows.Forms.Button()
        Me.btnCustom10 = New System.Windows.Forms.Button()
        Me.btnCustom12 = New System.Windows.Forms.Button()
        Me.btnCustom11 = New System.Windows.Forms.Button()
        Me.btnCustom8 = New System.Windows.Forms.Button()
        Me.btnMacro1 = New System.Windows.Forms.Button()
        Me.btnMacro2 = New System.Windows.Forms.Button()
        Me.btnMacro3 = New System.Windows.Forms.Button()
        Me.btnMacro4 = New System.Windows.Forms.Button()
        Me.btnMacro5 = New System.Windows.Forms.Button()
        Me.btnMacro6 = New System.Windows.Forms.Button()
        Me.btnMacro7 = New System.Windows.Forms.Button()
        Me.btnMacro8 = New System.Windows.Forms.Button()
        Me.btnMacro16 = New System.Windows.Forms.Button()
        Me.btnMacro15 = New System.Windows.Forms.Button()
        Me.btnMacro14 = New System.Windows.Forms.Button()
        Me.btnMacro13 = New System.Windows.Forms.Button()
        Me.btnMacro12 = New System.Windows.Forms.Button()
        Me.btnMacro11 = New System.Windows.Forms.Button()
        Me.btnMacro10 = New System.Windows.Forms.Button()
        Me.btnMacro9 = New System.Windows.Forms.Button()
        Me.btnMacro24 = New System.Windows.Forms.Button()
        Me.btnMacro23 = New System.Windows.Forms.Button()
        Me.btnMacro22 = New System.Windows.Forms.Button()
        Me.btnMacro21 = New System.Windows.Forms.Button()
        Me.btnMacro20 = New System.Windows.Forms.Button()
        Me.btnMacro19 = New System.Windows.Forms.Button()
        Me.btnMacro18 = New System.Windows.Forms.Button()
        Me.btnMacro17 = New System.Windows.Forms.Button()
        Me.btnMacro32 = New System.Windows.Forms.Button()
        Me.btnMacro31 = New System.Windows.Forms.Button()
        Me.btnMacro30 = New System.Windows.Forms.Button()
        Me.btnMacro29 = New System.Windows.Forms.Button()
        Me.btnMacro28 = New System.Windows.Forms.Button()
        Me.btnMacro27 = New System.Windows.Forms.Button()
        Me.btnMacro26 = New System.Windows.Forms.Button()
        Me.btnMacro25 = New System.Windows.Forms.Button()
        Me.GroupBox_settings = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(263, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlwaysOnTopToolStripMenuItem, Me.ToolStripSeparator1, Me.ShowWindowToolStripMenuItem, Me.HideWindowToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'AlwaysOnTopToolStripMenuItem
        '
        Me.AlwaysOnTopToolStripMenuItem.Name = "AlwaysOnTopToolStripMenuItem"
        Me.AlwaysOnTopToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.AlwaysOnTopToolStripMenuItem.Text = "Always On Top"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(151, 6)
        '
        'ShowWindowToolStripMenuItem
        '
        Me.ShowWindowToolStripMenuItem.Name = "ShowWindowToolStripMenuItem"
        Me.ShowWindowToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ShowWindowToolStripMenuItem.Text = "Large Window"
        '
        'HideWindowToolStripMenuItem
        '
        Me.HideWindowToolStripMenuItem.Name = "HideWindowToolStripMenuItem"
        Me.HideWindowToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.HideWindowToolStripMenuItem.Text = "Small Window"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomButtonSettingsToolStripMenuItem, Me.MacroSettingsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'CustomButtonSettingsToolStripMenuItem
        '
        Me.CustomButtonSettingsToolStripMenuItem.Name = "CustomButtonSettingsToolStripMenuItem"
        Me.CustomButtonSettingsToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CustomButtonSettingsToolStripMenuItem.Text = "Button Settings..."
        '
        'MacroSettingsToolStripMenuItem
        '
        Me.MacroSettingsToolStripMenuItem.Name = "MacroSettingsToolStripMenuItem"
        Me.MacroSettingsToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.MacroSettingsToolStripMenuItem.Text = "Macro Settings..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutExpressItToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutExpressItToolStripMenuItem
        '
        Me.AboutExpressItToolStripMenuItem.Name = "AboutExpressItToolStripMenuItem"
        Me.AboutExpressItToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AboutExpressItToolStripMenuItem.Text = "About Express It!"
        '
        'btnCustom4
        '
        Me.btnCustom4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustom4.Location = New System.Drawing.Point(13, 102)
        Me.btnCustom4.Name = "btnCustom4"
        Me.btnCustom4.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom4.TabIndex = 7
        Me.btnCustom4.Text = "Custom4"
        Me.btnCustom4.UseVisualStyleBackColor = True
        '
        'btnCustom5
        '
        Me.btnCustom5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustom5.Location = New System.Drawing.Point(94, 102)
        Me.btnCustom5.Name = "btnCustom5"
        Me.btnCustom5.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom5.TabIndex = 8
        Me.btnCustom5.Text = "Custom5"
        Me.btnCustom5.UseVisualStyleBackColor = True
        '
        'btnCustom6
        '
        Me.btnCustom6.Location = New System.Drawing.Point(175, 102)
        Me.btnCustom6.Name = "btnCustom6"
        Me.btnCustom6.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom6.TabIndex = 9
        Me.btnCustom6.Text = "Custom6"
        Me.btnCustom6.UseVisualStyleBackColor = True
        '
        'btnCustom3
        '
        Me.btnCustom3.Location = New System.Drawing.Point(175, 72)
        Me.btnCustom3.Name = "btnCustom3"
        Me.btnCustom3.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom3.TabIndex = 6
        Me.btnCustom3.Text = "Custom3"
        Me.btnCustom3.UseVisualStyleBackColor = True
        '
        'btnCustom2
        '
        Me.btnCustom2.Location = New System.Drawing.Point(94, 72)
        Me.btnCustom2.Name = "btnCustom2"
        Me.btnCustom2.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom2.TabIndex = 5
        Me.btnCustom2.Text = "Custom2"
        Me.btnCustom2.UseVisualStyleBackColor = True
        '
        'btnCustom1
        '
        Me.btnCustom1.Location = New System.Drawing.Point(13, 72)
        Me.btnCustom1.Name = "btnCustom1"
        Me.btnCustom1.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom1.TabIndex = 4
        Me.btnCustom1.Text = "Custom1"
        Me.btnCustom1.UseVisualStyleBackColor = True
        '
        'btnTYHost
        '
        Me.btnTYHost.Location = New System.Drawing.Point(175, 42)
        Me.btnTYHost.Name = "btnTYHost"
        Me.btnTYHost.Size = New System.Drawing.Size(75, 23)
        Me.btnTYHost.TabIndex = 3
        Me.btnTYHost.Text = "TY Host"
        Me.btnTYHost.UseVisualStyleBackColor = True
        '
        'btnGoodLuckEveryone
        '
        Me.btnGoodLuckEveryone.Location = New System.Drawing.Point(94, 42)
        Me.btnGoodLuckEveryone.Name = "btnGoodLuckEveryone"
        Me.btnGoodLuckEveryone.Size = New System.Drawing.Size(75, 23)
        Me.btnGoodLuckEveryone.TabIndex = 2
        Me.btnGoodLuckEveryone.Text = "GLE"
        Me.btnGoodLuckEveryone.UseVisualStyleBackColor = True
        '
        'btnWTG
        '
        Me.btnWTG.Location = New System.Drawing.Point(13, 42)
        Me.btnWTG.Name = "btnWTG"
        Me.btnWTG.Size = New System.Drawing.Size(75, 23)
        Me.btnWTG.TabIndex = 1
        Me.btnWTG.Text = "WTG"
        Me.btnWTG.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(183, 54)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.AboutToolStripMenuItem.Text = "About Express It! Pro"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(179, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Express It! Pro"
        Me.NotifyIcon1.Visible = True
        '
        'btnCustom9
        '
        Me.btnCustom9.Location = New System.Drawing.Point(175, 132)
        Me.btnCustom9.Name = "btnCustom9"
        Me.btnCustom9.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom9.TabIndex = 44
        Me.btnCustom9.Text = "Custom9"
        Me.btnCustom9.UseVisualStyleBackColor = True
        '
        'btnCustom7
        '
        Me.btnCustom7.Location = New System.Drawing.Point(13, 132)
        Me.btnCustom7.Name = "btnCustom7"
        Me.btnCustom7.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom7.TabIndex = 42
        Me.btnCustom7.Text = "Custom7"
        Me.btnCustom7.UseVisualStyleBackColor = True
        '
        'btnCustom10
        '
        Me.btnCustom10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustom10.Location = New System.Drawing.Point(13, 162)
        Me.btnCustom10.Name = "btnCustom10"
        Me.btnCustom10.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom10.TabIndex = 45
        Me.btnCustom10.Text = "Custom10"
        Me.btnCustom10.UseVisualStyleBackColor = True
        '
        'btnCustom12
        '
        Me.btnCustom12.Location = New System.Drawing.Point(175, 162)
        Me.btnCustom12.Name = "btnCustom12"
        Me.btnCustom12.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom12.TabIndex = 47
        Me.btnCustom12.Text = "Custom12"
        Me.btnCustom12.UseVisualStyleBackColor = True
        '
        'btnCustom11
        '
        Me.btnCustom11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustom11.Location = New System.Drawing.Point(94, 162)
        Me.btnCustom11.Name = "btnCustom11"
        Me.btnCustom11.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom11.TabIndex = 46
        Me.btnCustom11.Text = "Custom11"
        Me.btnCustom11.UseVisualStyleBackColor = True
        '
        'btnCustom8
        '
        Me.btnCustom8.Location = New System.Drawing.Point(94, 132)
        Me.btnCustom8.Name = "btnCustom8"
        Me.btnCustom8.Size = New System.Drawing.Size(75, 23)
        Me.btnCustom8.TabIndex = 43
        Me.btnCustom8.Text = "Custom8"
        Me.btnCustom8.UseVisualStyleBackColor = True
        '
        'btnMacro1
        '
        Me.btnMacro1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro1.Location = New System.Drawing.Point(13, 216)
        Me.btnMacro1.Name = "btnMacro1"
        Me.btnMacro1.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro1.TabIndex = 49
        Me.btnMacro1.Text = "1"
        Me.btnMacro1.UseVisualStyleBackColor = True
        '
        'btnMacro2
        '
        Me.btnMacro2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro2.Location = New System.Drawing.Point(43, 216)
        Me.btnMacro2.Name = "btnMacro2"
        Me.btnMacro2.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro2.TabIndex = 50
        Me.btnMacro2.Text = "2"
        Me.btnMacro2.UseVisualStyleBackColor = True
        '
        'btnMacro3
        '
        Me.btnMacro3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro3.Location = New System.Drawing.Point(73, 216)
        Me.btnMacro3.Name = "btnMacro3"
        Me.btnMacro3.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro3.TabIndex = 51
        Me.btnMacro3.Text = "3"
        Me.btnMacro3.UseVisualStyleBackColor = True
        '
        'btnMacro4
        '
        Me.btnMacro4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro4.Location = New System.Drawing.Point(103, 216)
        Me.btnMacro4.Name = "btnMacro4"
        Me.btnMacro4.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro4.TabIndex = 52
        Me.btnMacro4.Text = "4"
        Me.btnMacro4.UseVisualStyleBackColor = True
        '
        'btnMacro5
        '
        Me.btnMacro5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro5.Location = New System.Drawing.Point(133, 216)
        Me.btnMacro5.Name = "btnMacro5"
        Me.btnMacro5.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro5.TabIndex = 53
        Me.btnMacro5.Text = "5"
        Me.btnMacro5.UseVisualStyleBackColor = True
        '
        'btnMacro6
        '
        Me.btnMacro6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro6.Location = New System.Drawing.Point(163, 216)
        Me.btnMacro6.Name = "btnMacro6"
        Me.btnMacro6.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro6.TabIndex = 54
        Me.btnMacro6.Text = "6"
        Me.btnMacro6.UseVisualStyleBackColor = True
        '
        'btnMacro7
        '
        Me.btnMacro7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro7.Location = New System.Drawing.Point(193, 216)
        Me.btnMacro7.Name = "btnMacro7"
        Me.btnMacro7.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro7.TabIndex = 55
        Me.btnMacro7.Text = "7"
        Me.btnMacro7.UseVisualStyleBackColor = True
        '
        'btnMacro8
        '
        Me.btnMacro8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro8.Location = New System.Drawing.Point(223, 216)
        Me.btnMacro8.Name = "btnMacro8"
        Me.btnMacro8.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro8.TabIndex = 56
        Me.btnMacro8.Text = "8"
        Me.btnMacro8.UseVisualStyleBackColor = True
        '
        'btnMacro16
        '
        Me.btnMacro16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro16.Location = New System.Drawing.Point(223, 245)
        Me.btnMacro16.Name = "btnMacro16"
        Me.btnMacro16.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro16.TabIndex = 64
        Me.btnMacro16.Text = "16"
        Me.btnMacro16.UseVisualStyleBackColor = True
        '
        'btnMacro15
        '
        Me.btnMacro15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro15.Location = New System.Drawing.Point(193, 245)
        Me.btnMacro15.Name = "btnMacro15"
        Me.btnMacro15.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro15.TabIndex = 63
        Me.btnMacro15.Text = "15"
        Me.btnMacro15.UseVisualStyleBackColor = True
        '
        'btnMacro14
        '
        Me.btnMacro14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro14.Location = New System.Drawing.Point(163, 245)
        Me.btnMacro14.Name = "btnMacro14"
        Me.btnMacro14.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro14.TabIndex = 62
        Me.btnMacro14.Text = "14"
        Me.btnMacro14.UseVisualStyleBackColor = True
        '
        'btnMacro13
        '
        Me.btnMacro13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro13.Location = New System.Drawing.Point(133, 245)
        Me.btnMacro13.Name = "btnMacro13"
        Me.btnMacro13.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro13.TabIndex = 61
        Me.btnMacro13.Text = "13"
        Me.btnMacro13.UseVisualStyleBackColor = True
        '
        'btnMacro12
        '
        Me.btnMacro12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro12.Location = New System.Drawing.Point(103, 245)
        Me.btnMacro12.Name = "btnMacro12"
        Me.btnMacro12.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro12.TabIndex = 60
        Me.btnMacro12.Text = "12"
        Me.btnMacro12.UseVisualStyleBackColor = True
        '
        'btnMacro11
        '
        Me.btnMacro11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro11.Location = New System.Drawing.Point(73, 245)
        Me.btnMacro11.Name = "btnMacro11"
        Me.btnMacro11.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro11.TabIndex = 59
        Me.btnMacro11.Text = "11"
        Me.btnMacro11.UseVisualStyleBackColor = True
        '
        'btnMacro10
        '
        Me.btnMacro10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro10.Location = New System.Drawing.Point(43, 245)
        Me.btnMacro10.Name = "btnMacro10"
        Me.btnMacro10.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro10.TabIndex = 58
        Me.btnMacro10.Text = "10"
        Me.btnMacro10.UseVisualStyleBackColor = True
        '
        'btnMacro9
        '
        Me.btnMacro9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro9.Location = New System.Drawing.Point(13, 245)
        Me.btnMacro9.Name = "btnMacro9"
        Me.btnMacro9.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro9.TabIndex = 57
        Me.btnMacro9.Text = "9"
        Me.btnMacro9.UseVisualStyleBackColor = True
        '
        'btnMacro24
        '
        Me.btnMacro24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro24.Location = New System.Drawing.Point(223, 274)
        Me.btnMacro24.Name = "btnMacro24"
        Me.btnMacro24.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro24.TabIndex = 72
        Me.btnMacro24.Text = "24"
        Me.btnMacro24.UseVisualStyleBackColor = True
        '
        'btnMacro23
        '
        Me.btnMacro23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro23.Location = New System.Drawing.Point(193, 274)
        Me.btnMacro23.Name = "btnMacro23"
        Me.btnMacro23.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro23.TabIndex = 71
        Me.btnMacro23.Text = "23"
        Me.btnMacro23.UseVisualStyleBackColor = True
        '
        'btnMacro22
        '
        Me.btnMacro22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro22.Location = New System.Drawing.Point(163, 274)
        Me.btnMacro22.Name = "btnMacro22"
        Me.btnMacro22.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro22.TabIndex = 70
        Me.btnMacro22.Text = "22"
        Me.btnMacro22.UseVisualStyleBackColor = True
        '
        'btnMacro21
        '
        Me.btnMacro21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro21.Location = New System.Drawing.Point(133, 274)
        Me.btnMacro21.Name = "btnMacro21"
        Me.btnMacro21.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro21.TabIndex = 69
        Me.btnMacro21.Text = "21"
        Me.btnMacro21.UseVisualStyleBackColor = True
        '
        'btnMacro20
        '
        Me.btnMacro20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro20.Location = New System.Drawing.Point(103, 274)
        Me.btnMacro20.Name = "btnMacro20"
        Me.btnMacro20.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro20.TabIndex = 68
        Me.btnMacro20.Text = "20"
        Me.btnMacro20.UseVisualStyleBackColor = True
        '
        'btnMacro19
        '
        Me.btnMacro19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro19.Location = New System.Drawing.Point(73, 274)
        Me.btnMacro19.Name = "btnMacro19"
        Me.btnMacro19.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro19.TabIndex = 67
        Me.btnMacro19.Text = "19"
        Me.btnMacro19.UseVisualStyleBackColor = True
        '
        'btnMacro18
        '
        Me.btnMacro18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro18.Location = New System.Drawing.Point(43, 274)
        Me.btnMacro18.Name = "btnMacro18"
        Me.btnMacro18.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro18.TabIndex = 66
        Me.btnMacro18.Text = "18"
        Me.btnMacro18.UseVisualStyleBackColor = True
        '
        'btnMacro17
        '
        Me.btnMacro17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro17.Location = New System.Drawing.Point(13, 274)
        Me.btnMacro17.Name = "btnMacro17"
        Me.btnMacro17.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro17.TabIndex = 65
        Me.btnMacro17.Text = "17"
        Me.btnMacro17.UseVisualStyleBackColor = True
        '
        'btnMacro32
        '
        Me.btnMacro32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro32.Location = New System.Drawing.Point(223, 303)
        Me.btnMacro32.Name = "btnMacro32"
        Me.btnMacro32.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro32.TabIndex = 80
        Me.btnMacro32.Text = "32"
        Me.btnMacro32.UseVisualStyleBackColor = True
        '
        'btnMacro31
        '
        Me.btnMacro31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro31.Location = New System.Drawing.Point(193, 303)
        Me.btnMacro31.Name = "btnMacro31"
        Me.btnMacro31.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro31.TabIndex = 79
        Me.btnMacro31.Text = "31"
        Me.btnMacro31.UseVisualStyleBackColor = True
        '
        'btnMacro30
        '
        Me.btnMacro30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro30.Location = New System.Drawing.Point(163, 303)
        Me.btnMacro30.Name = "btnMacro30"
        Me.btnMacro30.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro30.TabIndex = 78
        Me.btnMacro30.Text = "30"
        Me.btnMacro30.UseVisualStyleBackColor = True
        '
        'btnMacro29
        '
        Me.btnMacro29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro29.Location = New System.Drawing.Point(133, 303)
        Me.btnMacro29.Name = "btnMacro29"
        Me.btnMacro29.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro29.TabIndex = 77
        Me.btnMacro29.Text = "29"
        Me.btnMacro29.UseVisualStyleBackColor = True
        '
        'btnMacro28
        '
        Me.btnMacro28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro28.Location = New System.Drawing.Point(103, 303)
        Me.btnMacro28.Name = "btnMacro28"
        Me.btnMacro28.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro28.TabIndex = 76
        Me.btnMacro28.Text = "28"
        Me.btnMacro28.UseVisualStyleBackColor = True
        '
        'btnMacro27
        '
        Me.btnMacro27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro27.Location = New System.Drawing.Point(73, 303)
        Me.btnMacro27.Name = "btnMacro27"
        Me.btnMacro27.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro27.TabIndex = 75
        Me.btnMacro27.Text = "27"
        Me.btnMacro27.UseVisualStyleBackColor = True
        '
        'btnMacro26
        '
        Me.btnMacro26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro26.Location = New System.Drawing.Point(43, 303)
        Me.btnMacro26.Name = "btnMacro26"
        Me.btnMacro26.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro26.TabIndex = 74
        Me.btnMacro26.Text = "26"
        Me.btnMacro26.UseVisualStyleBackColor = True
        '
        'btnMacro25
        '
        Me.btnMacro25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMacro25.Location = New System.Drawing.Point(13, 303)
        Me.btnMacro25.Name = "btnMacro25"
        Me.btnMacro25.Size = New System.Drawing.Size(27, 23)
        Me.btnMacro25.TabIndex = 73
        Me.btnMacro25.Text = "25"
        Me.btnMacro25.UseVisualStyleBackColor = True
        '
        'GroupBox_settings
        '
        Me.GroupBox_settings.Location = New System.Drawing.Point(0, 201)
        Me.GroupBox_settings.Name = "GroupBox_settings"
        Me.GroupBox_settings.Size = New System.Drawing.Size(263, 145)
        Me.GroupBox_settings.TabIndex = 48
        Me.GroupBox_settings.TabStop = False
        Me.GroupBox_settings.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(6, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(251, 167)
        Me.GroupBox1.TabIndex = 81
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Buttons"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(6, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(251, 137)
        Me.GroupBox2.TabIndex = 82
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Macros"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(263, 343)
        Me.Controls.Add(Me.btnMacro32)
        Me.Controls.Add(Me.btnMacro31)
        Me.Controls.Add(Me.btnMacro30)
        Me.Controls.Add(Me.btnMacro29)
        Me.Controls.Add(Me.btnMacro28)
        Me.Controls.Add(Me.btnMacro27)
        Me.Controls.Add(Me.btnMacro26)
        Me.Controls.Add(Me.btnMacro25)
        Me.Controls.Add(Me.btnMacro24)
        Me.Controls.Add(Me.btnMacro23)
        Me.Controls.Add(Me.btnMacro22)
        Me.Controls.Add(Me.btnMacro21)
        Me.Controls.Add(Me.btnMacro20)
        Me.Controls.Add(Me.btnMacro19)
        Me.Controls.Add(Me.btnMacro18)
        Me.Controls.Add(Me.btnMacro17)
        Me.Controls.Add(Me.btnMacro16)
        Me.Controls.Add(Me.btnMacro15)
        Me.Controls.Add(Me.btnMacro14)
        Me.Controls.Add(Me.btnMacro13)
        Me.Controls.Add(Me.btnMacro12)
        Me.Controls.Add(Me.btnMacro11)
        Me.Controls.Add(Me.btnMacro10)
        Me.Controls.Add(Me.btnMacro9)
        Me.Controls.Add(Me.btnMacro8)
        Me.Controls.Add(Me.btnMacro7)
        Me.Controls.Add(Me.btnMacro6)
        Me.Controls.Add(Me.btnMacro5)
        Me.Controls.Add(Me.btnMacro4)
        Me.Controls.Add(Me.btnMacro3)
        Me.Controls.Add(Me.btnMacro2)
        Me.Controls.Add(Me.btnMacro1)
        Me.Controls.Add(Me.btnCustom9)
        Me.Controls.Add(Me.btnCustom7)
        Me.Controls.Add(Me.btnCustom10)
        Me.Controls.Add(Me.btnCustom12)
        Me.Controls.Add(Me.btnCustom11)
        Me.Controls.Add(Me.btnCustom8)
        Me.Controls.Add(Me.btnTYHost)
        Me.Controls.Add(Me.btnGoodLuckEveryone)
        Me.Controls.Add(Me.btnWTG)
        Me.Controls.Add(Me.btnCustom3)
        Me.Controls.Add(Me.btnCustom2)
        Me.Controls.Add(Me.btnCustom1)
        Me.Controls.Add(Me.btnCustom6)
        Me.Controls.Add(Me.btnCustom5)
        Me.Controls.Add(Me.btnCustom4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox_settings)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Express It! v1.03"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCustom4 As System.Windows.Forms.Button
    Friend WithEvents btnCustom5 As System.Windows.Forms.Button
    Friend WithEvents btnCustom6 As System.Windows.Forms.Button
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlwaysOnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutExpressItToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCustom3 As System.Windows.Forms.Button
    Friend WithEvents btnCustom2 As System.Windows.Forms.Button
    Friend WithEvents btnCustom1 As System.Windows.Forms.Button
    Friend WithEvents btnTYHost As System.Windows.Forms.Button
    Friend WithEvents btnGoodLuckEveryone As System.Windows.Forms.Button
    Friend WithEvents btnWTG As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomButtonSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShowWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCustom9 As System.Windows.Forms.Button
    Friend WithEvents btnCustom7 As System.Windows.Forms.Button
    Friend WithEvents btnCustom10 As System.Windows.Forms.Button
    Friend WithEvents btnCustom12 As System.Windows.Forms.Button
    Friend WithEvents btnCustom11 As System.Windows.Forms.Button
    Friend WithEvents btnCustom8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox_settings As System.Windows.Forms.GroupBox
    Friend WithEvents btnMacro1 As System.Windows.Forms.Button
    Friend WithEvents btnMacro2 As System.Windows.Forms.Button
    Friend WithEvents btnMacro3 As System.Windows.Forms.Button
    Friend WithEvents btnMacro4 As System.Windows.Forms.Button
    Friend WithEvents btnMacro5 As System.Windows.Forms.Button
    Friend WithEvents btnMacro6 As System.Windows.Forms.Button
    Friend WithEvents btnMacro7 As System.Windows.Forms.Button
    Friend WithEvents btnMacro8 As System.Windows.Forms.Button
    Friend WithEvents btnMacro16 As System.Windows.Forms.Button
    Friend WithEvents btnMacro15 As System.Windows.Forms.Button
    Friend WithEvents btnMacro14 As System.Windows.Forms.Button
    Friend WithEvents btnMacro13 As System.Windows.Forms.Button
    Friend WithEvents btnMacro12 As System.Windows.Forms.Button
    Friend WithEvents btnMacro11 As System.Windows.Forms.Button
    Friend WithEvents btnMacro10 As System.Windows.Forms.Button
    Friend WithEvents btnMacro9 As System.Windows.Forms.Button
    Friend WithEvents btnMacro24 As System.Windows.Forms.Button
    Friend WithEvents btnMacro23 As System.Windows.Forms.Button
    Friend WithEvents btnMacro22 As System.Windows.Forms.Button
    Friend WithEvents btnMacro21 As System.Windows.Forms.Button
    Friend WithEvents btnMacro20 As System.Windows.Forms.Button
    Friend WithEvents btnMacro19 As System.Windows.Forms.Button
    Friend WithEvents btnMacro18 As System.Windows.Forms.Button
    Friend WithEvents btnMacro17 As System.Windows.Forms.Button
    Friend WithEvents btnMacro32 As System.Windows.Forms.Button
    Friend WithEvents btnMacro31 As System.Windows.Forms.Button
    Friend WithEvents btnMacro30 As System.Windows.Forms.Button
    Friend WithEvents btnMacro29 As System.Windows.Forms.Button
    Friend WithEvents btnMacro28 As System.Windows.Forms.Button
    Friend WithEvents btnMacro27 As System.Windows.Forms.Button
    Friend WithEvents btnMacro26 As System.Windows.Forms.Button
    Friend WithEvents btnMacro25 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MacroSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
