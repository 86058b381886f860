Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class Form1

    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonButton11)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonButton12)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel62)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel65)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel66)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel67)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel68)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel69)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel70)
        Me.KryptonGroup14.Size = New System.Drawing.Size(792, 80)
        Me.KryptonGroup14.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup14.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup14.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup14.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup14.StateCommon.Border.Rounding = 4
        Me.KryptonGroup14.TabIndex = 18
        '
        'KryptonButton11
        '
        Me.KryptonButton11.Location = New System.Drawing.Point(760, 3)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton11.TabIndex = 23
        Me.KryptonButton11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton11, "Odstranit upomínku")
        Me.KryptonButton11.Values.Image = CType(resources.GetObject("KryptonButton11.Values.Image"), System.Drawing.Image)
        Me.KryptonButton11.Values.Text = ""
        '
        'KryptonButton12
        '
        Me.KryptonButton12.Location = New System.Drawing.Point(732, 3)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton12.TabIndex = 2
        Me.KryptonButton12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton12, "Upravit upomínku")
        Me.KryptonButton12.Values.Image = CType(resources.GetObject("KryptonButton12.Values.Image"), System.Drawing.Image)
        Me.KryptonButton12.Values.Text = ""
        '
        'KryptonLabel62
        '
        Me.KryptonLabel62.Location = New System.Drawing.Point(624, 12)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel62.TabIndex = 22
        Me.KryptonLabel62.Values.Text = "Upomínka č. 001"
        Me.KryptonLabel62.Visible = False
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.Location = New System.Drawing.Point(217, 53)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel65.TabIndex = 21
        Me.KryptonLabel65.Values.Text = "Datum: 1.1.2011"
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.Location = New System.Drawing.Point(596, 52)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel66.TabIndex = 20
        Me.KryptonLabel66.Values.Text = "Stav: odloženo"
        '
        'KryptonLabel67
        '
        Me.KryptonLabel67.Location = New System.Drawing.Point(412, 52)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel67.TabIndex = 19
        Me.KryptonLabel67.Values.Text = "Priorita: žádná"
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.Location = New System.Drawing.Point(3, 52)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel68.TabIndex = 18
        Me.KryptonLabel68.Values.Text = "Vytvořeno: 1.1.2011"
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.Location = New System.Drawing.Point(3, 32)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel69.TabIndex = 17
        Me.KryptonLabel69.Values.Text = "Popis upomínky"
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel70.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.Size = New System.Drawing.Size(66, 29)
        Me.KryptonLabel70.TabIndex = 16
        Me.KryptonLabel70.Values.Text = "Název"
        '
        'TempListBox1
        '
        Me.TempListBox1.FormattingEnabled = True
        Me.TempListBox1.Location = New System.Drawing.Point(384, -1)
        Me.TempListBox1.Name = "TempListBox1"
        Me.TempListBox1.Size = New System.Drawing.Size(198, 95)
        Me.TempListBox1.Sorted = True
        Me.TempListBox1.TabIndex = 6
        Me.TempListBox1.Visible = False
        '
        'KryptonGroup12
        '
        Me.KryptonGroup12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup12.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackletExtraCurvedBottom
        Me.KryptonGroup12.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderHeadingExtraCurvedBottom
        Me.KryptonGroup12.Location = New System.Drawing.Point(8, 217)
        Me.KryptonGroup12.Name = "KryptonGroup12"
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonButton8)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonButton9)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel50)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel51)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel52)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel53)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel54)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel55)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel56)
        Me.KryptonGroup12.Size = New System.Drawing.Size(792, 80)
        Me.KryptonGroup12.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup12.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup12.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup12.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup12.StateCommon.Border.Rounding = 4
        Me.KryptonGroup12.TabIndex = 17
        '
        'KryptonButton8
        '
        Me.KryptonButton8.Location = New System.Drawing.Point(760, 3)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton8.TabIndex = 23
        Me.KryptonButton8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton8, "Odstranit upomínku")
        Me.KryptonButton8.Values.Image = CType(resources.GetObject("KryptonButton8.Values.Image"), System.Drawing.Image)
        Me.KryptonButton8.Values.Text = ""
        '
        'KryptonButton9
        '
        Me.KryptonButton9.Location = New System.Drawing.Point(732, 3)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton9.TabIndex = 2
        Me.KryptonButton9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton9, "Upravit upomínku")
        Me.KryptonButton9.Values.Image = CType(resources.GetObject("KryptonButton9.Values.Image"), System.Drawing.Image)
        Me.KryptonButton9.Values.Text = ""
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Location = New System.Drawing.Point(624, 12)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel50.TabIndex = 22
        Me.KryptonLabel50.Values.Text = "Upomínka č. 001"
        Me.KryptonLabel50.Visible = False
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Location = New System.Drawing.Point(217, 52)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel51.TabIndex = 21
        Me.KryptonLabel51.Values.Text = "Datum: 1.1.2011"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Location = New System.Drawing.Point(596, 52)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel52.TabIndex = 20
        Me.KryptonLabel52.Values.Text = "Stav: odloženo"
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.Location = New System.Drawing.Point(412, 52)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel53.TabIndex = 19
        Me.KryptonLabel53.Values.Text = "Priorita: žádná"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.Location = New System.Drawing.Point(3, 52)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel54.TabIndex = 18
        Me.KryptonLabel54.Values.Text = "Vytvořeno: 1.1.2011"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Location = New System.Drawing.Point(3, 32)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel55.TabIndex = 17
        Me.KryptonLabel55.Values.Text = "Popis upomínky"
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel56.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(66, 29)
        Me.KryptonLabel56.TabIndex = 16
        Me.KryptonLabel56.Values.Text = "Název"
        '
        'KryptonGroup11
        '
        Me.KryptonGroup11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup11.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackletExtraCurvedBottom
        Me.KryptonGroup11.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderHeadingExtraCurvedBottom
        Me.KryptonGroup11.Location = New System.Drawing.Point(8, 131)
        Me.KryptonGroup11.Name = "KryptonGroup11"
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonButton6)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonButton7)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel43)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel44)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel45)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel46)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel47)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel48)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel49)
        Me.KryptonGroup11.Size = New System.Drawing.Size(792, 80)
        Me.KryptonGroup11.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup11.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup11.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup11.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup11.StateCommon.Border.Rounding = 4
        Me.KryptonGroup11.TabIndex = 16
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Location = New System.Drawing.Point(760, 3)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton6.TabIndex = 23
        Me.KryptonButton6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton6, "Odstranit upomínku")
        Me.KryptonButton6.Values.Image = CType(resources.GetObject("KryptonButton6.Values.Image"), System.Drawing.Image)
        Me.KryptonButton6.Values.Text = ""
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Location = New System.Drawing.Point(732, 3)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton7.TabIndex = 2
        Me.KryptonButton7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton7, "Upravit upomínku")
        Me.KryptonButton7.Values.Image = CType(resources.GetObject("KryptonButton7.Values.Image"), System.Drawing.Image)
        Me.KryptonButton7.Values.Text = ""
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Location = New System.Drawing.Point(624, 12)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel43.TabIndex = 22
        Me.KryptonLabel43.Values.Text = "Upomínka č. 001"
        Me.KryptonLabel43.Visible = False
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(217, 53)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel44.TabIndex = 21
        Me.KryptonLabel44.Values.Text = "Datum: 1.1.2011"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Location = New System.Drawing.Point(596, 53)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel45.TabIndex = 20
        Me.KryptonLabel45.Values.Text = "Stav: odloženo"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(412, 52)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel46.TabIndex = 19
        Me.KryptonLabel46.Values.Text = "Priorita: žádná"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Location = New System.Drawing.Point(3, 52)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel47.TabIndex = 18
        Me.KryptonLabel47.Values.Text = "Vytvořeno: 1.1.2011"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Location = New System.Drawing.Point(3, 32)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel48.TabIndex = 17
        Me.KryptonLabel48.Values.Text = "Popis upomínky"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel49.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(66, 29)
        Me.KryptonLabel49.TabIndex = 16
        Me.KryptonLabel49.Values.Text = "Název"
        '
        'KryptonGroup10
        '
        Me.KryptonGroup10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup10.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackletExtraCurvedBottom
        Me.KryptonGroup10.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderHeadingExtraCurvedBottom
        Me.KryptonGroup10.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup10.Name = "KryptonGroup10"
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton5)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton4)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel41)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel40)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel39)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel38)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel37)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel36)
        Me.KryptonGroup10.Size = New System.Drawing.Size(792, 80)
        Me.KryptonGroup10.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup10.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup10.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup10.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup10.StateCommon.Border.Rounding = 4
        Me.KryptonGroup10.TabIndex = 15
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Location = New System.Drawing.Point(760, 3)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton5.TabIndex = 23
        Me.KryptonButton5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton5, "Odstranit upomínku")
        Me.KryptonButton5.Values.Image = CType(resources.GetObject("KryptonButton5.Values.Image"), System.Drawing.Image)
        Me.KryptonButton5.Values.Text = ""
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Location = New System.Drawing.Point(732, 3)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton4.TabIndex = 2
        Me.KryptonButton4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton4, "Upravit upomínku")
        Me.KryptonButton4.Values.Image = CType(resources.GetObject("KryptonButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonButton4.Values.Text = ""
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.Location = New System.Drawing.Point(624, 12)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel42.TabIndex = 22
        Me.KryptonLabel42.Values.Text = "Upomínka č. 001"
        Me.KryptonLabel42.Visible = False
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Location = New System.Drawing.Point(217, 53)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel41.TabIndex = 21
        Me.KryptonLabel41.Values.Text = "Datum: 1.1.2011"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(596, 53)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel40.TabIndex = 20
        Me.KryptonLabel40.Values.Text = "Stav: odloženo"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(412, 53)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel39.TabIndex = 19
        Me.KryptonLabel39.Values.Text = "Priorita: žádná"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(3, 53)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel38.TabIndex = 18
        Me.KryptonLabel38.Values.Text = "Vytvořeno: 1.1.2011"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(3, 32)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel37.TabIndex = 17
        Me.KryptonLabel37.Values.Text = "Popis upomínky"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel36.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(66, 29)
        Me.KryptonLabel36.TabIndex = 16
        Me.KryptonLabel36.Values.Text = "Název"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel35.Location = New System.Drawing.Point(8, 10)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(158, 29)
        Me.KryptonLabel35.TabIndex = 14
        Me.KryptonLabel35.Values.Text = "Deska upomínek"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(647, 388)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(158, 256)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 24
        Me.PictureBox9.TabStop = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup18)
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup13)
        Me.XtraTabPage1.Controls.Add(Me.KryptonLabel64)
        Me.XtraTabPage1.Controls.Add(Me.PictureBox7)
        Me.XtraTabPage1.Image = CType(resources.GetObject("XtraTabPage1.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "Manažer upomínek"
        Me.XtraTabPage1.Size = New System.Drawing.Size(806, 647)
        '
        'KryptonGroup18
        '
        Me.KryptonGroup18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup18.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackletExtraCurvedBottom
        Me.KryptonGroup18.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderHeadingExtraCurvedBottom
        Me.KryptonGroup18.Location = New System.Drawing.Point(8, 176)
        Me.KryptonGroup18.Name = "KryptonGroup18"
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton23)
        Me.KryptonGroup18.Panel.Controls.Add(Me.lbReminder)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel98)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonDateTimePicker1)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton21)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonComboBox1)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonComboBox2)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel93)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel94)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel95)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel96)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonTextBox1)
        Me.KryptonGroup18.Size = New System.Drawing.Size(792, 177)
        Me.KryptonGroup18.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup18.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup18.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup18.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup18.StateCommon.Border.Rounding = 4
        Me.KryptonGroup18.TabIndex = 18
        '
        'KryptonButton23
        '
        Me.KryptonButton23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton23.Location = New System.Drawing.Point(695, 116)
        Me.KryptonButton23.Name = "KryptonButton23"
        Me.KryptonButton23.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton23.TabIndex = 39
        Me.KryptonButton23.TabStop = False
        Me.KryptonButton23.Values.Text = "Smazat"
        '
        'lbReminder
        '
        Me.lbReminder.Location = New System.Drawing.Point(7, 34)
        Me.lbReminder.Name = "lbReminder"
        Me.lbReminder.Size = New System.Drawing.Size(120, 133)
        Me.lbReminder.Sorted = True
        Me.lbReminder.TabIndex = 0
        '
        'KryptonLabel98
        '
        Me.KryptonLabel98.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel98.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel98.Name = "KryptonLabel98"
        Me.KryptonLabel98.Size = New System.Drawing.Size(171, 29)
        Me.KryptonLabel98.TabIndex = 16
        Me.KryptonLabel98.Tag = ""
        Me.KryptonLabel98.Values.Text = "Upravit upomínku"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(207, 64)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(26, 20)
        Me.KryptonLabel7.TabIndex = 38
        Me.KryptonLabel7.Values.Text = "-?-"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(134, 64)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(67, 20)
        Me.KryptonLabel4.TabIndex = 37
        Me.KryptonLabel4.Values.Text = "Vytvořeno"
        '
        'KryptonDateTimePicker1
        '
        Me.KryptonDateTimePicker1.CalendarFirstDayOfWeek = System.Windows.Forms.Day.Monday
        Me.KryptonDateTimePicker1.CalendarShowToday = False
        Me.KryptonDateTimePicker1.CalendarTodayText = "Dnes:"
        Me.KryptonDateTimePicker1.CustomFormat = "dd.mm.yyyy"
        Me.KryptonDateTimePicker1.Location = New System.Drawing.Point(207, 90)
        Me.KryptonDateTimePicker1.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.KryptonDateTimePicker1.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.KryptonDateTimePicker1.Name = "KryptonDateTimePicker1"
        Me.KryptonDateTimePicker1.Size = New System.Drawing.Size(149, 21)
        Me.KryptonDateTimePicker1.TabIndex = 2
        Me.KryptonDateTimePicker1.ValueNullable = New Date(2011, 3, 7, 0, 0, 0, 0)
        '
        'KryptonButton21
        '
        Me.KryptonButton21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton21.Location = New System.Drawing.Point(695, 145)
        Me.KryptonButton21.Name = "KryptonButton21"
        Me.KryptonButton21.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton21.TabIndex = 5
        Me.KryptonButton21.Values.Text = "Uložit"
        '
        'KryptonComboBox1
        '
        Me.KryptonComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox1.DropDownWidth = 121
        Me.KryptonComboBox1.Items.AddRange(New Object() {"Nezadáno", "Žádná", "Nízká", "Normální", "Vysoká", "Nejvyšší"})
        Me.KryptonComboBox1.Location = New System.Drawing.Point(207, 116)
        Me.KryptonComboBox1.Name = "KryptonComboBox1"
        Me.KryptonComboBox1.Size = New System.Drawing.Size(149, 21)
        Me.KryptonComboBox1.TabIndex = 3
        Me.KryptonComboBox1.Text = "Nezadáno"
        '
        'KryptonComboBox2
        '
        Me.KryptonComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox2.DropDownWidth = 99
        Me.KryptonComboBox2.Items.AddRange(New Object() {"Nezadáno", "Plánováno", "Čeká se", "Vyřizuje se", "Odloženo", "Zrušeno", "Propásnuto", "Hotovo"})
        Me.KryptonComboBox2.Location = New System.Drawing.Point(207, 141)
        Me.KryptonComboBox2.Name = "KryptonComboBox2"
        Me.KryptonComboBox2.Size = New System.Drawing.Size(149, 21)
        Me.KryptonComboBox2.TabIndex = 4
        Me.KryptonComboBox2.Text = "Nezadáno"
        '
        'KryptonLabel93
        '
        Me.KryptonLabel93.Location = New System.Drawing.Point(134, 90)
        Me.KryptonLabel93.Name = "KryptonLabel93"
        Me.KryptonLabel93.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel93.TabIndex = 27
        Me.KryptonLabel93.Values.Text = "Datum"
        '
        'KryptonLabel94
        '
        Me.KryptonLabel94.Location = New System.Drawing.Point(134, 142)
        Me.KryptonLabel94.Name = "KryptonLabel94"
        Me.KryptonLabel94.Size = New System.Drawing.Size(33, 20)
        Me.KryptonLabel94.TabIndex = 26
        Me.KryptonLabel94.Values.Text = "Stav"
        '
        'KryptonLabel95
        '
        Me.KryptonLabel95.Location = New System.Drawing.Point(134, 116)
        Me.KryptonLabel95.Name = "KryptonLabel95"
        Me.KryptonLabel95.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel95.TabIndex = 25
        Me.KryptonLabel95.Values.Text = "Priorita"
        '
        'KryptonLabel96
        '
        Me.KryptonLabel96.Location = New System.Drawing.Point(134, 38)
        Me.KryptonLabel96.Name = "KryptonLabel96"
        Me.KryptonLabel96.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel96.TabIndex = 24
        Me.KryptonLabel96.Values.Text = "Popis"
        '
        'KryptonTextBox1
        '
        Me.KryptonTextBox1.Location = New System.Drawing.Point(207, 38)
        Me.KryptonTextBox1.Name = "KryptonTextBox1"
        Me.KryptonTextBox1.Size = New System.Drawing.Size(567, 20)
        Me.KryptonTextBox1.TabIndex = 1
        '
        'KryptonGroup13
        '
        Me.KryptonGroup13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup13.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupBackletExtraCurvedBottom
        Me.KryptonGroup13.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupBorderHeadingExtraCurvedBottom
        Me.KryptonGroup13.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup13.Name = "KryptonGroup13"
        Me.KryptonGroup13.Panel.Controls.Add(Me.tbEditDate)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton10)
        Me.KryptonGroup13.Panel.Controls.Add(Me.cbEditPriority)
        Me.KryptonGroup13.Panel.Controls.Add(Me.cbEditState)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel58)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel59)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel61)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel57)
        Me.KryptonGroup13.Panel.Controls.Add(Me.tbEditLabel)
        Me.KryptonGroup13.Panel.Controls.Add(Me.tbEditName)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel60)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel63)
        Me.KryptonGroup13.Size = New System.Drawing.Size(792, 125)
        Me.KryptonGroup13.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup13.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup13.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup13.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup13.StateCommon.Border.Rounding = 4
        Me.KryptonGroup13.TabIndex = 17
        '
        'tbEditDate
        '
        Me.tbEditDate.CalendarFirstDayOfWeek = System.Windows.Forms.Day.Monday
        Me.tbEditDate.CalendarShowToday = False
        Me.tbEditDate.CalendarTodayText = "Dnes:"
        Me.tbEditDate.CustomFormat = "dd.mm.yyyy"
        Me.tbEditDate.Location = New System.Drawing.Point(53, 89)
        Me.tbEditDate.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.tbEditDate.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.tbEditDate.Name = "tbEditDate"
        Me.tbEditDate.Size = New System.Drawing.Size(149, 21)
        Me.tbEditDate.TabIndex = 2
        Me.tbEditDate.ValueNullable = New Date(2011, 1, 1, 0, 0, 0, 0)
        '
        'KryptonButton10
        '
        Me.KryptonButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton10.Location = New System.Drawing.Point(695, 93)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton10.TabIndex = 5
        Me.KryptonButton10.Values.Text = "Uložit"
        '
        'cbEditPriority
        '
        Me.cbEditPriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEditPriority.DropDownWidth = 121
        Me.cbEditPriority.Items.AddRange(New Object() {"Nezadáno", "Žádná", "Nízká", "Normální", "Vysoká", "Nejvyšší"})
        Me.cbEditPriority.Location = New System.Drawing.Point(299, 89)
        Me.cbEditPriority.Name = "cbEditPriority"
        Me.cbEditPriority.Size = New System.Drawing.Size(135, 21)
        Me.cbEditPriority.TabIndex = 3
        Me.cbEditPriority.Text = "Nezadáno"
        '
        'cbEditState
        '
        Me.cbEditState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEditState.DropDownWidth = 99
        Me.cbEditState.Items.AddRange(New Object() {"Nezadáno", "Plánováno", "Čeká se", "Vyřizuje se", "Odloženo", "Zrušeno", "Propásnuto", "Hotovo"})
        Me.cbEditState.Location = New System.Drawing.Point(507, 89)
        Me.cbEditState.Name = "cbEditState"
        Me.cbEditState.Size = New System.Drawing.Size(135, 21)
        Me.cbEditState.TabIndex = 4
        Me.cbEditState.Text = "Nezadáno"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.Location = New System.Drawing.Point(3, 90)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel58.TabIndex = 27
        Me.KryptonLabel58.Values.Text = "Datum"
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Location = New System.Drawing.Point(468, 90)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(33, 20)
        Me.KryptonLabel59.TabIndex = 26
        Me.KryptonLabel59.Values.Text = "Stav"
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Location = New System.Drawing.Point(243, 90)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel61.TabIndex = 25
        Me.KryptonLabel61.Values.Text = "Priorita"
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.Location = New System.Drawing.Point(3, 64)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel57.TabIndex = 24
        Me.KryptonLabel57.Values.Text = "Popis"
        '
        'tbEditLabel
        '
        Me.tbEditLabel.Location = New System.Drawing.Point(53, 64)
        Me.tbEditLabel.Name = "tbEditLabel"
    End Sub
End Class
