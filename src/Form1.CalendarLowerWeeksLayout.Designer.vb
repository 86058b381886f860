Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Size = New System.Drawing.Size(806, 647)
        '
        'KryptonComboBox4
        '
        Me.KryptonComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox4.DropDownWidth = 121
        Me.KryptonComboBox4.Items.AddRange(New Object() {"Leden 2011", "Únor 2011", "Březen 2011", "Duben 2011", "Květen 2011", "Červen 2011", "Červenec 2011", "Srpen 2011", "Září 2011", "Říjen 2011", "Listopad 2011", "Prosinec 2011"})
        Me.KryptonComboBox4.Location = New System.Drawing.Point(240, 10)
        Me.KryptonComboBox4.Name = "KryptonComboBox4"
        Me.KryptonComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.KryptonComboBox4.TabIndex = 90
        '
        'kal6_7
        '
        Me.kal6_7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal6_7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal6_7.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal6_7.Location = New System.Drawing.Point(691, 545)
        Me.kal6_7.Name = "kal6_7"
        '
        'kal6_7.Panel
        '
        Me.kal6_7.Panel.Controls.Add(Me.KryptonButton64)
        Me.kal6_7.Panel.Controls.Add(Me.KryptonLabel177)
        Me.kal6_7.Panel.Controls.Add(Me.lblkal6_7)
        Me.kal6_7.Size = New System.Drawing.Size(106, 92)
        Me.kal6_7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal6_7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal6_7.StateCommon.Border.Rounding = 4
        Me.kal6_7.TabIndex = 89
        '
        'KryptonButton64
        '
        Me.KryptonButton64.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton64.Name = "KryptonButton64"
        Me.KryptonButton64.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton64.TabIndex = 61
        Me.KryptonButton64.Values.Text = "/"
        '
        'KryptonLabel177
        '
        Me.KryptonLabel177.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel177.Name = "KryptonLabel177"
        Me.KryptonLabel177.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel177.TabIndex = 25
        Me.KryptonLabel177.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal6_7
        '
        Me.lblkal6_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal6_7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal6_7.Location = New System.Drawing.Point(0, 0)
        Me.lblkal6_7.Name = "lblkal6_7"
        Me.lblkal6_7.Size = New System.Drawing.Size(102, 29)
        Me.lblkal6_7.TabIndex = 17
        Me.lblkal6_7.Values.Text = "12."
        '
        'kal6_6
        '
        Me.kal6_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal6_6.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal6_6.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal6_6.Location = New System.Drawing.Point(577, 545)
        Me.kal6_6.Name = "kal6_6"
        '
        'kal6_6.Panel
        '
        Me.kal6_6.Panel.Controls.Add(Me.KryptonButton65)
        Me.kal6_6.Panel.Controls.Add(Me.KryptonLabel179)
        Me.kal6_6.Panel.Controls.Add(Me.lblkal6_6)
        Me.kal6_6.Size = New System.Drawing.Size(106, 92)
        Me.kal6_6.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_6.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal6_6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal6_6.StateCommon.Border.Rounding = 4
        Me.kal6_6.TabIndex = 88
        '
        'KryptonButton65
        '
        Me.KryptonButton65.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton65.Name = "KryptonButton65"
        Me.KryptonButton65.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton65.TabIndex = 61
        Me.KryptonButton65.Values.Text = "/"
        '
        'KryptonLabel179
        '
        Me.KryptonLabel179.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel179.Name = "KryptonLabel179"
        Me.KryptonLabel179.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel179.TabIndex = 25
        Me.KryptonLabel179.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal6_6
        '
        Me.lblkal6_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal6_6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal6_6.Location = New System.Drawing.Point(0, 0)
        Me.lblkal6_6.Name = "lblkal6_6"
        Me.lblkal6_6.Size = New System.Drawing.Size(102, 29)
        Me.lblkal6_6.TabIndex = 17
        Me.lblkal6_6.Values.Text = "12."
        '
        'kal6_5
        '
        Me.kal6_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal6_5.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal6_5.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal6_5.Location = New System.Drawing.Point(463, 545)
        Me.kal6_5.Name = "kal6_5"
        '
        'kal6_5.Panel
        '
        Me.kal6_5.Panel.Controls.Add(Me.KryptonButton66)
        Me.kal6_5.Panel.Controls.Add(Me.KryptonLabel181)
        Me.kal6_5.Panel.Controls.Add(Me.lblkal6_5)
        Me.kal6_5.Size = New System.Drawing.Size(106, 92)
        Me.kal6_5.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal6_5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal6_5.StateCommon.Border.Rounding = 4
        Me.kal6_5.TabIndex = 87
        '
        'KryptonButton66
        '
        Me.KryptonButton66.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton66.Name = "KryptonButton66"
        Me.KryptonButton66.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton66.TabIndex = 61
        Me.KryptonButton66.Values.Text = "/"
        '
        'KryptonLabel181
        '
        Me.KryptonLabel181.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel181.Name = "KryptonLabel181"
        Me.KryptonLabel181.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel181.TabIndex = 25
        Me.KryptonLabel181.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal6_5
        '
        Me.lblkal6_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal6_5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal6_5.Location = New System.Drawing.Point(0, 0)
        Me.lblkal6_5.Name = "lblkal6_5"
        Me.lblkal6_5.Size = New System.Drawing.Size(102, 29)
        Me.lblkal6_5.TabIndex = 17
        Me.lblkal6_5.Values.Text = "12."
        '
        'kal6_4
        '
        Me.kal6_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal6_4.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal6_4.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal6_4.Location = New System.Drawing.Point(349, 545)
        Me.kal6_4.Name = "kal6_4"
        '
        'kal6_4.Panel
        '
        Me.kal6_4.Panel.Controls.Add(Me.KryptonButton67)
        Me.kal6_4.Panel.Controls.Add(Me.KryptonLabel183)
        Me.kal6_4.Panel.Controls.Add(Me.lblkal6_4)
        Me.kal6_4.Size = New System.Drawing.Size(106, 92)
        Me.kal6_4.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_4.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal6_4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal6_4.StateCommon.Border.Rounding = 4
        Me.kal6_4.TabIndex = 86
        '
        'KryptonButton67
        '
        Me.KryptonButton67.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton67.Name = "KryptonButton67"
        Me.KryptonButton67.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton67.TabIndex = 61
        Me.KryptonButton67.Values.Text = "/"
        '
        'KryptonLabel183
        '
        Me.KryptonLabel183.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel183.Name = "KryptonLabel183"
        Me.KryptonLabel183.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel183.TabIndex = 25
        Me.KryptonLabel183.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal6_4
        '
        Me.lblkal6_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal6_4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal6_4.Location = New System.Drawing.Point(0, 0)
        Me.lblkal6_4.Name = "lblkal6_4"
        Me.lblkal6_4.Size = New System.Drawing.Size(102, 29)
        Me.lblkal6_4.TabIndex = 17
        Me.lblkal6_4.Values.Text = "12."
        '
        'kal6_3
        '
        Me.kal6_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal6_3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal6_3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal6_3.Location = New System.Drawing.Point(235, 545)
        Me.kal6_3.Name = "kal6_3"
        '
        'kal6_3.Panel
        '
        Me.kal6_3.Panel.Controls.Add(Me.KryptonButton68)
        Me.kal6_3.Panel.Controls.Add(Me.KryptonLabel185)
        Me.kal6_3.Panel.Controls.Add(Me.lblkal6_3)
        Me.kal6_3.Size = New System.Drawing.Size(106, 92)
        Me.kal6_3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal6_3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal6_3.StateCommon.Border.Rounding = 4
        Me.kal6_3.TabIndex = 85
        '
        'KryptonButton68
        '
        Me.KryptonButton68.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton68.Name = "KryptonButton68"
        Me.KryptonButton68.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton68.TabIndex = 61
        Me.KryptonButton68.Values.Text = "/"
        '
        'KryptonLabel185
        '
        Me.KryptonLabel185.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel185.Name = "KryptonLabel185"
        Me.KryptonLabel185.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel185.TabIndex = 25
        Me.KryptonLabel185.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal6_3
        '
        Me.lblkal6_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal6_3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal6_3.Location = New System.Drawing.Point(0, 0)
        Me.lblkal6_3.Name = "lblkal6_3"
        Me.lblkal6_3.Size = New System.Drawing.Size(102, 29)
        Me.lblkal6_3.TabIndex = 17
        Me.lblkal6_3.Values.Text = "12."
        '
        'kal6_2
        '
        Me.kal6_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal6_2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal6_2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal6_2.Location = New System.Drawing.Point(121, 545)
        Me.kal6_2.Name = "kal6_2"
        '
        'kal6_2.Panel
        '
        Me.kal6_2.Panel.Controls.Add(Me.KryptonButton69)
        Me.kal6_2.Panel.Controls.Add(Me.KryptonLabel187)
        Me.kal6_2.Panel.Controls.Add(Me.lblkal6_2)
        Me.kal6_2.Size = New System.Drawing.Size(106, 92)
        Me.kal6_2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal6_2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal6_2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal6_2.StateCommon.Border.Rounding = 4
        Me.kal6_2.TabIndex = 84
        '
        'KryptonButton69
        '
        Me.KryptonButton69.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton69.Name = "KryptonButton69"
        Me.KryptonButton69.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton69.TabIndex = 61
        Me.KryptonButton69.Values.Text = "/"
        '
        'KryptonLabel187
        '
        Me.KryptonLabel187.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel187.Name = "KryptonLabel187"
        Me.KryptonLabel187.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel187.TabIndex = 25
        Me.KryptonLabel187.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal6_2
        '
        Me.lblkal6_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal6_2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal6_2.Location = New System.Drawing.Point(0, 0)
        Me.lblkal6_2.Name = "lblkal6_2"
        Me.lblkal6_2.Size = New System.Drawing.Size(102, 29)
        Me.lblkal6_2.TabIndex = 17
        Me.lblkal6_2.Values.Text = "12."
        '
        'kal5_7
        '
        Me.kal5_7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal5_7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal5_7.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal5_7.Location = New System.Drawing.Point(691, 445)
        Me.kal5_7.Name = "kal5_7"
        '
        'kal5_7.Panel
        '
        Me.kal5_7.Panel.Controls.Add(Me.KryptonButton58)
        Me.kal5_7.Panel.Controls.Add(Me.KryptonLabel163)
        Me.kal5_7.Panel.Controls.Add(Me.lblkal5_7)
        Me.kal5_7.Size = New System.Drawing.Size(106, 92)
        Me.kal5_7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal5_7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal5_7.StateCommon.Border.Rounding = 4
        Me.kal5_7.TabIndex = 83
        '
        'KryptonButton58
        '
        Me.KryptonButton58.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton58.Name = "KryptonButton58"
        Me.KryptonButton58.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton58.TabIndex = 61
        Me.KryptonButton58.Values.Text = "/"
        '
        'KryptonLabel163
        '
        Me.KryptonLabel163.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel163.Name = "KryptonLabel163"
        Me.KryptonLabel163.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel163.TabIndex = 25
        Me.KryptonLabel163.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal5_7
        '
        Me.lblkal5_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal5_7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal5_7.Location = New System.Drawing.Point(0, 0)
        Me.lblkal5_7.Name = "lblkal5_7"
        Me.lblkal5_7.Size = New System.Drawing.Size(102, 29)
        Me.lblkal5_7.TabIndex = 17
        Me.lblkal5_7.Values.Text = "12."
        '
        'kal5_6
        '
        Me.kal5_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal5_6.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal5_6.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal5_6.Location = New System.Drawing.Point(577, 445)
        Me.kal5_6.Name = "kal5_6"
        '
        'kal5_6.Panel
        '
        Me.kal5_6.Panel.Controls.Add(Me.KryptonButton59)
        Me.kal5_6.Panel.Controls.Add(Me.KryptonLabel165)
        Me.kal5_6.Panel.Controls.Add(Me.lblkal5_6)
        Me.kal5_6.Size = New System.Drawing.Size(106, 92)
        Me.kal5_6.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_6.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal5_6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal5_6.StateCommon.Border.Rounding = 4
        Me.kal5_6.TabIndex = 82
        '
        'KryptonButton59
        '
        Me.KryptonButton59.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton59.Name = "KryptonButton59"
        Me.KryptonButton59.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton59.TabIndex = 61
        Me.KryptonButton59.Values.Text = "/"
        '
        'KryptonLabel165
        '
        Me.KryptonLabel165.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel165.Name = "KryptonLabel165"
        Me.KryptonLabel165.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel165.TabIndex = 25
        Me.KryptonLabel165.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal5_6
        '
        Me.lblkal5_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal5_6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal5_6.Location = New System.Drawing.Point(0, 0)
        Me.lblkal5_6.Name = "lblkal5_6"
        Me.lblkal5_6.Size = New System.Drawing.Size(102, 29)
        Me.lblkal5_6.TabIndex = 17
        Me.lblkal5_6.Values.Text = "12."
        '
        'kal5_5
        '
        Me.kal5_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal5_5.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal5_5.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal5_5.Location = New System.Drawing.Point(463, 445)
        Me.kal5_5.Name = "kal5_5"
        '
        'kal5_5.Panel
        '
        Me.kal5_5.Panel.Controls.Add(Me.KryptonButton60)
        Me.kal5_5.Panel.Controls.Add(Me.KryptonLabel167)
        Me.kal5_5.Panel.Controls.Add(Me.lblkal5_5)
        Me.kal5_5.Size = New System.Drawing.Size(106, 92)
        Me.kal5_5.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal5_5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal5_5.StateCommon.Border.Rounding = 4
        Me.kal5_5.TabIndex = 81
        '
        'KryptonButton60
        '
        Me.KryptonButton60.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton60.Name = "KryptonButton60"
        Me.KryptonButton60.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton60.TabIndex = 61
        Me.KryptonButton60.Values.Text = "/"
        '
        'KryptonLabel167
        '
        Me.KryptonLabel167.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel167.Name = "KryptonLabel167"
        Me.KryptonLabel167.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel167.TabIndex = 25
        Me.KryptonLabel167.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal5_5
        '
        Me.lblkal5_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal5_5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal5_5.Location = New System.Drawing.Point(0, 0)
        Me.lblkal5_5.Name = "lblkal5_5"
        Me.lblkal5_5.Size = New System.Drawing.Size(102, 29)
        Me.lblkal5_5.TabIndex = 17
        Me.lblkal5_5.Values.Text = "12."
        '
        'kal5_4
        '
        Me.kal5_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal5_4.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal5_4.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal5_4.Location = New System.Drawing.Point(349, 445)
        Me.kal5_4.Name = "kal5_4"
        '
        'kal5_4.Panel
        '
        Me.kal5_4.Panel.Controls.Add(Me.KryptonButton61)
        Me.kal5_4.Panel.Controls.Add(Me.KryptonLabel169)
        Me.kal5_4.Panel.Controls.Add(Me.lblkal5_4)
        Me.kal5_4.Size = New System.Drawing.Size(106, 92)
        Me.kal5_4.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_4.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal5_4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal5_4.StateCommon.Border.Rounding = 4
        Me.kal5_4.TabIndex = 80
        '
        'KryptonButton61
        '
        Me.KryptonButton61.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton61.Name = "KryptonButton61"
        Me.KryptonButton61.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton61.TabIndex = 61
        Me.KryptonButton61.Values.Text = "/"
        '
        'KryptonLabel169
        '
        Me.KryptonLabel169.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel169.Name = "KryptonLabel169"
        Me.KryptonLabel169.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel169.TabIndex = 25
        Me.KryptonLabel169.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal5_4
        '
        Me.lblkal5_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal5_4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal5_4.Location = New System.Drawing.Point(0, 0)
        Me.lblkal5_4.Name = "lblkal5_4"
        Me.lblkal5_4.Size = New System.Drawing.Size(102, 29)
        Me.lblkal5_4.TabIndex = 17
        Me.lblkal5_4.Values.Text = "12."
        '
        'kal5_3
        '
        Me.kal5_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal5_3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal5_3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal5_3.Location = New System.Drawing.Point(235, 445)
        Me.kal5_3.Name = "kal5_3"
        '
        'kal5_3.Panel
        '
        Me.kal5_3.Panel.Controls.Add(Me.KryptonButton62)
        Me.kal5_3.Panel.Controls.Add(Me.KryptonLabel171)
        Me.kal5_3.Panel.Controls.Add(Me.lblkal5_3)
        Me.kal5_3.Size = New System.Drawing.Size(106, 92)
        Me.kal5_3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal5_3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal5_3.StateCommon.Border.Rounding = 4
        Me.kal5_3.TabIndex = 79
        '
        'KryptonButton62
        '
        Me.KryptonButton62.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton62.Name = "KryptonButton62"
        Me.KryptonButton62.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton62.TabIndex = 61
        Me.KryptonButton62.Values.Text = "/"
        '
        'KryptonLabel171
        '
        Me.KryptonLabel171.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel171.Name = "KryptonLabel171"
        Me.KryptonLabel171.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel171.TabIndex = 25
        Me.KryptonLabel171.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal5_3
        '
        Me.lblkal5_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal5_3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal5_3.Location = New System.Drawing.Point(0, 0)
        Me.lblkal5_3.Name = "lblkal5_3"
        Me.lblkal5_3.Size = New System.Drawing.Size(102, 29)
        Me.lblkal5_3.TabIndex = 17
        Me.lblkal5_3.Values.Text = "12."
        '
        'kal5_2
        '
        Me.kal5_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal5_2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal5_2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal5_2.Location = New System.Drawing.Point(121, 445)
        Me.kal5_2.Name = "kal5_2"
        '
        'kal5_2.Panel
        '
        Me.kal5_2.Panel.Controls.Add(Me.KryptonButton63)
        Me.kal5_2.Panel.Controls.Add(Me.KryptonLabel173)
        Me.kal5_2.Panel.Controls.Add(Me.lblkal5_2)
        Me.kal5_2.Size = New System.Drawing.Size(106, 92)
        Me.kal5_2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal5_2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal5_2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal5_2.StateCommon.Border.Rounding = 4
        Me.kal5_2.TabIndex = 78
        '
        'KryptonButton63
        '
        Me.KryptonButton63.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton63.Name = "KryptonButton63"
        Me.KryptonButton63.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton63.TabIndex = 61
        Me.KryptonButton63.Values.Text = "/"
        '
        'KryptonLabel173
        '
        Me.KryptonLabel173.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel173.Name = "KryptonLabel173"
        Me.KryptonLabel173.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel173.TabIndex = 25
        Me.KryptonLabel173.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal5_2
        '
        Me.lblkal5_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal5_2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal5_2.Location = New System.Drawing.Point(0, 0)
        Me.lblkal5_2.Name = "lblkal5_2"
        Me.lblkal5_2.Size = New System.Drawing.Size(102, 29)
        Me.lblkal5_2.TabIndex = 17
        Me.lblkal5_2.Values.Text = "12."
        '
        'kal4_7
        '
        Me.kal4_7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal4_7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal4_7.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal4_7.Location = New System.Drawing.Point(691, 345)
        Me.kal4_7.Name = "kal4_7"
        '
        'kal4_7.Panel
        '
        Me.kal4_7.Panel.Controls.Add(Me.KryptonButton52)
        Me.kal4_7.Panel.Controls.Add(Me.KryptonLabel149)
        Me.kal4_7.Panel.Controls.Add(Me.lblkal4_7)
        Me.kal4_7.Size = New System.Drawing.Size(106, 92)
        Me.kal4_7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal4_7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal4_7.StateCommon.Border.Rounding = 4
        Me.kal4_7.TabIndex = 77
        '
        'KryptonButton52
        '
        Me.KryptonButton52.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton52.Name = "KryptonButton52"
        Me.KryptonButton52.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton52.TabIndex = 61
        Me.KryptonButton52.Values.Text = "/"
        '
        'KryptonLabel149
        '
        Me.KryptonLabel149.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel149.Name = "KryptonLabel149"
        Me.KryptonLabel149.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel149.TabIndex = 25
        Me.KryptonLabel149.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal4_7
        '
        Me.lblkal4_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal4_7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal4_7.Location = New System.Drawing.Point(0, 0)
        Me.lblkal4_7.Name = "lblkal4_7"
        Me.lblkal4_7.Size = New System.Drawing.Size(102, 29)
        Me.lblkal4_7.TabIndex = 17
        Me.lblkal4_7.Values.Text = "12."
        '
        'kal4_6
        '
        Me.kal4_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal4_6.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal4_6.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal4_6.Location = New System.Drawing.Point(577, 345)
        Me.kal4_6.Name = "kal4_6"
        '
        'kal4_6.Panel
        '
        Me.kal4_6.Panel.Controls.Add(Me.KryptonButton53)
        Me.kal4_6.Panel.Controls.Add(Me.KryptonLabel151)
        Me.kal4_6.Panel.Controls.Add(Me.lblkal4_6)
        Me.kal4_6.Size = New System.Drawing.Size(106, 92)
        Me.kal4_6.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_6.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal4_6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal4_6.StateCommon.Border.Rounding = 4
        Me.kal4_6.TabIndex = 76
        '
        'KryptonButton53
        '
        Me.KryptonButton53.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton53.Name = "KryptonButton53"
        Me.KryptonButton53.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton53.TabIndex = 61
        Me.KryptonButton53.Values.Text = "/"
        '
        'KryptonLabel151
        '
        Me.KryptonLabel151.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel151.Name = "KryptonLabel151"
        Me.KryptonLabel151.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel151.TabIndex = 25
        Me.KryptonLabel151.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal4_6
        '
        Me.lblkal4_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal4_6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal4_6.Location = New System.Drawing.Point(0, 0)
        Me.lblkal4_6.Name = "lblkal4_6"
        Me.lblkal4_6.Size = New System.Drawing.Size(102, 29)
        Me.lblkal4_6.TabIndex = 17
        Me.lblkal4_6.Values.Text = "12."
        '
        'kal4_5
        '
        Me.kal4_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal4_5.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal4_5.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal4_5.Location = New System.Drawing.Point(463, 345)
        Me.kal4_5.Name = "kal4_5"
        '
        'kal4_5.Panel
        '
        Me.kal4_5.Panel.Controls.Add(Me.KryptonButton54)
        Me.kal4_5.Panel.Controls.Add(Me.KryptonLabel153)
        Me.kal4_5.Panel.Controls.Add(Me.lblkal4_5)
        Me.kal4_5.Size = New System.Drawing.Size(106, 92)
        Me.kal4_5.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal4_5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal4_5.StateCommon.Border.Rounding = 4
        Me.kal4_5.TabIndex = 75
        '
        'KryptonButton54
        '
        Me.KryptonButton54.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton54.Name = "KryptonButton54"
        Me.KryptonButton54.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton54.TabIndex = 61
        Me.KryptonButton54.Values.Text = "/"
        '
        'KryptonLabel153
        '
        Me.KryptonLabel153.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel153.Name = "KryptonLabel153"
        Me.KryptonLabel153.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel153.TabIndex = 25
        Me.KryptonLabel153.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal4_5
        '
        Me.lblkal4_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal4_5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal4_5.Location = New System.Drawing.Point(0, 0)
        Me.lblkal4_5.Name = "lblkal4_5"
        Me.lblkal4_5.Size = New System.Drawing.Size(102, 29)
        Me.lblkal4_5.TabIndex = 17
        Me.lblkal4_5.Values.Text = "12."
        '
        'kal4_4
        '
        Me.kal4_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal4_4.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal4_4.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal4_4.Location = New System.Drawing.Point(349, 345)
        Me.kal4_4.Name = "kal4_4"
        '
        'kal4_4.Panel
        '
        Me.kal4_4.Panel.Controls.Add(Me.KryptonButton55)
        Me.kal4_4.Panel.Controls.Add(Me.KryptonLabel155)
        Me.kal4_4.Panel.Controls.Add(Me.lblkal4_4)
        Me.kal4_4.Size = New System.Drawing.Size(106, 92)
        Me.kal4_4.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_4.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal4_4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal4_4.StateCommon.Border.Rounding = 4
        Me.kal4_4.TabIndex = 74
        '
        'KryptonButton55
        '
        Me.KryptonButton55.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton55.Name = "KryptonButton55"
        Me.KryptonButton55.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton55.TabIndex = 61
        Me.KryptonButton55.Values.Text = "/"
        '
        'KryptonLabel155
        '
        Me.KryptonLabel155.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel155.Name = "KryptonLabel155"
        Me.KryptonLabel155.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel155.TabIndex = 25
        Me.KryptonLabel155.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal4_4
        '
        Me.lblkal4_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal4_4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblkal4_4.Location = New System.Drawing.Point(0, 0)
        Me.lblkal4_4.Name = "lblkal4_4"
        Me.lblkal4_4.Size = New System.Drawing.Size(102, 29)
        Me.lblkal4_4.TabIndex = 17
        Me.lblkal4_4.Values.Text = "12."
        '
        'kal4_3
        '
        Me.kal4_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal4_3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderCustom1
        Me.kal4_3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderPrimary
        Me.kal4_3.Location = New System.Drawing.Point(235, 345)
        Me.kal4_3.Name = "kal4_3"
        '
        'kal4_3.Panel
        '
        Me.kal4_3.Panel.Controls.Add(Me.KryptonButton56)
        Me.kal4_3.Panel.Controls.Add(Me.KryptonLabel157)
        Me.kal4_3.Panel.Controls.Add(Me.lblkal4_3)
        Me.kal4_3.Size = New System.Drawing.Size(106, 92)
        Me.kal4_3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal4_3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedStump
        Me.kal4_3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal4_3.StateCommon.Border.Rounding = 4
        Me.kal4_3.TabIndex = 73
    End Sub
End Class
