Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'kal3_1
        '
        Me.kal3_1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal3_1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal3_1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal3_1.StateCommon.Border.Rounding = 4
        Me.kal3_1.TabIndex = 38
        '
        'KryptonButton35
        '
        Me.KryptonButton35.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton35.Name = "KryptonButton35"
        Me.KryptonButton35.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton35.TabIndex = 61
        Me.KryptonButton35.Values.Text = "/"
        '
        'KryptonLabel147
        '
        Me.KryptonLabel147.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel147.Name = "KryptonLabel147"
        Me.KryptonLabel147.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel147.TabIndex = 25
        Me.KryptonLabel147.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal3_1
        '
        Me.lblkal3_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal3_1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal3_1.Location = New System.Drawing.Point(0, 0)
        Me.lblkal3_1.Name = "lblkal3_1"
        Me.lblkal3_1.Size = New System.Drawing.Size(102, 29)
        Me.lblkal3_1.TabIndex = 17
        Me.lblkal3_1.Values.Text = "12."
        '
        'kal2_1
        '
        Me.kal2_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal2_1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal2_1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal2_1.Location = New System.Drawing.Point(8, 145)
        Me.kal2_1.Name = "kal2_1"
        '
        'kal2_1.Panel
        '
        Me.kal2_1.Panel.Controls.Add(Me.KryptonButton34)
        Me.kal2_1.Panel.Controls.Add(Me.KryptonLabel133)
        Me.kal2_1.Panel.Controls.Add(Me.lblkal2_1)
        Me.kal2_1.Size = New System.Drawing.Size(106, 92)
        Me.kal2_1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal2_1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal2_1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal2_1.StateCommon.Border.Rounding = 4
        Me.kal2_1.TabIndex = 31
        '
        'KryptonButton34
        '
        Me.KryptonButton34.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton34.Name = "KryptonButton34"
        Me.KryptonButton34.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton34.TabIndex = 61
        Me.KryptonButton34.Values.Text = "/"
        '
        'KryptonLabel133
        '
        Me.KryptonLabel133.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel133.Name = "KryptonLabel133"
        Me.KryptonLabel133.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel133.TabIndex = 25
        Me.KryptonLabel133.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal2_1
        '
        Me.lblkal2_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal2_1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal2_1.Location = New System.Drawing.Point(0, 0)
        Me.lblkal2_1.Name = "lblkal2_1"
        Me.lblkal2_1.Size = New System.Drawing.Size(102, 29)
        Me.lblkal2_1.TabIndex = 17
        Me.lblkal2_1.Values.Text = "12."
        '
        'kal1_7
        '
        Me.kal1_7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal1_7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal1_7.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal1_7.Location = New System.Drawing.Point(691, 45)
        Me.kal1_7.Name = "kal1_7"
        '
        'kal1_7.Panel
        '
        Me.kal1_7.Panel.Controls.Add(Me.KryptonButton33)
        Me.kal1_7.Panel.Controls.Add(Me.KryptonLabel121)
        Me.kal1_7.Panel.Controls.Add(Me.lblkal1_7)
        Me.kal1_7.Size = New System.Drawing.Size(106, 92)
        Me.kal1_7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal1_7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal1_7.StateCommon.Border.Rounding = 4
        Me.kal1_7.TabIndex = 30
        '
        'KryptonButton33
        '
        Me.KryptonButton33.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton33.Name = "KryptonButton33"
        Me.KryptonButton33.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton33.TabIndex = 61
        Me.KryptonButton33.Values.Text = "/"
        '
        'KryptonLabel121
        '
        Me.KryptonLabel121.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel121.Name = "KryptonLabel121"
        Me.KryptonLabel121.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel121.TabIndex = 25
        Me.KryptonLabel121.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal1_7
        '
        Me.lblkal1_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal1_7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal1_7.Location = New System.Drawing.Point(0, 0)
        Me.lblkal1_7.Name = "lblkal1_7"
        Me.lblkal1_7.Size = New System.Drawing.Size(102, 29)
        Me.lblkal1_7.TabIndex = 17
        Me.lblkal1_7.Values.Text = "12."
        '
        'kal1_6
        '
        Me.kal1_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal1_6.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal1_6.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal1_6.Location = New System.Drawing.Point(577, 45)
        Me.kal1_6.Name = "kal1_6"
        '
        'kal1_6.Panel
        '
        Me.kal1_6.Panel.Controls.Add(Me.KryptonButton32)
        Me.kal1_6.Panel.Controls.Add(Me.KryptonLabel115)
        Me.kal1_6.Panel.Controls.Add(Me.lblkal1_6)
        Me.kal1_6.Size = New System.Drawing.Size(106, 92)
        Me.kal1_6.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_6.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal1_6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal1_6.StateCommon.Border.Rounding = 4
        Me.kal1_6.TabIndex = 29
        '
        'KryptonButton32
        '
        Me.KryptonButton32.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton32.Name = "KryptonButton32"
        Me.KryptonButton32.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton32.TabIndex = 61
        Me.KryptonButton32.Values.Text = "/"
        '
        'KryptonLabel115
        '
        Me.KryptonLabel115.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel115.Name = "KryptonLabel115"
        Me.KryptonLabel115.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel115.TabIndex = 25
        Me.KryptonLabel115.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal1_6
        '
        Me.lblkal1_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal1_6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal1_6.Location = New System.Drawing.Point(0, 0)
        Me.lblkal1_6.Name = "lblkal1_6"
        Me.lblkal1_6.Size = New System.Drawing.Size(102, 29)
        Me.lblkal1_6.TabIndex = 17
        Me.lblkal1_6.Values.Text = "12."
        '
        'kal1_5
        '
        Me.kal1_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal1_5.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal1_5.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal1_5.Location = New System.Drawing.Point(463, 45)
        Me.kal1_5.Name = "kal1_5"
        '
        'kal1_5.Panel
        '
        Me.kal1_5.Panel.Controls.Add(Me.KryptonButton31)
        Me.kal1_5.Panel.Controls.Add(Me.KryptonLabel117)
        Me.kal1_5.Panel.Controls.Add(Me.lblkal1_5)
        Me.kal1_5.Size = New System.Drawing.Size(106, 92)
        Me.kal1_5.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal1_5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal1_5.StateCommon.Border.Rounding = 4
        Me.kal1_5.TabIndex = 28
        '
        'KryptonButton31
        '
        Me.KryptonButton31.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton31.Name = "KryptonButton31"
        Me.KryptonButton31.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton31.TabIndex = 61
        Me.KryptonButton31.Values.Text = "/"
        '
        'KryptonLabel117
        '
        Me.KryptonLabel117.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel117.Name = "KryptonLabel117"
        Me.KryptonLabel117.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel117.TabIndex = 25
        Me.KryptonLabel117.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal1_5
        '
        Me.lblkal1_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal1_5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal1_5.Location = New System.Drawing.Point(0, 0)
        Me.lblkal1_5.Name = "lblkal1_5"
        Me.lblkal1_5.Size = New System.Drawing.Size(102, 29)
        Me.lblkal1_5.TabIndex = 17
        Me.lblkal1_5.Values.Text = "12."
        '
        'kal1_4
        '
        Me.kal1_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal1_4.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal1_4.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal1_4.Location = New System.Drawing.Point(349, 45)
        Me.kal1_4.Name = "kal1_4"
        '
        'kal1_4.Panel
        '
        Me.kal1_4.Panel.Controls.Add(Me.KryptonButton30)
        Me.kal1_4.Panel.Controls.Add(Me.KryptonLabel110)
        Me.kal1_4.Panel.Controls.Add(Me.lblkal1_4)
        Me.kal1_4.Size = New System.Drawing.Size(106, 92)
        Me.kal1_4.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_4.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal1_4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal1_4.StateCommon.Border.Rounding = 4
        Me.kal1_4.TabIndex = 27
        '
        'KryptonButton30
        '
        Me.KryptonButton30.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton30.Name = "KryptonButton30"
        Me.KryptonButton30.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton30.TabIndex = 61
        Me.KryptonButton30.Values.Text = "/"
        '
        'KryptonLabel110
        '
        Me.KryptonLabel110.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel110.Name = "KryptonLabel110"
        Me.KryptonLabel110.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel110.TabIndex = 25
        Me.KryptonLabel110.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal1_4
        '
        Me.lblkal1_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal1_4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal1_4.Location = New System.Drawing.Point(0, 0)
        Me.lblkal1_4.Name = "lblkal1_4"
        Me.lblkal1_4.Size = New System.Drawing.Size(102, 29)
        Me.lblkal1_4.TabIndex = 17
        Me.lblkal1_4.Values.Text = "12."
        '
        'kal1_3
        '
        Me.kal1_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal1_3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal1_3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal1_3.Location = New System.Drawing.Point(235, 45)
        Me.kal1_3.Name = "kal1_3"
        '
        'kal1_3.Panel
        '
        Me.kal1_3.Panel.Controls.Add(Me.KryptonButton29)
        Me.kal1_3.Panel.Controls.Add(Me.KryptonLabel112)
        Me.kal1_3.Panel.Controls.Add(Me.lblkal1_3)
        Me.kal1_3.Size = New System.Drawing.Size(106, 92)
        Me.kal1_3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal1_3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal1_3.StateCommon.Border.Rounding = 4
        Me.kal1_3.TabIndex = 26
        '
        'KryptonButton29
        '
        Me.KryptonButton29.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton29.Name = "KryptonButton29"
        Me.KryptonButton29.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton29.TabIndex = 61
        Me.KryptonButton29.Values.Text = "/"
        '
        'KryptonLabel112
        '
        Me.KryptonLabel112.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel112.Name = "KryptonLabel112"
        Me.KryptonLabel112.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel112.TabIndex = 25
        Me.KryptonLabel112.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal1_3
        '
        Me.lblkal1_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal1_3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal1_3.Location = New System.Drawing.Point(0, 0)
        Me.lblkal1_3.Name = "lblkal1_3"
        Me.lblkal1_3.Size = New System.Drawing.Size(102, 29)
        Me.lblkal1_3.TabIndex = 17
        Me.lblkal1_3.Values.Text = "12."
        '
        'kal1_2
        '
        Me.kal1_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal1_2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal1_2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal1_2.Location = New System.Drawing.Point(121, 45)
        Me.kal1_2.Name = "kal1_2"
        '
        'kal1_2.Panel
        '
        Me.kal1_2.Panel.Controls.Add(Me.KryptonButton28)
        Me.kal1_2.Panel.Controls.Add(Me.KryptonLabel108)
        Me.kal1_2.Panel.Controls.Add(Me.lblkal1_2)
        Me.kal1_2.Size = New System.Drawing.Size(106, 92)
        Me.kal1_2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal1_2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal1_2.StateCommon.Border.Rounding = 4
        Me.kal1_2.TabIndex = 25
        '
        'KryptonButton28
        '
        Me.KryptonButton28.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton28.Name = "KryptonButton28"
        Me.KryptonButton28.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton28.TabIndex = 61
        Me.KryptonButton28.Values.Text = "/"
        '
        'KryptonLabel108
        '
        Me.KryptonLabel108.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel108.Name = "KryptonLabel108"
        Me.KryptonLabel108.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel108.TabIndex = 25
        Me.KryptonLabel108.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal1_2
        '
        Me.lblkal1_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal1_2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal1_2.Location = New System.Drawing.Point(0, 0)
        Me.lblkal1_2.Name = "lblkal1_2"
        Me.lblkal1_2.Size = New System.Drawing.Size(102, 29)
        Me.lblkal1_2.TabIndex = 17
        Me.lblkal1_2.Values.Text = "12."
        '
        'kal1_1
        '
        Me.kal1_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kal1_1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBorderPlain
        Me.kal1_1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderPlain
        Me.kal1_1.Location = New System.Drawing.Point(8, 45)
        Me.kal1_1.Name = "kal1_1"
        '
        'kal1_1.Panel
        '
        Me.kal1_1.Panel.Controls.Add(Me.KryptonButton27)
        Me.kal1_1.Panel.Controls.Add(Me.KryptonLabel107)
        Me.kal1_1.Panel.Controls.Add(Me.lblkal1_1)
        Me.kal1_1.Size = New System.Drawing.Size(106, 92)
        Me.kal1_1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.kal1_1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.TabMouseOver
        Me.kal1_1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.kal1_1.StateCommon.Border.Rounding = 4
        Me.kal1_1.TabIndex = 24
        '
        'KryptonButton27
        '
        Me.KryptonButton27.Location = New System.Drawing.Point(77, 0)
        Me.KryptonButton27.Name = "KryptonButton27"
        Me.KryptonButton27.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton27.TabIndex = 60
        Me.KryptonButton27.Values.Text = "/"
        '
        'KryptonLabel107
        '
        Me.KryptonLabel107.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel107.Name = "KryptonLabel107"
        Me.KryptonLabel107.Size = New System.Drawing.Size(45, 36)
        Me.KryptonLabel107.TabIndex = 25
        Me.KryptonLabel107.Values.Text = "0001..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0002..."
        '
        'lblkal1_1
        '
        Me.lblkal1_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblkal1_1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.lblkal1_1.Location = New System.Drawing.Point(0, 0)
        Me.lblkal1_1.Name = "lblkal1_1"
        Me.lblkal1_1.Size = New System.Drawing.Size(102, 29)
        Me.lblkal1_1.TabIndex = 17
        Me.lblkal1_1.Values.Text = "12."
        '
        'KryptonLabel113
        '
        Me.KryptonLabel113.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel113.Location = New System.Drawing.Point(8, 10)
        Me.KryptonLabel113.Name = "KryptonLabel113"
        Me.KryptonLabel113.Size = New System.Drawing.Size(90, 29)
        Me.KryptonLabel113.TabIndex = 16
        Me.KryptonLabel113.Values.Text = "Kalendář"
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalStrings.No = "Ne"
        Me.KryptonManager1.GlobalStrings.Yes = "Ano"
        '
        'timActZapisovaniAktivace
        '
        Me.timActZapisovaniAktivace.Interval = 1500
        '
        'timKontrolaAktualizace
        '
        Me.timKontrolaAktualizace.Enabled = True
        Me.timKontrolaAktualizace.Interval = 1500
        '
        'timNeaktivováno
        '
        Me.timNeaktivováno.Interval = 125
        '
        'timZápisJumplistu
        '
        Me.timZápisJumplistu.Interval = 30000
        '
        'niNotify
        '
        Me.niNotify.Icon = CType(resources.GetObject("niNotify.Icon"), System.Drawing.Icon)
        Me.niNotify.Text = "Gold! RemindBoard"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(859, 655)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(875, 693)
        Me.MinimumSize = New System.Drawing.Size(875, 693)
        Me.Name = "Form1"
        Me.StateInactive.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Text = "Gold! RemindBoard 1.1"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.TabHome.ResumeLayout(False)
        Me.TabHome.PerformLayout()
        Me.KryptonGroup22.Panel.ResumeLayout(False)
        Me.KryptonGroup22.Panel.PerformLayout()
        CType(Me.KryptonGroup22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup22.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup4.Panel.ResumeLayout(False)
        Me.KryptonGroup4.Panel.PerformLayout()
        CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup4.ResumeLayout(False)
        Me.KryptonGroup19.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup19.ResumeLayout(False)
        Me.KryptonGroup7.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup7.ResumeLayout(False)
        Me.KryptonGroup6.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup6.ResumeLayout(False)
        Me.panAktiv.Panel.ResumeLayout(False)
        Me.panAktiv.Panel.PerformLayout()
        CType(Me.panAktiv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAktiv.ResumeLayout(False)
        CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAktual.Panel.ResumeLayout(False)
        Me.panAktual.Panel.PerformLayout()
        CType(Me.panAktual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAktual.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.panVytvořUpomínku.Panel.ResumeLayout(False)
        CType(Me.panVytvořUpomínku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panVytvořUpomínku.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup17.Panel.ResumeLayout(False)
        Me.KryptonGroup17.Panel.PerformLayout()
        CType(Me.KryptonGroup17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup17.ResumeLayout(False)
        Me.KryptonGroup16.Panel.ResumeLayout(False)
        Me.KryptonGroup16.Panel.PerformLayout()
        CType(Me.KryptonGroup16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup16.ResumeLayout(False)
        Me.KryptonGroup15.Panel.ResumeLayout(False)
        Me.KryptonGroup15.Panel.PerformLayout()
        CType(Me.KryptonGroup15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup15.ResumeLayout(False)
        Me.KryptonGroup14.Panel.ResumeLayout(False)
        Me.KryptonGroup14.Panel.PerformLayout()
        CType(Me.KryptonGroup14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup14.ResumeLayout(False)
        Me.KryptonGroup12.Panel.ResumeLayout(False)
        Me.KryptonGroup12.Panel.PerformLayout()
        CType(Me.KryptonGroup12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup12.ResumeLayout(False)
        Me.KryptonGroup11.Panel.ResumeLayout(False)
        Me.KryptonGroup11.Panel.PerformLayout()
        CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup11.ResumeLayout(False)
        Me.KryptonGroup10.Panel.ResumeLayout(False)
        Me.KryptonGroup10.Panel.PerformLayout()
        CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup10.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.KryptonGroup18.Panel.ResumeLayout(False)
        Me.KryptonGroup18.Panel.PerformLayout()
        CType(Me.KryptonGroup18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup18.ResumeLayout(False)
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup13.Panel.ResumeLayout(False)
        Me.KryptonGroup13.Panel.PerformLayout()
        CType(Me.KryptonGroup13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup13.ResumeLayout(False)
        CType(Me.cbEditPriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbEditState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSettings.ResumeLayout(False)
        Me.TabSettings.PerformLayout()
        Me.KryptonGroup3.Panel.ResumeLayout(False)
        Me.KryptonGroup3.Panel.PerformLayout()
        CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup3.ResumeLayout(False)
        Me.panSetZměny.Panel.ResumeLayout(False)
        Me.panSetZměny.Panel.PerformLayout()
        CType(Me.panSetZměny, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panSetZměny.ResumeLayout(False)
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.KryptonComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAbout.ResumeLayout(False)
        Me.TabAbout.PerformLayout()
        Me.KryptonGroup5.Panel.ResumeLayout(False)
        Me.KryptonGroup5.Panel.PerformLayout()
        CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup5.ResumeLayout(False)
        Me.PanActZadávání.Panel.ResumeLayout(False)
        Me.PanActZadávání.Panel.PerformLayout()
        CType(Me.PanActZadávání, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanActZadávání.ResumeLayout(False)
        Me.KryptonGroup8.Panel.ResumeLayout(False)
        Me.KryptonGroup8.Panel.PerformLayout()
        CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup8.ResumeLayout(False)
        Me.KryptonGroup9.Panel.ResumeLayout(False)
        Me.KryptonGroup9.Panel.PerformLayout()
        CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup9.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.KryptonComboBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal6_7.Panel.ResumeLayout(False)
        Me.kal6_7.Panel.PerformLayout()
        CType(Me.kal6_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal6_7.ResumeLayout(False)
        Me.kal6_6.Panel.ResumeLayout(False)
        Me.kal6_6.Panel.PerformLayout()
        CType(Me.kal6_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal6_6.ResumeLayout(False)
        Me.kal6_5.Panel.ResumeLayout(False)
        Me.kal6_5.Panel.PerformLayout()
        CType(Me.kal6_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal6_5.ResumeLayout(False)
        Me.kal6_4.Panel.ResumeLayout(False)
        Me.kal6_4.Panel.PerformLayout()
        CType(Me.kal6_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal6_4.ResumeLayout(False)
        Me.kal6_3.Panel.ResumeLayout(False)
        Me.kal6_3.Panel.PerformLayout()
        CType(Me.kal6_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal6_3.ResumeLayout(False)
        Me.kal6_2.Panel.ResumeLayout(False)
        Me.kal6_2.Panel.PerformLayout()
        CType(Me.kal6_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal6_2.ResumeLayout(False)
        Me.kal5_7.Panel.ResumeLayout(False)
        Me.kal5_7.Panel.PerformLayout()
        CType(Me.kal5_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal5_7.ResumeLayout(False)
        Me.kal5_6.Panel.ResumeLayout(False)
        Me.kal5_6.Panel.PerformLayout()
        CType(Me.kal5_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal5_6.ResumeLayout(False)
        Me.kal5_5.Panel.ResumeLayout(False)
        Me.kal5_5.Panel.PerformLayout()
        CType(Me.kal5_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal5_5.ResumeLayout(False)
        Me.kal5_4.Panel.ResumeLayout(False)
        Me.kal5_4.Panel.PerformLayout()
        CType(Me.kal5_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal5_4.ResumeLayout(False)
        Me.kal5_3.Panel.ResumeLayout(False)
        Me.kal5_3.Panel.PerformLayout()
        CType(Me.kal5_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal5_3.ResumeLayout(False)
        Me.kal5_2.Panel.ResumeLayout(False)
        Me.kal5_2.Panel.PerformLayout()
        CType(Me.kal5_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal5_2.ResumeLayout(False)
        Me.kal4_7.Panel.ResumeLayout(False)
        Me.kal4_7.Panel.PerformLayout()
        CType(Me.kal4_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal4_7.ResumeLayout(False)
        Me.kal4_6.Panel.ResumeLayout(False)
        Me.kal4_6.Panel.PerformLayout()
        CType(Me.kal4_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal4_6.ResumeLayout(False)
        Me.kal4_5.Panel.ResumeLayout(False)
        Me.kal4_5.Panel.PerformLayout()
        CType(Me.kal4_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal4_5.ResumeLayout(False)
        Me.kal4_4.Panel.ResumeLayout(False)
        Me.kal4_4.Panel.PerformLayout()
        CType(Me.kal4_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal4_4.ResumeLayout(False)
        Me.kal4_3.Panel.ResumeLayout(False)
        Me.kal4_3.Panel.PerformLayout()
        CType(Me.kal4_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal4_3.ResumeLayout(False)
        Me.kal4_2.Panel.ResumeLayout(False)
        Me.kal4_2.Panel.PerformLayout()
        CType(Me.kal4_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal4_2.ResumeLayout(False)
        Me.kal3_7.Panel.ResumeLayout(False)
        Me.kal3_7.Panel.PerformLayout()
        CType(Me.kal3_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal3_7.ResumeLayout(False)
        Me.kal3_6.Panel.ResumeLayout(False)
        Me.kal3_6.Panel.PerformLayout()
        CType(Me.kal3_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal3_6.ResumeLayout(False)
        Me.kal3_5.Panel.ResumeLayout(False)
        Me.kal3_5.Panel.PerformLayout()
        CType(Me.kal3_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal3_5.ResumeLayout(False)
        Me.kal3_4.Panel.ResumeLayout(False)
        Me.kal3_4.Panel.PerformLayout()
        CType(Me.kal3_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal3_4.ResumeLayout(False)
        Me.kal3_3.Panel.ResumeLayout(False)
        Me.kal3_3.Panel.PerformLayout()
        CType(Me.kal3_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal3_3.ResumeLayout(False)
        Me.kal3_2.Panel.ResumeLayout(False)
        Me.kal3_2.Panel.PerformLayout()
        CType(Me.kal3_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal3_2.ResumeLayout(False)
        Me.kal2_7.Panel.ResumeLayout(False)
        Me.kal2_7.Panel.PerformLayout()
        CType(Me.kal2_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal2_7.ResumeLayout(False)
        Me.kal2_6.Panel.ResumeLayout(False)
        Me.kal2_6.Panel.PerformLayout()
        CType(Me.kal2_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal2_6.ResumeLayout(False)
        Me.kal2_5.Panel.ResumeLayout(False)
        Me.kal2_5.Panel.PerformLayout()
        CType(Me.kal2_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal2_5.ResumeLayout(False)
        Me.kal2_4.Panel.ResumeLayout(False)
        Me.kal2_4.Panel.PerformLayout()
        CType(Me.kal2_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal2_4.ResumeLayout(False)
        Me.kal2_3.Panel.ResumeLayout(False)
        Me.kal2_3.Panel.PerformLayout()
        CType(Me.kal2_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal2_3.ResumeLayout(False)
        Me.kal2_2.Panel.ResumeLayout(False)
        Me.kal2_2.Panel.PerformLayout()
        CType(Me.kal2_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal2_2.ResumeLayout(False)
        Me.kal6_1.Panel.ResumeLayout(False)
        Me.kal6_1.Panel.PerformLayout()
        CType(Me.kal6_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal6_1.ResumeLayout(False)
        Me.kal5_1.Panel.ResumeLayout(False)
        Me.kal5_1.Panel.PerformLayout()
        CType(Me.kal5_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal5_1.ResumeLayout(False)
        Me.kal4_1.Panel.ResumeLayout(False)
        Me.kal4_1.Panel.PerformLayout()
        CType(Me.kal4_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal4_1.ResumeLayout(False)
        Me.kal3_1.Panel.ResumeLayout(False)
        Me.kal3_1.Panel.PerformLayout()
        CType(Me.kal3_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal3_1.ResumeLayout(False)
        Me.kal2_1.Panel.ResumeLayout(False)
        Me.kal2_1.Panel.PerformLayout()
        CType(Me.kal2_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal2_1.ResumeLayout(False)
        Me.kal1_7.Panel.ResumeLayout(False)
        Me.kal1_7.Panel.PerformLayout()
        CType(Me.kal1_7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal1_7.ResumeLayout(False)
        Me.kal1_6.Panel.ResumeLayout(False)
        Me.kal1_6.Panel.PerformLayout()
        CType(Me.kal1_6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal1_6.ResumeLayout(False)
        Me.kal1_5.Panel.ResumeLayout(False)
        Me.kal1_5.Panel.PerformLayout()
        CType(Me.kal1_5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal1_5.ResumeLayout(False)
        Me.kal1_4.Panel.ResumeLayout(False)
        Me.kal1_4.Panel.PerformLayout()
        CType(Me.kal1_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal1_4.ResumeLayout(False)
        Me.kal1_3.Panel.ResumeLayout(False)
        Me.kal1_3.Panel.PerformLayout()
        CType(Me.kal1_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal1_3.ResumeLayout(False)
        Me.kal1_2.Panel.ResumeLayout(False)
        Me.kal1_2.Panel.PerformLayout()
        CType(Me.kal1_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal1_2.ResumeLayout(False)
        Me.kal1_1.Panel.ResumeLayout(False)
        Me.kal1_1.Panel.PerformLayout()
        CType(Me.kal1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.kal1_1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
