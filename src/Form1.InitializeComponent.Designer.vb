Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.mfalink = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.mfalink2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me.Command4 = New System.Windows.Forms.Button
        Me.Command5 = New System.Windows.Forms.Button
        Me.Command6 = New System.Windows.Forms.Button
        Me.Command7 = New System.Windows.Forms.Button
        Me.Command8 = New System.Windows.Forms.Button
        Me.Command9 = New System.Windows.Forms.Button
        Me.Command10 = New System.Windows.Forms.Button
        Me.Command11 = New System.Windows.Forms.Button
        Me.Command12 = New System.Windows.Forms.Button
        Me.Command13 = New System.Windows.Forms.Button
        Me.Command14 = New System.Windows.Forms.Button
        Me.Command15 = New System.Windows.Forms.Button
        Me.Command16 = New System.Windows.Forms.Button
        Me.Command17 = New System.Windows.Forms.Button
        Me.Command18 = New System.Windows.Forms.Button
        Me.Command19 = New System.Windows.Forms.Button
        Me.Command20 = New System.Windows.Forms.Button
        Me.Command21 = New System.Windows.Forms.Button
        Me.Command22 = New System.Windows.Forms.Button
        Me.Command23 = New System.Windows.Forms.Button
        Me.Command24 = New System.Windows.Forms.Button
        Me.Command25 = New System.Windows.Forms.Button
        Me.Command26 = New System.Windows.Forms.Button
        Me.Command27 = New System.Windows.Forms.Button
        Me.Command28 = New System.Windows.Forms.Button
        Me.Command29 = New System.Windows.Forms.Button
        Me.Command30 = New System.Windows.Forms.Button
        Me.Command31 = New System.Windows.Forms.Button
        Me.Command32 = New System.Windows.Forms.Button
        Me.Command33 = New System.Windows.Forms.Button
        Me.Command34 = New System.Windows.Forms.Button
        Me.Command35 = New System.Windows.Forms.Button
        Me.Command36 = New System.Windows.Forms.Button
        Me.Command37 = New System.Windows.Forms.Button
        Me.Command38 = New System.Windows.Forms.Button
        Me.Command39 = New System.Windows.Forms.Button
        Me.Command40 = New System.Windows.Forms.Button
        Me.Command41 = New System.Windows.Forms.Button
        Me.Command42 = New System.Windows.Forms.Button
        Me.Command43 = New System.Windows.Forms.Button
        Me.Command44 = New System.Windows.Forms.Button
        Me.Command45 = New System.Windows.Forms.Button
        Me.Command46 = New System.Windows.Forms.Button
        Me.Command47 = New System.Windows.Forms.Button
        Me.Command48 = New System.Windows.Forms.Button
        Me.Command49 = New System.Windows.Forms.Button
        Me.Command50 = New System.Windows.Forms.Button
        Me.Command51 = New System.Windows.Forms.Button
        Me.Command52 = New System.Windows.Forms.Button
        Me.Command53 = New System.Windows.Forms.Button
        Me.Command54 = New System.Windows.Forms.Button
        Me.Command55 = New System.Windows.Forms.Button
        Me.Command56 = New System.Windows.Forms.Button
        Me.Command57 = New System.Windows.Forms.Button
        Me.Command58 = New System.Windows.Forms.Button
        Me.Command59 = New System.Windows.Forms.Button
        Me.Command60 = New System.Windows.Forms.Button
        Me.Command61 = New System.Windows.Forms.Button
        Me.Command62 = New System.Windows.Forms.Button
        Me.Command63 = New System.Windows.Forms.Button
        Me.Command64 = New System.Windows.Forms.Button
        Me.Command65 = New System.Windows.Forms.Button
        Me.Command66 = New System.Windows.Forms.Button
        Me.Command67 = New System.Windows.Forms.Button
        Me.Command68 = New System.Windows.Forms.Button
        Me.Command69 = New System.Windows.Forms.Button
        Me.Command70 = New System.Windows.Forms.Button
        Me.Command71 = New System.Windows.Forms.Button
        Me.Command72 = New System.Windows.Forms.Button
        Me.Command73 = New System.Windows.Forms.Button
        Me.Command74 = New System.Windows.Forms.Button
        Me.Command75 = New System.Windows.Forms.Button
        Me.Command76 = New System.Windows.Forms.Button
        Me.Command77 = New System.Windows.Forms.Button
        Me.Command78 = New System.Windows.Forms.Button
        Me.Command79 = New System.Windows.Forms.Button
        Me.Command80 = New System.Windows.Forms.Button
        Me.Command81 = New System.Windows.Forms.Button
        Me.Command82 = New System.Windows.Forms.Button
        Me.Command83 = New System.Windows.Forms.Button
        Me.Command84 = New System.Windows.Forms.Button
        Me.Command85 = New System.Windows.Forms.Button
        Me.Command86 = New System.Windows.Forms.Button
        Me.Command87 = New System.Windows.Forms.Button
        Me.Command88 = New System.Windows.Forms.Button
        Me.Command89 = New System.Windows.Forms.Button
        Me.Command90 = New System.Windows.Forms.Button
        Me.Command91 = New System.Windows.Forms.Button
        Me.Command92 = New System.Windows.Forms.Button
        Me.Command93 = New System.Windows.Forms.Button
        Me.Command94 = New System.Windows.Forms.Button
        Me.Command95 = New System.Windows.Forms.Button
        Me.Command96 = New System.Windows.Forms.Button
        Me.Command97 = New System.Windows.Forms.Button
        Me.Command98 = New System.Windows.Forms.Button
        Me.Command99 = New System.Windows.Forms.Button
        Me.Command100 = New System.Windows.Forms.Button
        Me.Command101 = New System.Windows.Forms.Button
        Me.Command102 = New System.Windows.Forms.Button
        Me.Command103 = New System.Windows.Forms.Button
        Me.Command104 = New System.Windows.Forms.Button
        Me.Command105 = New System.Windows.Forms.Button
        Me.Command106 = New System.Windows.Forms.Button
        Me.Command107 = New System.Windows.Forms.Button
        Me.Command108 = New System.Windows.Forms.Button
        Me.Command109 = New System.Windows.Forms.Button
        Me.Command110 = New System.Windows.Forms.Button
        Me.Command111 = New System.Windows.Forms.Button
        Me.Command112 = New System.Windows.Forms.Button
        Me.Command113 = New System.Windows.Forms.Button
        Me.Command114 = New System.Windows.Forms.Button
        Me.Command115 = New System.Windows.Forms.Button
        Me.Command116 = New System.Windows.Forms.Button
        Me.Command117 = New System.Windows.Forms.Button
        Me.Command118 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblAtomic = New System.Windows.Forms.Label
        Me.lblOxidation = New System.Windows.Forms.Label
        Me.lblMelting = New System.Windows.Forms.Label
        Me.lblBoiling = New System.Windows.Forms.Label
        Me.lblDensity = New System.Windows.Forms.Label
        Me.lblElectro = New System.Windows.Forms.Label
        Me.lblrad = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblkind = New System.Windows.Forms.Label
        Me.lblnum = New System.Windows.Forms.Label
        Me.lblname = New System.Windows.Forms.Label
        Me.lblelement = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'mfalink
        '
        Me.mfalink.AutoSize = True
        Me.mfalink.BackColor = System.Drawing.SystemColors.Control
        Me.mfalink.Cursor = System.Windows.Forms.Cursors.Default
        Me.mfalink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mfalink.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mfalink.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mfalink.Location = New System.Drawing.Point(839, 3)
        Me.mfalink.Name = "mfalink"
        Me.mfalink.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mfalink.Size = New System.Drawing.Size(131, 26)
        Me.mfalink.TabIndex = 182
        Me.mfalink.Text = "Northwind Co."
        Me.ToolTip1.SetToolTip(Me.mfalink, "Visit our website")
        Me.mfalink.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Button1.Location = New System.Drawing.Point(697, 43)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(62, 26)
        Me.Button1.TabIndex = 215
        Me.Button1.Tag = ""
        Me.Button1.Text = "COPY"
        Me.ToolTip1.SetToolTip(Me.Button1, "Copy data of the element to clipboard")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(761, 43)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(63, 26)
        Me.Button2.TabIndex = 217
        Me.Button2.Tag = ""
        Me.Button2.Text = "History"
        Me.ToolTip1.SetToolTip(Me.Button2, "Information of elements you have checked")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(826, 43)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(57, 26)
        Me.Button3.TabIndex = 221
        Me.Button3.Tag = ""
        Me.Button3.Text = "More"
        Me.ToolTip1.SetToolTip(Me.Button3, "More information about the selected element (on wikipedia)")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'mfalink2
        '
        Me.mfalink2.AutoSize = True
        Me.mfalink2.BackColor = System.Drawing.SystemColors.Control
        Me.mfalink2.Cursor = System.Windows.Forms.Cursors.Default
        Me.mfalink2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mfalink2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mfalink2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mfalink2.Location = New System.Drawing.Point(706, 3)
        Me.mfalink2.Name = "mfalink2"
        Me.mfalink2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mfalink2.Size = New System.Drawing.Size(131, 26)
        Me.mfalink2.TabIndex = 222
        Me.mfalink2.Text = "شرکت نمونه"
        Me.ToolTip1.SetToolTip(Me.mfalink2, "Visit our website")
        Me.mfalink2.UseVisualStyleBackColor = False
        Me.mfalink2.Visible = False
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(779, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(58, 26)
        Me.Button4.TabIndex = 223
        Me.Button4.Tag = ""
        Me.Button4.Text = "About"
        Me.ToolTip1.SetToolTip(Me.Button4, "More information about the software")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.Red
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command1.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(0, 66)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(55, 46)
        Me.Command1.TabIndex = 144
        Me.Command1.Text = "H"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.Color.Cyan
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command2.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(0, 111)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(55, 46)
        Me.Command2.TabIndex = 143
        Me.Command2.Text = "Li"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.Color.Cyan
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command3.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(0, 156)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(55, 46)
        Me.Command3.TabIndex = 142
        Me.Command3.Text = "Na"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.Color.Cyan
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command4.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(0, 201)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(55, 46)
        Me.Command4.TabIndex = 141
        Me.Command4.Text = "K"
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.Color.Cyan
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command5.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Location = New System.Drawing.Point(0, 246)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(55, 46)
        Me.Command5.TabIndex = 140
        Me.Command5.Text = "Rb"
        Me.Command5.UseVisualStyleBackColor = False
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.Color.Cyan
        Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command6.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command6.Location = New System.Drawing.Point(0, 291)
        Me.Command6.Name = "Command6"
        Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command6.Size = New System.Drawing.Size(55, 46)
        Me.Command6.TabIndex = 139
        Me.Command6.Text = "Cs"
        Me.Command6.UseVisualStyleBackColor = False
        '
        'Command7
        '
        Me.Command7.BackColor = System.Drawing.Color.Cyan
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command7.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command7.Location = New System.Drawing.Point(0, 336)
        Me.Command7.Name = "Command7"
        Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command7.Size = New System.Drawing.Size(55, 46)
        Me.Command7.TabIndex = 138
        Me.Command7.Text = "Fr"
        Me.Command7.UseVisualStyleBackColor = False
        '
        'Command8
        '
        Me.Command8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command8.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Location = New System.Drawing.Point(54, 111)
        Me.Command8.Name = "Command8"
        Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command8.Size = New System.Drawing.Size(55, 46)
        Me.Command8.TabIndex = 137
        Me.Command8.Text = "Be"
        Me.Command8.UseVisualStyleBackColor = False
        '
        'Command9
        '
        Me.Command9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command9.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.Location = New System.Drawing.Point(54, 156)
        Me.Command9.Name = "Command9"
        Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command9.Size = New System.Drawing.Size(55, 46)
        Me.Command9.TabIndex = 136
        Me.Command9.Text = "Mg"
        Me.Command9.UseVisualStyleBackColor = False
        '
        'Command10
        '
        Me.Command10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command10.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command10.Location = New System.Drawing.Point(54, 201)
        Me.Command10.Name = "Command10"
        Me.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command10.Size = New System.Drawing.Size(55, 46)
        Me.Command10.TabIndex = 135
        Me.Command10.Text = "Ca"
        Me.Command10.UseVisualStyleBackColor = False
        '
        'Command11
        '
        Me.Command11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command11.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command11.Location = New System.Drawing.Point(54, 246)
        Me.Command11.Name = "Command11"
        Me.Command11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command11.Size = New System.Drawing.Size(55, 46)
        Me.Command11.TabIndex = 134
        Me.Command11.Text = "Sr"
        Me.Command11.UseVisualStyleBackColor = False
        '
        'Command12
        '
        Me.Command12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command12.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command12.Location = New System.Drawing.Point(54, 291)
        Me.Command12.Name = "Command12"
        Me.Command12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command12.Size = New System.Drawing.Size(55, 46)
        Me.Command12.TabIndex = 133
        Me.Command12.Text = "Ba"
        Me.Command12.UseVisualStyleBackColor = False
        '
        'Command13
        '
        Me.Command13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command13.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command13.Location = New System.Drawing.Point(54, 336)
        Me.Command13.Name = "Command13"
        Me.Command13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command13.Size = New System.Drawing.Size(55, 46)
        Me.Command13.TabIndex = 132
        Me.Command13.Text = "Ra"
        Me.Command13.UseVisualStyleBackColor = False
        '
        'Command14
        '
        Me.Command14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command14.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.Location = New System.Drawing.Point(108, 201)
        Me.Command14.Name = "Command14"
        Me.Command14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command14.Size = New System.Drawing.Size(55, 46)
        Me.Command14.TabIndex = 131
        Me.Command14.Text = "Sc"
        Me.Command14.UseVisualStyleBackColor = False
        '
        'Command15
        '
        Me.Command15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command15.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.Location = New System.Drawing.Point(162, 201)
        Me.Command15.Name = "Command15"
        Me.Command15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command15.Size = New System.Drawing.Size(55, 46)
        Me.Command15.TabIndex = 130
        Me.Command15.Text = "Ti"
        Me.Command15.UseVisualStyleBackColor = False
        '
        'Command16
        '
        Me.Command16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command16.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command16.Location = New System.Drawing.Point(216, 201)
        Me.Command16.Name = "Command16"
        Me.Command16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command16.Size = New System.Drawing.Size(55, 46)
        Me.Command16.TabIndex = 129
        Me.Command16.Text = "V"
        Me.Command16.UseVisualStyleBackColor = False
        '
        'Command17
        '
        Me.Command17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command17.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command17.Location = New System.Drawing.Point(270, 201)
        Me.Command17.Name = "Command17"
        Me.Command17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command17.Size = New System.Drawing.Size(55, 46)
        Me.Command17.TabIndex = 128
        Me.Command17.Text = "Cr"
        Me.Command17.UseVisualStyleBackColor = False
        '
        'Command18
        '
        Me.Command18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command18.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command18.Location = New System.Drawing.Point(324, 201)
        Me.Command18.Name = "Command18"
        Me.Command18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command18.Size = New System.Drawing.Size(55, 46)
        Me.Command18.TabIndex = 127
        Me.Command18.Text = "Mn"
        Me.Command18.UseVisualStyleBackColor = False
        '
        'Command19
        '
        Me.Command19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command19.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command19.Location = New System.Drawing.Point(108, 246)
        Me.Command19.Name = "Command19"
        Me.Command19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command19.Size = New System.Drawing.Size(55, 46)
        Me.Command19.TabIndex = 126
        Me.Command19.Text = "Y"
        Me.Command19.UseVisualStyleBackColor = False
        '
        'Command20
        '
        Me.Command20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command20.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command20.Location = New System.Drawing.Point(162, 246)
        Me.Command20.Name = "Command20"
        Me.Command20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command20.Size = New System.Drawing.Size(55, 46)
        Me.Command20.TabIndex = 125
        Me.Command20.Text = "Zr"
        Me.Command20.UseVisualStyleBackColor = False
        '
        'Command21
        '
        Me.Command21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command21.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command21.Location = New System.Drawing.Point(216, 246)
        Me.Command21.Name = "Command21"
        Me.Command21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command21.Size = New System.Drawing.Size(55, 46)
        Me.Command21.TabIndex = 124
        Me.Command21.Text = "Nb"
        Me.Command21.UseVisualStyleBackColor = False
        '
        'Command22
        '
        Me.Command22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command22.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command22.Location = New System.Drawing.Point(270, 246)
        Me.Command22.Name = "Command22"
        Me.Command22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command22.Size = New System.Drawing.Size(55, 46)
        Me.Command22.TabIndex = 123
        Me.Command22.Text = "Mo"
        Me.Command22.UseVisualStyleBackColor = False
        '
        'Command23
        '
        Me.Command23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command23.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command23.Location = New System.Drawing.Point(324, 246)
        Me.Command23.Name = "Command23"
        Me.Command23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command23.Size = New System.Drawing.Size(55, 46)
        Me.Command23.TabIndex = 122
        Me.Command23.Text = "Tc"
        Me.Command23.UseVisualStyleBackColor = False
        '
        'Command24
        '
        Me.Command24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command24.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command24.Location = New System.Drawing.Point(162, 291)
        Me.Command24.Name = "Command24"
        Me.Command24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command24.Size = New System.Drawing.Size(55, 46)
        Me.Command24.TabIndex = 121
        Me.Command24.Text = "Hf"
        Me.Command24.UseVisualStyleBackColor = False
        '
        'Command25
        '
        Me.Command25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command25.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command25.Location = New System.Drawing.Point(216, 291)
        Me.Command25.Name = "Command25"
        Me.Command25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command25.Size = New System.Drawing.Size(55, 46)
        Me.Command25.TabIndex = 120
        Me.Command25.Text = "Ta"
        Me.Command25.UseVisualStyleBackColor = False
        '
        'Command26
        '
        Me.Command26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command26.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command26.Location = New System.Drawing.Point(270, 291)
        Me.Command26.Name = "Command26"
        Me.Command26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command26.Size = New System.Drawing.Size(55, 46)
        Me.Command26.TabIndex = 119
        Me.Command26.Text = "W"
        Me.Command26.UseVisualStyleBackColor = False
        '
        'Command27
        '
        Me.Command27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command27.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command27.Location = New System.Drawing.Point(324, 291)
        Me.Command27.Name = "Command27"
        Me.Command27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command27.Size = New System.Drawing.Size(55, 46)
        Me.Command27.TabIndex = 118
        Me.Command27.Text = "Re"
        Me.Command27.UseVisualStyleBackColor = False
        '
        'Command28
        '
        Me.Command28.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command28.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command28.Location = New System.Drawing.Point(162, 336)
        Me.Command28.Name = "Command28"
        Me.Command28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command28.Size = New System.Drawing.Size(55, 46)
        Me.Command28.TabIndex = 117
        Me.Command28.Text = "Rf"
        Me.Command28.UseVisualStyleBackColor = False
        '
        'Command29
        '
        Me.Command29.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command29.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command29.Location = New System.Drawing.Point(216, 336)
        Me.Command29.Name = "Command29"
        Me.Command29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command29.Size = New System.Drawing.Size(55, 46)
        Me.Command29.TabIndex = 116
        Me.Command29.Text = "Db"
        Me.Command29.UseVisualStyleBackColor = False
        '
        'Command30
        '
        Me.Command30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command30.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command30.Location = New System.Drawing.Point(270, 336)
        Me.Command30.Name = "Command30"
        Me.Command30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command30.Size = New System.Drawing.Size(55, 46)
        Me.Command30.TabIndex = 115
        Me.Command30.Text = "Sg"
        Me.Command30.UseVisualStyleBackColor = False
        '
        'Command31
        '
        Me.Command31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command31.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command31.Location = New System.Drawing.Point(324, 336)
        Me.Command31.Name = "Command31"
        Me.Command31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command31.Size = New System.Drawing.Size(55, 46)
        Me.Command31.TabIndex = 114
        Me.Command31.Text = "Bh"
        Me.Command31.UseVisualStyleBackColor = False
        '
        'Command32
        '
        Me.Command32.BackColor = System.Drawing.Color.Yellow
        Me.Command32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command32.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command32.Location = New System.Drawing.Point(378, 201)
        Me.Command32.Name = "Command32"
        Me.Command32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command32.Size = New System.Drawing.Size(55, 46)
        Me.Command32.TabIndex = 113
        Me.Command32.Text = "Fe"
        Me.Command32.UseVisualStyleBackColor = False
        '
        'Command33
        '
        Me.Command33.BackColor = System.Drawing.Color.Yellow
        Me.Command33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command33.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command33.Location = New System.Drawing.Point(432, 201)
        Me.Command33.Name = "Command33"
        Me.Command33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command33.Size = New System.Drawing.Size(55, 46)
        Me.Command33.TabIndex = 112
        Me.Command33.Text = "Co"
        Me.Command33.UseVisualStyleBackColor = False
        '
        'Command34
        '
        Me.Command34.BackColor = System.Drawing.Color.Yellow
        Me.Command34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command34.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command34.Location = New System.Drawing.Point(486, 201)
        Me.Command34.Name = "Command34"
        Me.Command34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command34.Size = New System.Drawing.Size(55, 46)
        Me.Command34.TabIndex = 111
        Me.Command34.Text = "Ni"
        Me.Command34.UseVisualStyleBackColor = False
        '
        'Command35
        '
        Me.Command35.BackColor = System.Drawing.Color.Yellow
        Me.Command35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command35.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command35.Location = New System.Drawing.Point(540, 201)
        Me.Command35.Name = "Command35"
        Me.Command35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command35.Size = New System.Drawing.Size(55, 46)
        Me.Command35.TabIndex = 110
        Me.Command35.Text = "Cu"
        Me.Command35.UseVisualStyleBackColor = False
        '
        'Command36
        '
        Me.Command36.BackColor = System.Drawing.Color.Yellow
        Me.Command36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command36.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command36.Location = New System.Drawing.Point(594, 201)
        Me.Command36.Name = "Command36"
        Me.Command36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command36.Size = New System.Drawing.Size(55, 46)
        Me.Command36.TabIndex = 109
        Me.Command36.Text = "Zn"
        Me.Command36.UseVisualStyleBackColor = False
        '
        'Command37
        '
        Me.Command37.BackColor = System.Drawing.Color.Yellow
        Me.Command37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command37.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command37.Location = New System.Drawing.Point(378, 246)
        Me.Command37.Name = "Command37"
        Me.Command37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command37.Size = New System.Drawing.Size(55, 46)
        Me.Command37.TabIndex = 108
        Me.Command37.Text = "Ru"
        Me.Command37.UseVisualStyleBackColor = False
        '
        'Command38
        '
        Me.Command38.BackColor = System.Drawing.Color.Yellow
        Me.Command38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command38.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command38.Location = New System.Drawing.Point(432, 246)
        Me.Command38.Name = "Command38"
        Me.Command38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command38.Size = New System.Drawing.Size(55, 46)
        Me.Command38.TabIndex = 107
        Me.Command38.Text = "Rh"
        Me.Command38.UseVisualStyleBackColor = False
        '
        'Command39
        '
        Me.Command39.BackColor = System.Drawing.Color.Yellow
        Me.Command39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command39.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command39.Location = New System.Drawing.Point(486, 246)
        Me.Command39.Name = "Command39"
        Me.Command39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command39.Size = New System.Drawing.Size(55, 46)
        Me.Command39.TabIndex = 106
        Me.Command39.Text = "Pd"
        Me.Command39.UseVisualStyleBackColor = False
        '
        'Command40
        '
        Me.Command40.BackColor = System.Drawing.Color.Yellow
        Me.Command40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command40.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command40.Location = New System.Drawing.Point(540, 246)
        Me.Command40.Name = "Command40"
        Me.Command40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command40.Size = New System.Drawing.Size(55, 46)
        Me.Command40.TabIndex = 105
        Me.Command40.Text = "Ag"
        Me.Command40.UseVisualStyleBackColor = False
        '
        'Command41
        '
        Me.Command41.BackColor = System.Drawing.Color.Yellow
        Me.Command41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command41.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command41.Location = New System.Drawing.Point(594, 246)
        Me.Command41.Name = "Command41"
        Me.Command41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command41.Size = New System.Drawing.Size(55, 46)
        Me.Command41.TabIndex = 104
        Me.Command41.Text = "Cd"
        Me.Command41.UseVisualStyleBackColor = False
        '
        'Command42
        '
        Me.Command42.BackColor = System.Drawing.Color.Yellow
        Me.Command42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command42.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command42.Location = New System.Drawing.Point(378, 291)
        Me.Command42.Name = "Command42"
        Me.Command42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command42.Size = New System.Drawing.Size(55, 46)
        Me.Command42.TabIndex = 103
        Me.Command42.Text = "Os"
        Me.Command42.UseVisualStyleBackColor = False
        '
        'Command43
        '
        Me.Command43.BackColor = System.Drawing.Color.Yellow
        Me.Command43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command43.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command43.Location = New System.Drawing.Point(432, 291)
        Me.Command43.Name = "Command43"
        Me.Command43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command43.Size = New System.Drawing.Size(55, 46)
        Me.Command43.TabIndex = 102
        Me.Command43.Text = "Ir"
        Me.Command43.UseVisualStyleBackColor = False
        '
        'Command44
        '
        Me.Command44.BackColor = System.Drawing.Color.Yellow
        Me.Command44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command44.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command44.Location = New System.Drawing.Point(486, 291)
        Me.Command44.Name = "Command44"
        Me.Command44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command44.Size = New System.Drawing.Size(55, 46)
        Me.Command44.TabIndex = 101
        Me.Command44.Text = "Pt"
        Me.Command44.UseVisualStyleBackColor = False
        '
        'Command45
        '
        Me.Command45.BackColor = System.Drawing.Color.Yellow
        Me.Command45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command45.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command45.Location = New System.Drawing.Point(540, 291)
        Me.Command45.Name = "Command45"
        Me.Command45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command45.Size = New System.Drawing.Size(55, 46)
        Me.Command45.TabIndex = 100
        Me.Command45.Text = "Au"
        Me.Command45.UseVisualStyleBackColor = False
        '
        'Command46
        '
        Me.Command46.BackColor = System.Drawing.Color.Yellow
        Me.Command46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command46.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command46.Location = New System.Drawing.Point(594, 291)
        Me.Command46.Name = "Command46"
        Me.Command46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command46.Size = New System.Drawing.Size(55, 46)
        Me.Command46.TabIndex = 99
        Me.Command46.Text = "Hg"
        Me.Command46.UseVisualStyleBackColor = False
        '
        'Command47
        '
        Me.Command47.BackColor = System.Drawing.Color.Yellow
        Me.Command47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command47.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command47.Location = New System.Drawing.Point(378, 336)
        Me.Command47.Name = "Command47"
        Me.Command47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command47.Size = New System.Drawing.Size(55, 46)
        Me.Command47.TabIndex = 98
        Me.Command47.Text = "Hs"
        Me.Command47.UseVisualStyleBackColor = False
        '
        'Command48
        '
        Me.Command48.BackColor = System.Drawing.Color.Yellow
        Me.Command48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command48.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command48.Location = New System.Drawing.Point(432, 336)
        Me.Command48.Name = "Command48"
        Me.Command48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command48.Size = New System.Drawing.Size(55, 46)
        Me.Command48.TabIndex = 97
        Me.Command48.Text = "Mt"
        Me.Command48.UseVisualStyleBackColor = False
        '
        'Command49
        '
        Me.Command49.BackColor = System.Drawing.Color.Yellow
        Me.Command49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command49.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command49.Location = New System.Drawing.Point(486, 336)
        Me.Command49.Name = "Command49"
        Me.Command49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command49.Size = New System.Drawing.Size(55, 46)
        Me.Command49.TabIndex = 96
        Me.Command49.Text = "Ds"
        Me.Command49.UseVisualStyleBackColor = False
        '
        'Command50
        '
        Me.Command50.BackColor = System.Drawing.Color.Yellow
        Me.Command50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command50.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command50.Location = New System.Drawing.Point(540, 336)
        Me.Command50.Name = "Command50"
        Me.Command50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command50.Size = New System.Drawing.Size(55, 46)
        Me.Command50.TabIndex = 95
        Me.Command50.Text = "Uuu"
        Me.Command50.UseVisualStyleBackColor = False
        '
        'Command51
        '
        Me.Command51.BackColor = System.Drawing.Color.Yellow
        Me.Command51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command51.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command51.Location = New System.Drawing.Point(594, 336)
        Me.Command51.Name = "Command51"
        Me.Command51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command51.Size = New System.Drawing.Size(55, 46)
        Me.Command51.TabIndex = 94
        Me.Command51.Text = "Uub"
        Me.Command51.UseVisualStyleBackColor = False
        '
        'Command52
        '
        Me.Command52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command52.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command52.Location = New System.Drawing.Point(648, 111)
        Me.Command52.Name = "Command52"
        Me.Command52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command52.Size = New System.Drawing.Size(55, 46)
        Me.Command52.TabIndex = 93
        Me.Command52.Text = "B"
        Me.Command52.UseVisualStyleBackColor = False
        '
        'Command53
        '
        Me.Command53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command53.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command53.Location = New System.Drawing.Point(648, 156)
        Me.Command53.Name = "Command53"
        Me.Command53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command53.Size = New System.Drawing.Size(55, 46)
        Me.Command53.TabIndex = 92
        Me.Command53.Text = "Al"
        Me.Command53.UseVisualStyleBackColor = False
        '
        'Command54
        '
        Me.Command54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command54.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command54.Location = New System.Drawing.Point(648, 201)
        Me.Command54.Name = "Command54"
        Me.Command54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command54.Size = New System.Drawing.Size(55, 46)
        Me.Command54.TabIndex = 91
        Me.Command54.Text = "Ga"
        Me.Command54.UseVisualStyleBackColor = False
        '
        'Command55
        '
        Me.Command55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command55.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command55.Location = New System.Drawing.Point(648, 246)
        Me.Command55.Name = "Command55"
        Me.Command55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command55.Size = New System.Drawing.Size(55, 46)
        Me.Command55.TabIndex = 90
        Me.Command55.Text = "In"
        Me.Command55.UseVisualStyleBackColor = False
        '
        'Command56
        '
        Me.Command56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command56.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command56.Location = New System.Drawing.Point(648, 291)
        Me.Command56.Name = "Command56"
        Me.Command56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command56.Size = New System.Drawing.Size(55, 46)
        Me.Command56.TabIndex = 89
        Me.Command56.Text = "Tl"
        Me.Command56.UseVisualStyleBackColor = False
        '
        'Command57
        '
        Me.Command57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Command57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command57.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command57.Location = New System.Drawing.Point(648, 336)
        Me.Command57.Name = "Command57"
        Me.Command57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command57.Size = New System.Drawing.Size(55, 46)
        Me.Command57.TabIndex = 88
        Me.Command57.Text = "Uut"
        Me.Command57.UseVisualStyleBackColor = False
        '
        'Command58
        '
        Me.Command58.BackColor = System.Drawing.Color.Green
        Me.Command58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command58.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command58.Location = New System.Drawing.Point(702, 111)
        Me.Command58.Name = "Command58"
        Me.Command58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command58.Size = New System.Drawing.Size(55, 46)
        Me.Command58.TabIndex = 87
        Me.Command58.Text = "C"
        Me.Command58.UseVisualStyleBackColor = False
        '
        'Command59
        '
        Me.Command59.BackColor = System.Drawing.Color.Green
        Me.Command59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command59.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command59.Location = New System.Drawing.Point(702, 156)
        Me.Command59.Name = "Command59"
        Me.Command59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command59.Size = New System.Drawing.Size(55, 46)
        Me.Command59.TabIndex = 86
        Me.Command59.Text = "Si"
        Me.Command59.UseVisualStyleBackColor = False
        '
        'Command60
        '
        Me.Command60.BackColor = System.Drawing.Color.Green
        Me.Command60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command60.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command60.Location = New System.Drawing.Point(702, 201)
        Me.Command60.Name = "Command60"
        Me.Command60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command60.Size = New System.Drawing.Size(55, 46)
        Me.Command60.TabIndex = 85
        Me.Command60.Text = "Ge"
        Me.Command60.UseVisualStyleBackColor = False
        '
        'Command61
        '
        Me.Command61.BackColor = System.Drawing.Color.Green
        Me.Command61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command61.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command61.Location = New System.Drawing.Point(702, 246)
        Me.Command61.Name = "Command61"
        Me.Command61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command61.Size = New System.Drawing.Size(55, 46)
        Me.Command61.TabIndex = 84
        Me.Command61.Text = "Sn"
        Me.Command61.UseVisualStyleBackColor = False
        '
        'Command62
        '
        Me.Command62.BackColor = System.Drawing.Color.Green
        Me.Command62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command62.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command62.Location = New System.Drawing.Point(702, 291)
        Me.Command62.Name = "Command62"
        Me.Command62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command62.Size = New System.Drawing.Size(55, 46)
        Me.Command62.TabIndex = 83
        Me.Command62.Text = "Pb"
        Me.Command62.UseVisualStyleBackColor = False
        '
        'Command63
        '
        Me.Command63.BackColor = System.Drawing.Color.Green
        Me.Command63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command63.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command63.Location = New System.Drawing.Point(702, 336)
        Me.Command63.Name = "Command63"
        Me.Command63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command63.Size = New System.Drawing.Size(55, 46)
        Me.Command63.TabIndex = 82
        Me.Command63.Text = "Uuq"
        Me.Command63.UseVisualStyleBackColor = False
        '
        'Command64
        '
        Me.Command64.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command64.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command64.Location = New System.Drawing.Point(756, 111)
        Me.Command64.Name = "Command64"
        Me.Command64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command64.Size = New System.Drawing.Size(55, 46)
        Me.Command64.TabIndex = 81
        Me.Command64.Text = "N"
        Me.Command64.UseVisualStyleBackColor = False
        '
        'Command65
        '
        Me.Command65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command65.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command65.Location = New System.Drawing.Point(756, 156)
        Me.Command65.Name = "Command65"
        Me.Command65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command65.Size = New System.Drawing.Size(55, 46)
        Me.Command65.TabIndex = 80
        Me.Command65.Text = "P"
        Me.Command65.UseVisualStyleBackColor = False
        '
        'Command66
        '
        Me.Command66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command66.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command66.Location = New System.Drawing.Point(756, 201)
        Me.Command66.Name = "Command66"
        Me.Command66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command66.Size = New System.Drawing.Size(55, 46)
        Me.Command66.TabIndex = 79
        Me.Command66.Text = "As"
        Me.Command66.UseVisualStyleBackColor = False
        '
        'Command67
        '
        Me.Command67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command67.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command67.Location = New System.Drawing.Point(756, 246)
        Me.Command67.Name = "Command67"
        Me.Command67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command67.Size = New System.Drawing.Size(55, 46)
        Me.Command67.TabIndex = 78
        Me.Command67.Text = "Sb"
        Me.Command67.UseVisualStyleBackColor = False
        '
        'Command68
        '
        Me.Command68.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command68.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command68.Location = New System.Drawing.Point(756, 291)
        Me.Command68.Name = "Command68"
        Me.Command68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command68.Size = New System.Drawing.Size(55, 46)
        Me.Command68.TabIndex = 77
        Me.Command68.Text = "Bi"
        Me.Command68.UseVisualStyleBackColor = False
        '
        'Command69
        '
        Me.Command69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command69.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command69.Location = New System.Drawing.Point(756, 336)
        Me.Command69.Name = "Command69"
        Me.Command69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command69.Size = New System.Drawing.Size(55, 46)
        Me.Command69.TabIndex = 76
        Me.Command69.Text = "Uup"
        Me.Command69.UseVisualStyleBackColor = False
        '
        'Command70
        '
        Me.Command70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command70.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command70.Location = New System.Drawing.Point(810, 111)
        Me.Command70.Name = "Command70"
        Me.Command70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command70.Size = New System.Drawing.Size(55, 46)
        Me.Command70.TabIndex = 75
        Me.Command70.Text = "O"
        Me.Command70.UseVisualStyleBackColor = False
        '
        'Command71
        '
        Me.Command71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command71.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command71.Location = New System.Drawing.Point(810, 156)
        Me.Command71.Name = "Command71"
        Me.Command71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command71.Size = New System.Drawing.Size(55, 46)
        Me.Command71.TabIndex = 74
        Me.Command71.Text = "S"
        Me.Command71.UseVisualStyleBackColor = False
        '
        'Command72
        '
        Me.Command72.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command72.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command72.Location = New System.Drawing.Point(810, 201)
        Me.Command72.Name = "Command72"
        Me.Command72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command72.Size = New System.Drawing.Size(55, 46)
        Me.Command72.TabIndex = 73
        Me.Command72.Text = "Se"
        Me.Command72.UseVisualStyleBackColor = False
        '
        'Command73
        '
        Me.Command73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command73.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command73.Location = New System.Drawing.Point(810, 246)
        Me.Command73.Name = "Command73"
        Me.Command73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command73.Size = New System.Drawing.Size(55, 46)
        Me.Command73.TabIndex = 72
        Me.Command73.Text = "Te"
        Me.Command73.UseVisualStyleBackColor = False
        '
        'Command74
        '
        Me.Command74.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command74.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command74.Location = New System.Drawing.Point(810, 291)
        Me.Command74.Name = "Command74"
        Me.Command74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command74.Size = New System.Drawing.Size(55, 46)
        Me.Command74.TabIndex = 71
        Me.Command74.Text = "Po"
        Me.Command74.UseVisualStyleBackColor = False
        '
        'Command75
        '
        Me.Command75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command75.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command75.Location = New System.Drawing.Point(810, 336)
        Me.Command75.Name = "Command75"
        Me.Command75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command75.Size = New System.Drawing.Size(55, 46)
        Me.Command75.TabIndex = 70
        Me.Command75.Text = "Uuh"
        Me.Command75.UseVisualStyleBackColor = False
        '
        'Command76
        '
        Me.Command76.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command76.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command76.Location = New System.Drawing.Point(864, 111)
        Me.Command76.Name = "Command76"
        Me.Command76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command76.Size = New System.Drawing.Size(55, 46)
        Me.Command76.TabIndex = 69
        Me.Command76.Text = "F"
        Me.Command76.UseVisualStyleBackColor = False
        '
        'Command77
        '
        Me.Command77.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command77.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command77.Location = New System.Drawing.Point(864, 156)
        Me.Command77.Name = "Command77"
        Me.Command77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command77.Size = New System.Drawing.Size(55, 46)
        Me.Command77.TabIndex = 68
        Me.Command77.Text = "Cl"
        Me.Command77.UseVisualStyleBackColor = False
        '
        'Command78
        '
        Me.Command78.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command78.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command78.Location = New System.Drawing.Point(864, 201)
        Me.Command78.Name = "Command78"
        Me.Command78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command78.Size = New System.Drawing.Size(55, 46)
        Me.Command78.TabIndex = 67
        Me.Command78.Text = "Br"
        Me.Command78.UseVisualStyleBackColor = False
        '
        'Command79
        '
        Me.Command79.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command79.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command79.Location = New System.Drawing.Point(864, 246)
        Me.Command79.Name = "Command79"
        Me.Command79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command79.Size = New System.Drawing.Size(55, 46)
        Me.Command79.TabIndex = 66
        Me.Command79.Text = "I"
        Me.Command79.UseVisualStyleBackColor = False
        '
        'Command80
        '
        Me.Command80.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command80.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command80.Location = New System.Drawing.Point(864, 291)
        Me.Command80.Name = "Command80"
        Me.Command80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command80.Size = New System.Drawing.Size(55, 46)
        Me.Command80.TabIndex = 65
        Me.Command80.Text = "At"
        Me.Command80.UseVisualStyleBackColor = False
        '
        'Command81
        '
        Me.Command81.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Command81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command81.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command81.Location = New System.Drawing.Point(864, 336)
        Me.Command81.Name = "Command81"
        Me.Command81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command81.Size = New System.Drawing.Size(55, 46)
        Me.Command81.TabIndex = 64
        Me.Command81.Text = "Uus"
        Me.Command81.UseVisualStyleBackColor = False
        '
        'Command82
        '
        Me.Command82.BackColor = System.Drawing.Color.Red
        Me.Command82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command82.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command82.Location = New System.Drawing.Point(918, 66)
        Me.Command82.Name = "Command82"
        Me.Command82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command82.Size = New System.Drawing.Size(55, 46)
        Me.Command82.TabIndex = 63
        Me.Command82.Text = "He"
        Me.Command82.UseVisualStyleBackColor = False
        '
        'Command83
        '
        Me.Command83.BackColor = System.Drawing.Color.Red
        Me.Command83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command83.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command83.Location = New System.Drawing.Point(918, 111)
        Me.Command83.Name = "Command83"
        Me.Command83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command83.Size = New System.Drawing.Size(55, 46)
        Me.Command83.TabIndex = 62
        Me.Command83.Text = "Ne"
        Me.Command83.UseVisualStyleBackColor = False
        '
        'Command84
        '
        Me.Command84.BackColor = System.Drawing.Color.Red
        Me.Command84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command84.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command84.Location = New System.Drawing.Point(918, 156)
        Me.Command84.Name = "Command84"
        Me.Command84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command84.Size = New System.Drawing.Size(55, 46)
        Me.Command84.TabIndex = 61
        Me.Command84.Text = "Ar"
        Me.Command84.UseVisualStyleBackColor = False
        '
        'Command85
        '
        Me.Command85.BackColor = System.Drawing.Color.Red
        Me.Command85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command85.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command85.Location = New System.Drawing.Point(918, 201)
        Me.Command85.Name = "Command85"
        Me.Command85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command85.Size = New System.Drawing.Size(55, 46)
        Me.Command85.TabIndex = 60
        Me.Command85.Text = "Kr"
        Me.Command85.UseVisualStyleBackColor = False
        '
        'Command86
        '
        Me.Command86.BackColor = System.Drawing.Color.Red
        Me.Command86.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command86.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command86.Location = New System.Drawing.Point(918, 246)
        Me.Command86.Name = "Command86"
        Me.Command86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command86.Size = New System.Drawing.Size(55, 46)
        Me.Command86.TabIndex = 59
        Me.Command86.Text = "Xe"
        Me.Command86.UseVisualStyleBackColor = False
        '
        'Command87
        '
        Me.Command87.BackColor = System.Drawing.Color.Red
        Me.Command87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command87.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command87.Location = New System.Drawing.Point(918, 291)
        Me.Command87.Name = "Command87"
        Me.Command87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command87.Size = New System.Drawing.Size(55, 46)
        Me.Command87.TabIndex = 58
        Me.Command87.Text = "Rn"
        Me.Command87.UseVisualStyleBackColor = False
        '
        'Command88
        '
        Me.Command88.BackColor = System.Drawing.Color.Red
        Me.Command88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command88.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command88.Location = New System.Drawing.Point(918, 336)
        Me.Command88.Name = "Command88"
        Me.Command88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command88.Size = New System.Drawing.Size(55, 46)
        Me.Command88.TabIndex = 57
        Me.Command88.Text = "Uuo"
        Me.Command88.UseVisualStyleBackColor = False
        '
        'Command89
        '
        Me.Command89.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command89.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command89.Location = New System.Drawing.Point(108, 381)
        Me.Command89.Name = "Command89"
        Me.Command89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command89.Size = New System.Drawing.Size(55, 46)
        Me.Command89.TabIndex = 56
        Me.Command89.Text = "La"
        Me.Command89.UseVisualStyleBackColor = False
        '
        'Command90
        '
        Me.Command90.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command90.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command90.Location = New System.Drawing.Point(162, 381)
        Me.Command90.Name = "Command90"
        Me.Command90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command90.Size = New System.Drawing.Size(55, 46)
        Me.Command90.TabIndex = 55
        Me.Command90.Text = "Ce"
        Me.Command90.UseVisualStyleBackColor = False
        '
        'Command91
        '
        Me.Command91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command91.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command91.Location = New System.Drawing.Point(216, 381)
        Me.Command91.Name = "Command91"
        Me.Command91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command91.Size = New System.Drawing.Size(55, 46)
        Me.Command91.TabIndex = 54
        Me.Command91.Text = "Pr"
        Me.Command91.UseVisualStyleBackColor = False
        '
        'Command92
        '
        Me.Command92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command92.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command92.Location = New System.Drawing.Point(270, 381)
        Me.Command92.Name = "Command92"
        Me.Command92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command92.Size = New System.Drawing.Size(55, 46)
        Me.Command92.TabIndex = 53
        Me.Command92.Text = "Nd"
        Me.Command92.UseVisualStyleBackColor = False
        '
        'Command93
        '
        Me.Command93.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command93.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command93.Location = New System.Drawing.Point(324, 381)
        Me.Command93.Name = "Command93"
        Me.Command93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command93.Size = New System.Drawing.Size(55, 46)
        Me.Command93.TabIndex = 52
        Me.Command93.Text = "Pm"
        Me.Command93.UseVisualStyleBackColor = False
        '
        'Command94
        '
        Me.Command94.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command94.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command94.Location = New System.Drawing.Point(378, 381)
        Me.Command94.Name = "Command94"
        Me.Command94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command94.Size = New System.Drawing.Size(55, 46)
        Me.Command94.TabIndex = 51
        Me.Command94.Text = "Sm"
        Me.Command94.UseVisualStyleBackColor = False
        '
        'Command95
        '
        Me.Command95.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command95.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command95.Location = New System.Drawing.Point(432, 381)
        Me.Command95.Name = "Command95"
        Me.Command95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command95.Size = New System.Drawing.Size(55, 46)
        Me.Command95.TabIndex = 50
        Me.Command95.Text = "Eu"
        Me.Command95.UseVisualStyleBackColor = False
        '
        'Command96
        '
        Me.Command96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command96.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command96.Location = New System.Drawing.Point(486, 381)
        Me.Command96.Name = "Command96"
        Me.Command96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command96.Size = New System.Drawing.Size(55, 46)
        Me.Command96.TabIndex = 49
        Me.Command96.Text = "Gd"
        Me.Command96.UseVisualStyleBackColor = False
        '
        'Command97
        '
        Me.Command97.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command97.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command97.Location = New System.Drawing.Point(540, 381)
        Me.Command97.Name = "Command97"
        Me.Command97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command97.Size = New System.Drawing.Size(55, 46)
        Me.Command97.TabIndex = 48
        Me.Command97.Text = "Tb"
        Me.Command97.UseVisualStyleBackColor = False
        '
        'Command98
        '
        Me.Command98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command98.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command98.Location = New System.Drawing.Point(594, 381)
        Me.Command98.Name = "Command98"
        Me.Command98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command98.Size = New System.Drawing.Size(55, 46)
        Me.Command98.TabIndex = 47
        Me.Command98.Text = "Dy"
        Me.Command98.UseVisualStyleBackColor = False
        '
        'Command99
        '
        Me.Command99.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command99.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command99.Location = New System.Drawing.Point(648, 381)
        Me.Command99.Name = "Command99"
        Me.Command99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command99.Size = New System.Drawing.Size(55, 46)
        Me.Command99.TabIndex = 46
        Me.Command99.Text = "Ho"
        Me.Command99.UseVisualStyleBackColor = False
        '
        'Command100
        '
        Me.Command100.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command100.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command100.Location = New System.Drawing.Point(702, 381)
        Me.Command100.Name = "Command100"
        Me.Command100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command100.Size = New System.Drawing.Size(55, 46)
        Me.Command100.TabIndex = 45
        Me.Command100.Text = "Er"
        Me.Command100.UseVisualStyleBackColor = False
        '
        'Command101
        '
        Me.Command101.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command101.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command101.Location = New System.Drawing.Point(756, 381)
        Me.Command101.Name = "Command101"
        Me.Command101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command101.Size = New System.Drawing.Size(55, 46)
        Me.Command101.TabIndex = 44
        Me.Command101.Text = "Tm"
        Me.Command101.UseVisualStyleBackColor = False
        '
        'Command102
        '
        Me.Command102.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command102.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command102.Location = New System.Drawing.Point(810, 381)
        Me.Command102.Name = "Command102"
        Me.Command102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command102.Size = New System.Drawing.Size(55, 46)
        Me.Command102.TabIndex = 43
        Me.Command102.Text = "Yb"
        Me.Command102.UseVisualStyleBackColor = False
        '
        'Command103
        '
        Me.Command103.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Command103.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command103.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command103.Location = New System.Drawing.Point(864, 381)
        Me.Command103.Name = "Command103"
        Me.Command103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command103.Size = New System.Drawing.Size(55, 46)
        Me.Command103.TabIndex = 42
        Me.Command103.Text = "Lu"
        Me.Command103.UseVisualStyleBackColor = False
        '
        'Command104
        '
        Me.Command104.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command104.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command104.Location = New System.Drawing.Point(108, 426)
        Me.Command104.Name = "Command104"
        Me.Command104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command104.Size = New System.Drawing.Size(55, 46)
        Me.Command104.TabIndex = 41
        Me.Command104.Text = "Ac"
        Me.Command104.UseVisualStyleBackColor = False
        '
        'Command105
        '
        Me.Command105.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command105.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command105.Location = New System.Drawing.Point(162, 426)
        Me.Command105.Name = "Command105"
        Me.Command105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command105.Size = New System.Drawing.Size(55, 46)
        Me.Command105.TabIndex = 40
        Me.Command105.Text = "Th"
        Me.Command105.UseVisualStyleBackColor = False
        '
        'Command106
        '
        Me.Command106.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command106.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command106.Location = New System.Drawing.Point(216, 426)
        Me.Command106.Name = "Command106"
        Me.Command106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command106.Size = New System.Drawing.Size(55, 46)
        Me.Command106.TabIndex = 39
        Me.Command106.Text = "Pa"
        Me.Command106.UseVisualStyleBackColor = False
        '
        'Command107
        '
        Me.Command107.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command107.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command107.Location = New System.Drawing.Point(270, 426)
        Me.Command107.Name = "Command107"
        Me.Command107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command107.Size = New System.Drawing.Size(55, 46)
        Me.Command107.TabIndex = 38
        Me.Command107.Text = "U"
        Me.Command107.UseVisualStyleBackColor = False
        '
        'Command108
        '
        Me.Command108.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command108.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command108.Location = New System.Drawing.Point(324, 426)
        Me.Command108.Name = "Command108"
        Me.Command108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command108.Size = New System.Drawing.Size(55, 46)
        Me.Command108.TabIndex = 37
        Me.Command108.Text = "Np"
        Me.Command108.UseVisualStyleBackColor = False
        '
        'Command109
        '
        Me.Command109.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command109.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command109.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command109.Location = New System.Drawing.Point(378, 426)
        Me.Command109.Name = "Command109"
        Me.Command109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command109.Size = New System.Drawing.Size(55, 46)
        Me.Command109.TabIndex = 36
        Me.Command109.Text = "Pu"
        Me.Command109.UseVisualStyleBackColor = False
        '
        'Command110
        '
        Me.Command110.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command110.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command110.Location = New System.Drawing.Point(432, 426)
        Me.Command110.Name = "Command110"
        Me.Command110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command110.Size = New System.Drawing.Size(55, 46)
        Me.Command110.TabIndex = 35
        Me.Command110.Text = "Am"
        Me.Command110.UseVisualStyleBackColor = False
        '
        'Command111
        '
        Me.Command111.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command111.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command111.Location = New System.Drawing.Point(486, 426)
        Me.Command111.Name = "Command111"
        Me.Command111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command111.Size = New System.Drawing.Size(55, 46)
        Me.Command111.TabIndex = 34
        Me.Command111.Text = "Cm"
        Me.Command111.UseVisualStyleBackColor = False
        '
        'Command112
        '
        Me.Command112.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command112.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command112.Location = New System.Drawing.Point(540, 426)
        Me.Command112.Name = "Command112"
        Me.Command112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command112.Size = New System.Drawing.Size(55, 46)
        Me.Command112.TabIndex = 33
        Me.Command112.Text = "Bk"
        Me.Command112.UseVisualStyleBackColor = False
        '
        'Command113
        '
        Me.Command113.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command113.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command113.Location = New System.Drawing.Point(594, 426)
        Me.Command113.Name = "Command113"
        Me.Command113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command113.Size = New System.Drawing.Size(55, 46)
        Me.Command113.TabIndex = 32
        Me.Command113.Text = "Cf"
        Me.Command113.UseVisualStyleBackColor = False
        '
        'Command114
        '
        Me.Command114.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command114.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command114.Location = New System.Drawing.Point(648, 426)
        Me.Command114.Name = "Command114"
        Me.Command114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command114.Size = New System.Drawing.Size(55, 46)
        Me.Command114.TabIndex = 31
        Me.Command114.Text = "Es"
        Me.Command114.UseVisualStyleBackColor = False
        '
        'Command115
        '
        Me.Command115.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command115.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command115.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command115.Location = New System.Drawing.Point(702, 426)
        Me.Command115.Name = "Command115"
        Me.Command115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command115.Size = New System.Drawing.Size(55, 46)
        Me.Command115.TabIndex = 30
        Me.Command115.Text = "Fm"
        Me.Command115.UseVisualStyleBackColor = False
        '
        'Command116
        '
        Me.Command116.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command116.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command116.Location = New System.Drawing.Point(756, 426)
        Me.Command116.Name = "Command116"
        Me.Command116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command116.Size = New System.Drawing.Size(55, 46)
        Me.Command116.TabIndex = 29
        Me.Command116.Text = "Md"
        Me.Command116.UseVisualStyleBackColor = False
        '
        'Command117
        '
        Me.Command117.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command117.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command117.Location = New System.Drawing.Point(810, 426)
        Me.Command117.Name = "Command117"
        Me.Command117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command117.Size = New System.Drawing.Size(55, 46)
        Me.Command117.TabIndex = 28
        Me.Command117.Text = "No"
        Me.Command117.UseVisualStyleBackColor = False
        '
        'Command118
        '
        Me.Command118.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command118.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command118.Location = New System.Drawing.Point(864, 426)
        Me.Command118.Name = "Command118"
        Me.Command118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command118.Size = New System.Drawing.Size(55, 46)
        Me.Command118.TabIndex = 27
        Me.Command118.Text = "Lr"
        Me.Command118.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(531, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(81, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Melting point"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(531, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(77, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Boiling point"
        '
        'lblAtomic
        '
        Me.lblAtomic.BackColor = System.Drawing.Color.Transparent
        Me.lblAtomic.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAtomic.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtomic.ForeColor = System.Drawing.SystemColors.Info
        Me.lblAtomic.Location = New System.Drawing.Point(438, 27)
        Me.lblAtomic.Name = "lblAtomic"
        Me.lblAtomic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAtomic.Size = New System.Drawing.Size(84, 15)
        Me.lblAtomic.TabIndex = 23
        Me.lblAtomic.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOxidation
        '
        Me.lblOxidation.BackColor = System.Drawing.Color.Transparent
        Me.lblOxidation.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblOxidation.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOxidation.ForeColor = System.Drawing.SystemColors.Info
        Me.lblOxidation.Location = New System.Drawing.Point(441, 46)
        Me.lblOxidation.Name = "lblOxidation"
        Me.lblOxidation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOxidation.Size = New System.Drawing.Size(81, 15)
        Me.lblOxidation.TabIndex = 22
        Me.lblOxidation.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMelting
        '
        Me.lblMelting.BackColor = System.Drawing.Color.Transparent
        Me.lblMelting.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMelting.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMelting.ForeColor = System.Drawing.SystemColors.Info
        Me.lblMelting.Location = New System.Drawing.Point(441, 64)
        Me.lblMelting.Name = "lblMelting"
        Me.lblMelting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMelting.Size = New System.Drawing.Size(81, 15)
        Me.lblMelting.TabIndex = 21
        Me.lblMelting.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBoiling
        '
        Me.lblBoiling.BackColor = System.Drawing.Color.Transparent
        Me.lblBoiling.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBoiling.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoiling.ForeColor = System.Drawing.SystemColors.Info
        Me.lblBoiling.Location = New System.Drawing.Point(441, 83)
        Me.lblBoiling.Name = "lblBoiling"
        Me.lblBoiling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBoiling.Size = New System.Drawing.Size(81, 15)
        Me.lblBoiling.TabIndex = 20
        Me.lblBoiling.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDensity
        '
        Me.lblDensity.BackColor = System.Drawing.Color.Transparent
        Me.lblDensity.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDensity.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDensity.ForeColor = System.Drawing.SystemColors.Info
        Me.lblDensity.Location = New System.Drawing.Point(441, 101)
        Me.lblDensity.Name = "lblDensity"
        Me.lblDensity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDensity.Size = New System.Drawing.Size(81, 15)
        Me.lblDensity.TabIndex = 19
        Me.lblDensity.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElectro
        '
        Me.lblElectro.BackColor = System.Drawing.Color.Transparent
        Me.lblElectro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElectro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElectro.ForeColor = System.Drawing.SystemColors.Info
        Me.lblElectro.Location = New System.Drawing.Point(441, 120)
        Me.lblElectro.Name = "lblElectro"
        Me.lblElectro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblElectro.Size = New System.Drawing.Size(81, 15)
        Me.lblElectro.TabIndex = 18
        Me.lblElectro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblrad
        '
        Me.lblrad.BackColor = System.Drawing.Color.Transparent
        Me.lblrad.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblrad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrad.ForeColor = System.Drawing.SystemColors.Info
        Me.lblrad.Location = New System.Drawing.Point(441, 138)
        Me.lblrad.Name = "lblrad"
        Me.lblrad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblrad.Size = New System.Drawing.Size(81, 15)
        Me.lblrad.TabIndex = 17
        Me.lblrad.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(531, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(91, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Atomic Weight"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(531, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(95, 16)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Oxidation State"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(531, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(49, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Density"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(531, 120)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(101, 16)
        Me.Label30.TabIndex = 11
        Me.Label30.Text = "Electronegativity"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(531, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(86, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Atomic radius"
        '
        'lblkind
        '
        Me.lblkind.AutoSize = True
        Me.lblkind.BackColor = System.Drawing.Color.Transparent
        Me.lblkind.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblkind.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkind.ForeColor = System.Drawing.SystemColors.Info
        Me.lblkind.Location = New System.Drawing.Point(299, 47)
        Me.lblkind.Name = "lblkind"
        Me.lblkind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblkind.Size = New System.Drawing.Size(0, 14)
        Me.lblkind.TabIndex = 6
        Me.lblkind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblnum
        '
        Me.lblnum.AutoSize = True
        Me.lblnum.BackColor = System.Drawing.Color.Transparent
        Me.lblnum.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblnum.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnum.ForeColor = System.Drawing.SystemColors.Info
        Me.lblnum.Location = New System.Drawing.Point(128, -6)
        Me.lblnum.Name = "lblnum"
        Me.lblnum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblnum.Size = New System.Drawing.Size(0, 77)
        Me.lblnum.TabIndex = 24
        Me.lblnum.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblname
        '
        Me.lblname.AutoSize = True
        Me.lblname.BackColor = System.Drawing.Color.Transparent
        Me.lblname.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblname.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblname.ForeColor = System.Drawing.SystemColors.Info
        Me.lblname.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblname.Location = New System.Drawing.Point(128, 129)
        Me.lblname.Name = "lblname"
        Me.lblname.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblname.Size = New System.Drawing.Size(0, 45)
        Me.lblname.TabIndex = 25
        Me.lblname.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblelement
        '
        Me.lblelement.AutoSize = True
        Me.lblelement.BackColor = System.Drawing.Color.Transparent
        Me.lblelement.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblelement.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblelement.ForeColor = System.Drawing.SystemColors.Info
        Me.lblelement.Location = New System.Drawing.Point(128, 59)
        Me.lblelement.Name = "lblelement"
        Me.lblelement.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblelement.Size = New System.Drawing.Size(0, 77)
        Me.lblelement.TabIndex = 26
        Me.lblelement.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(650, 99)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(55, 17)
        Me.Label24.TabIndex = 194
        Me.Label24.Text = "III A"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Green
        Me.Label25.Location = New System.Drawing.Point(704, 99)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(55, 17)
        Me.Label25.TabIndex = 193
        Me.Label25.Text = "IV A"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(758, 99)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(55, 17)
        Me.Label26.TabIndex = 192
        Me.Label26.Text = "V A"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(812, 99)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(55, 17)
        Me.Label27.TabIndex = 191
        Me.Label27.Text = "VI A"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(866, 99)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(55, 17)
        Me.Label28.TabIndex = 190
        Me.Label28.Text = "VII A"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(660, 82)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(38, 22)
        Me.Label38.TabIndex = 189
        Me.Label38.Text = "BORON GROUP"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Green
        Me.Label39.Location = New System.Drawing.Point(705, 83)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(49, 18)
        Me.Label39.TabIndex = 188
        Me.Label39.Text = "CARBON GROUP"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(758, 81)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(57, 18)
        Me.Label11.TabIndex = 187
        Me.Label11.Text = "NITROGEN GROUP"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(813, 90)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(49, 10)
        Me.Label45.TabIndex = 186
        Me.Label45.Text = "CHALCOGEN"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(875, 90)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(43, 10)
        Me.Label46.TabIndex = 185
        Me.Label46.Text = "HALOGEN"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(107, 190)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(55, 17)
        Me.Label14.TabIndex = 206
        Me.Label14.Text = "III B"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(161, 190)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(55, 17)
        Me.Label15.TabIndex = 205
        Me.Label15.Text = "IV B"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(215, 190)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(55, 17)
        Me.Label16.TabIndex = 204
        Me.Label16.Text = "V B"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(269, 190)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(55, 17)
        Me.Label17.TabIndex = 203
        Me.Label17.Text = "VI B"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(323, 190)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(55, 17)
        Me.Label18.TabIndex = 202
        Me.Label18.Text = "VII B"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(377, 190)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(55, 17)
        Me.Label19.TabIndex = 201
        Me.Label19.Text = "VIII"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(431, 190)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(55, 17)
        Me.Label20.TabIndex = 200
        Me.Label20.Text = "VIII"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Yellow
        Me.Label21.Location = New System.Drawing.Point(485, 190)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(55, 17)
        Me.Label21.TabIndex = 199
        Me.Label21.Text = "VIII "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Yellow
        Me.Label22.Location = New System.Drawing.Point(539, 190)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(55, 17)
        Me.Label22.TabIndex = 198
        Me.Label22.Text = "I B"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Yellow
        Me.Label23.Location = New System.Drawing.Point(593, 190)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(55, 17)
        Me.Label23.TabIndex = 197
        Me.Label23.Text = "II B"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(166, 181)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(154, 11)
        Me.Label7.TabIndex = 196
        Me.Label7.Text = "EARLY TRANSITION METALS"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Yellow
        Me.Label31.Location = New System.Drawing.Point(439, 181)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(147, 11)
        Me.Label31.TabIndex = 195
        Me.Label31.Text = "LATE TRANSITION METALS"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(55, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(55, 17)
        Me.Label13.TabIndex = 208
        Me.Label13.Text = "II A"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(59, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(48, 36)
        Me.Label37.TabIndex = 207
        Me.Label37.Text = "ALKALINE EARTH METALS"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(0, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(55, 17)
        Me.Label12.TabIndex = 210
        Me.Label12.Text = "I A"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(3, 39)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(48, 27)
        Me.Label36.TabIndex = 209
        Me.Label36.Text = "ALKALI METALS"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(28, 390)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(85, 27)
        Me.Label34.TabIndex = 211
        Me.Label34.Text = "LANTHANIDE METALS"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(37, 437)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(66, 27)
        Me.Label35.TabIndex = 212
        Me.Label35.Text = "ACTINIDE METALS"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(935, 54)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(21, 15)
        Me.Label29.TabIndex = 214
        Me.Label29.Text = "O"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(932, 39)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(29, 20)
        Me.Label47.TabIndex = 213
        Me.Label47.Text = "NOBLE GASES"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(4, 515)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 216
        Me.TextBox1.TabStop = False
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(165, 552)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 218
        Me.TextBox2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label1.Location = New System.Drawing.Point(860, 505)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(15, 14)
        Me.Label1.TabIndex = 219
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(700, 542)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 94)
        Me.ListBox1.TabIndex = 220
        Me.ListBox1.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(973, 472)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.mfalink2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblelement)
        Me.Controls.Add(Me.lblname)
        Me.Controls.Add(Me.lblnum)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.mfalink)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command4)
        Me.Controls.Add(Me.Command5)
        Me.Controls.Add(Me.Command6)
        Me.Controls.Add(Me.Command7)
        Me.Controls.Add(Me.Command8)
        Me.Controls.Add(Me.Command9)
        Me.Controls.Add(Me.Command10)
        Me.Controls.Add(Me.Command11)
        Me.Controls.Add(Me.Command12)
        Me.Controls.Add(Me.Command13)
        Me.Controls.Add(Me.Command14)
        Me.Controls.Add(Me.Command15)
        Me.Controls.Add(Me.Command16)
        Me.Controls.Add(Me.Command17)
        Me.Controls.Add(Me.Command18)
        Me.Controls.Add(Me.Command19)
        Me.Controls.Add(Me.Command20)
        Me.Controls.Add(Me.Command21)
        Me.Controls.Add(Me.Command22)
        Me.Controls.Add(Me.Command23)
        Me.Controls.Add(Me.Command24)
        Me.Controls.Add(Me.Command25)
        Me.Controls.Add(Me.Command26)
        Me.Controls.Add(Me.Command27)
        Me.Controls.Add(Me.Command28)
        Me.Controls.Add(Me.Command29)
        Me.Controls.Add(Me.Command30)
        Me.Controls.Add(Me.Command31)
        Me.Controls.Add(Me.Command32)
        Me.Controls.Add(Me.Command33)
        Me.Controls.Add(Me.Command34)
        Me.Controls.Add(Me.Command35)
        Me.Controls.Add(Me.Command36)
        Me.Controls.Add(Me.Command37)
        Me.Controls.Add(Me.Command38)
        Me.Controls.Add(Me.Command39)
        Me.Controls.Add(Me.Command40)
        Me.Controls.Add(Me.Command41)
        Me.Controls.Add(Me.Command42)
        Me.Controls.Add(Me.Command43)
        Me.Controls.Add(Me.Command44)
        Me.Controls.Add(Me.Command45)
        Me.Controls.Add(Me.Command46)
        Me.Controls.Add(Me.Command47)
        Me.Controls.Add(Me.Command48)
        Me.Controls.Add(Me.Command49)
        Me.Controls.Add(Me.Command50)
        Me.Controls.Add(Me.Command51)
        Me.Controls.Add(Me.Command52)
        Me.Controls.Add(Me.Command53)
        Me.Controls.Add(Me.Command54)
        Me.Controls.Add(Me.Command55)
        Me.Controls.Add(Me.Command56)
        Me.Controls.Add(Me.Command57)
        Me.Controls.Add(Me.Command58)
        Me.Controls.Add(Me.Command59)
        Me.Controls.Add(Me.Command60)
        Me.Controls.Add(Me.Command61)
        Me.Controls.Add(Me.Command62)
        Me.Controls.Add(Me.Command63)
        Me.Controls.Add(Me.Command64)
        Me.Controls.Add(Me.Command65)
        Me.Controls.Add(Me.Command66)
        Me.Controls.Add(Me.Command67)
        Me.Controls.Add(Me.Command68)
        Me.Controls.Add(Me.Command69)
        Me.Controls.Add(Me.Command70)
        Me.Controls.Add(Me.Command71)
        Me.Controls.Add(Me.Command72)
        Me.Controls.Add(Me.Command73)
        Me.Controls.Add(Me.Command74)
        Me.Controls.Add(Me.Command75)
        Me.Controls.Add(Me.Command76)
        Me.Controls.Add(Me.Command77)
        Me.Controls.Add(Me.Command78)
        Me.Controls.Add(Me.Command79)
        Me.Controls.Add(Me.Command80)
        Me.Controls.Add(Me.Command81)
        Me.Controls.Add(Me.Command82)
        Me.Controls.Add(Me.Command83)
        Me.Controls.Add(Me.Command84)
        Me.Controls.Add(Me.Command85)
        Me.Controls.Add(Me.Command86)
        Me.Controls.Add(Me.Command87)
        Me.Controls.Add(Me.Command88)
        Me.Controls.Add(Me.Command89)
        Me.Controls.Add(Me.Command90)
        Me.Controls.Add(Me.Command91)
        Me.Controls.Add(Me.Command92)
        Me.Controls.Add(Me.Command93)
        Me.Controls.Add(Me.Command94)
        Me.Controls.Add(Me.Command95)
        Me.Controls.Add(Me.Command96)
        Me.Controls.Add(Me.Command97)
        Me.Controls.Add(Me.Command98)
        Me.Controls.Add(Me.Command99)
        Me.Controls.Add(Me.Command100)
        Me.Controls.Add(Me.Command101)
        Me.Controls.Add(Me.Command102)
        Me.Controls.Add(Me.Command103)
        Me.Controls.Add(Me.Command104)
        Me.Controls.Add(Me.Command105)
        Me.Controls.Add(Me.Command106)
        Me.Controls.Add(Me.Command107)
        Me.Controls.Add(Me.Command108)
        Me.Controls.Add(Me.Command109)
        Me.Controls.Add(Me.Command110)
        Me.Controls.Add(Me.Command111)
        Me.Controls.Add(Me.Command112)
        Me.Controls.Add(Me.Command113)
        Me.Controls.Add(Me.Command114)
        Me.Controls.Add(Me.Command115)
        Me.Controls.Add(Me.Command116)
        Me.Controls.Add(Me.Command117)
        Me.Controls.Add(Me.Command118)
        Me.Controls.Add(Me.lblkind)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblAtomic)
        Me.Controls.Add(Me.lblOxidation)
        Me.Controls.Add(Me.lblMelting)
        Me.Controls.Add(Me.lblBoiling)
        Me.Controls.Add(Me.lblDensity)
        Me.Controls.Add(Me.lblElectro)
        Me.Controls.Add(Me.lblrad)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label8)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(557, 268)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PTable"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
